<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form10))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(208, 216)
        Me.TextBox1.Text = "  1.竖曲线高程 输入：Li-所求点桩号,JD-变坡点桩号,变坡点HD-变坡点高程,R-竖曲线半径,i1/i2-前后坡度（按百分数输入,如2%输入2,下坡输入负值,凸型、凹型竖曲线均可）。    计算结果：X-所求点设计高程,ZY-竖曲线起点桩号,YZ-竖曲线终点桩号,T-切线长,E-外距,L-曲线长,ZYD-起点高程,YZD-终点高程。                2.竖曲线T-R（切线长控制竖曲线半径）输入：切线T-切线长,前坡i1/后坡i2-前后坡度。     计算结果：竖曲线半径R,竖曲线外距E。                      3.竖曲线R-T（由半径求切线长）输入：竖曲线半径R,前坡i1/后坡i2-前后坡度。        计算结果：竖曲线切线T,竖曲线外距E。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 256)
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.Text = "关闭"
        '
        'Form10
        '
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "竖曲线计算"
    End Sub
End Class
