<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form53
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form53))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 16)
        Me.TextBox1.Multiline = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(208, 216)
        Me.TextBox1.Text = "  1.前方交会 输入：X1/Y1-已知点A坐标,X2/Y2-已知点B坐标,角度1-在A点观测的水平角,角度2-在B点观测的水平角（度.分秒,如61°04′24″输入61.0424）。待定点P位于A至B方向的左侧。   计算结果：Xp/Yp-待定点P坐标。                     2.测边交会 输入：X1/Y1、X2/Y2-已知点A、B坐标,S1-A点至P点距离,S2-B点至P点距离。    计算结果：Xp/Yp-待定点P坐标,ab-A、B两点间距离,ab方位角-A至B方位角（度.分秒）。"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 256)
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.Text = "关闭"
        '
        'Form53
        '
        Me.ClientSize = New System.Drawing.Size(242, 288)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Text = "交会定点"
    End Sub
End Class
