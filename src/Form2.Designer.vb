<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(208, 216)
        Me.TextBox1.Text = "    随着时代发展,随着E500计算器的停产,4500、4800计算器已很难满足现代公路测量放线的需要,基于上述原因,2006年开发了针对智能手机和掌上电脑PDA公路测量放线计算的道路测量软件。由于水平有限,开发出来的程序如有不完善的地方,望大家指正,欢迎有智能手机和掌上电脑的朋友使用后提出你们的建议,以便我们在后期的版本中加以改进。此程序完无需安装即可使用,完全绿色软件。此程序可直接在PC机上使用。智能手机、平板电脑和掌上电脑PDA须是X86架构的PocketPC操作系统,如果第一次使用程序不能执行,可先安装下面这个库文件,掌上电脑部分运行需先安装：程序的运行需.net Compact Framework 1.0及以上运行库支持,（现在买的掌上电脑一般会有这个运行库了）可在微软官方网站下载,下载地址是：https://www.microsoft.com/zh-CN/download/details.aspx?id=24690台式电脑运行需先安装：程序的运行需要.net Framework 1.1 及以上运行库支持,可在微软官方网站下载,下载地址是：http://www.microsoft.com/downloads/details.aspx?FamilyID=262d25e3-f589-4842-8157-034d1e7cf3a3&DisplayLang=zh-cn本软件一共集合了20多个道路测量计算的程序,囊括了大部分公路常用的计算程序,是设计、施工的好帮手。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 256)
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.Text = "关闭"
        '
        'Form2
        '
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "帮助说明"
    End Sub
End Class
