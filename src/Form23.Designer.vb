Partial Class Form23
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Designer 可用来修改此过程。
    '不要用代码编辑器修改它。
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form23))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 188)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox22)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(232, 162)
        Me.TabPage1.Text = "外距控制"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(164, 128)
        Me.TextBox8.Size = New System.Drawing.Size(60, 22)
        Me.TextBox8.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(120, 132)
        Me.Label17.Size = New System.Drawing.Size(44, 16)
        Me.Label17.Text = "圆长L:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(60, 128)
        Me.TextBox7.Size = New System.Drawing.Size(60, 22)
        Me.TextBox7.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 132)
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.Text = "总长Ly:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox4.Location = New System.Drawing.Point(164, 72)
        Me.TextBox4.Size = New System.Drawing.Size(60, 22)
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(120, 78)
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.Text = "切线T:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox3.Location = New System.Drawing.Point(60, 72)
        Me.TextBox3.Size = New System.Drawing.Size(60, 22)
        Me.TextBox3.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(8, 78)
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.Text = "半径R:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 60)
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.Text = "输出:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(164, 100)
        Me.TextBox6.Size = New System.Drawing.Size(60, 22)
        Me.TextBox6.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(120, 104)
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.Text = "外距E:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(60, 100)
        Me.TextBox5.Size = New System.Drawing.Size(60, 22)
        Me.TextBox5.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 104)
        Me.Label9.Size = New System.Drawing.Size(52, 16)
        Me.Label9.Text = "缓和LS:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox22.Location = New System.Drawing.Point(4, 56)
        Me.TextBox22.Multiline = True
        Me.TextBox22.Size = New System.Drawing.Size(224, 104)
        Me.TextBox22.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 4)
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.Text = "输入:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(112, 28)
        Me.TextBox2.Size = New System.Drawing.Size(112, 22)
        Me.TextBox2.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(64, 32)
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.Text = "外距E:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(112, 4)
        Me.TextBox1.Size = New System.Drawing.Size(112, 22)
        Me.TextBox1.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 8)
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.Text = "偏角Pja:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(4, 0)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Size = New System.Drawing.Size(224, 52)
        Me.TextBox21.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox30)
        Me.TabPage2.Controls.Add(Me.TextBox20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(232, 162)
        Me.TabPage2.Text = "切线长控制"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(164, 128)
        Me.TextBox16.Size = New System.Drawing.Size(60, 22)
        Me.TextBox16.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(120, 132)
        Me.Label12.Size = New System.Drawing.Size(44, 16)
        Me.Label12.Text = "圆长L:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(60, 128)
        Me.TextBox15.Size = New System.Drawing.Size(60, 22)
        Me.TextBox15.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 132)
        Me.Label13.Size = New System.Drawing.Size(52, 16)
        Me.Label13.Text = "总长Ly:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox12.Location = New System.Drawing.Point(164, 72)
        Me.TextBox12.Size = New System.Drawing.Size(60, 22)
        Me.TextBox12.Text = ""
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(120, 80)
        Me.Label14.Size = New System.Drawing.Size(44, 16)
        Me.Label14.Text = "切线T:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox11.Location = New System.Drawing.Point(60, 72)
        Me.TextBox11.Size = New System.Drawing.Size(60, 22)
        Me.TextBox11.Text = ""
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(8, 80)
        Me.Label15.Size = New System.Drawing.Size(52, 16)
        Me.Label15.Text = "半径R:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 60)
        Me.Label16.Size = New System.Drawing.Size(40, 16)
        Me.Label16.Text = "输出:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(164, 100)
        Me.TextBox14.Size = New System.Drawing.Size(60, 22)
        Me.TextBox14.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(120, 104)
        Me.Label19.Size = New System.Drawing.Size(44, 16)
        Me.Label19.Text = "外距E:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(60, 100)
        Me.TextBox13.Size = New System.Drawing.Size(60, 22)
        Me.TextBox13.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 104)
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.Label20.Text = "缓和LS:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 4)
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.Text = "输入:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(109, 28)
        Me.TextBox10.Size = New System.Drawing.Size(112, 22)
        Me.TextBox10.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(61, 32)
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.Text = "切线T:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(109, 4)
        Me.TextBox9.Size = New System.Drawing.Size(112, 22)
        Me.TextBox9.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(29, 8)
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.Text = "偏角Pja:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox30
        '
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(4, 0)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Size = New System.Drawing.Size(224, 52)
        Me.TextBox30.Text = ""
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox20.Location = New System.Drawing.Point(4, 56)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Size = New System.Drawing.Size(224, 104)
        Me.TextBox20.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 188)
        Me.PictureBox1.Size = New System.Drawing.Size(244, 80)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "计算"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "清除"
        '
        'MenuItem4
        '
        Me.MenuItem4.MenuItems.Add(Me.MenuItem6)
        Me.MenuItem4.Text = "帮助"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "帮助"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "退出"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem4)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem3)
        '
        'Form23
        '
        Me.ClientSize = New System.Drawing.Size(240, 267)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Text = "凸型平曲线设计"

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
End Class
