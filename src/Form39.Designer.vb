<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form39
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form39))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(208, 216)
        Me.TextBox1.Text = "  S形曲线（两反向曲线之间不设直线,已知前一曲线半径求后一曲线半径）输入：Pja/Pjb-前后交点偏角（度.分秒,如30°15′30″输入30.1530）,交点距AB-两交点间距,Ra-前圆曲线半径,Ls1/Ls2-前后缓和曲线,JD1-前一交点桩号。       计算结果：Rb-后圆曲线半径,Ta/Tb-前后切线长,Ea/Eb-前后外距,Lya/Lyb-前后圆曲线长,Ya/Yb-前后曲线总长,ZH1/QZ1/HZ1-前一曲线直缓点、曲中点、缓直点桩号,ZH2/QZ2/HZ2-后一曲线直缓点、曲中点、缓直点桩号。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 256)
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.Text = "关闭"
        '
        'Form39
        '
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "S形曲线计算"
    End Sub
End Class
