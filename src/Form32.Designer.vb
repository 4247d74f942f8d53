<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form32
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form32))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(208, 216)
        Me.TextBox1.Text = "  凸型平曲线（两段缓和曲线直接相接,中间不设圆曲线）。偏角按度.分秒输入,如30°15′30″输入30.1530。                1.外距控制 输入：偏角Pja,外距E。          计算结果：半径R-缓和曲线终点半径,切线T-切线长,缓和LS-每段缓和曲线长,外距E-外距,总长Ly-曲线总长,圆长L-圆曲线长（凸型曲线为0）。                         2.切线长控制 输入：偏角Pja,切线T。计算结果同外距控制。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 256)
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.Text = "关闭"
        '
        'Form32
        '
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "凸型平曲线设计"
    End Sub
End Class
