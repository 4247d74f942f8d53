<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form34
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form34))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(208, 216)
        Me.TextBox1.Text = "  卵型平曲线（两同向圆曲线之间以缓和曲线相连）输入：Pja/Pjb-前后交点偏角（度.分秒,如30°15′30″输入30.1530）,交点距AB-两交点间距,Ra-前圆曲线半径,Ls1/Ls2-前后缓和曲线,JD1-前一交点桩号。        计算结果：Rb-后圆曲线半径,Ta/Tb-前后切线长,T1-前圆曲线切线长（不含缓和曲线）,Lya/Lyb-前后圆曲线长,LF-中间缓和曲线长,L-曲线总长,DP-圆曲线长度不足时的内移差,ZH-直缓点桩号,HY-缓圆点桩号,Yha-前圆曲线终点桩号,Gq-中间缓和曲线中点桩号,Yhb-后圆曲线起点桩号,Yh-圆缓点桩号,HZ-缓直点桩号。缓和曲线过长时给出提示,须重新输入。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 256)
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.Text = "关闭"
        '
        'Form34
        '
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "卵型平曲线设计"
    End Sub
End Class
