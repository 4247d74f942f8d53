Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form17))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem4)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem3)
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 192)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(232, 166)
        Me.TabPage1.Text = "竖曲线高程"
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox14.Location = New System.Drawing.Point(176, 136)
        Me.TextBox14.Size = New System.Drawing.Size(48, 21)
        Me.TextBox14.Text = ""
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox13.Location = New System.Drawing.Point(108, 136)
        Me.TextBox13.Size = New System.Drawing.Size(44, 21)
        Me.TextBox13.Text = ""
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox12.Location = New System.Drawing.Point(32, 136)
        Me.TextBox12.Size = New System.Drawing.Size(48, 21)
        Me.TextBox12.Text = ""
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox11.Location = New System.Drawing.Point(176, 108)
        Me.TextBox11.Size = New System.Drawing.Size(48, 21)
        Me.TextBox11.Text = ""
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox10.Location = New System.Drawing.Point(108, 108)
        Me.TextBox10.Size = New System.Drawing.Size(44, 21)
        Me.TextBox10.Text = ""
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox9.Location = New System.Drawing.Point(32, 108)
        Me.TextBox9.Size = New System.Drawing.Size(48, 21)
        Me.TextBox9.Text = ""
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox8.Location = New System.Drawing.Point(164, 84)
        Me.TextBox8.Size = New System.Drawing.Size(60, 21)
        Me.TextBox8.Text = ""
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label16.Location = New System.Drawing.Point(148, 140)
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.Text = "YZD:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.Location = New System.Drawing.Point(76, 140)
        Me.Label15.Size = New System.Drawing.Size(32, 16)
        Me.Label15.Text = "ZYD:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.Location = New System.Drawing.Point(12, 140)
        Me.Label14.Size = New System.Drawing.Size(20, 16)
        Me.Label14.Text = "L:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.Location = New System.Drawing.Point(156, 112)
        Me.Label13.Size = New System.Drawing.Size(20, 16)
        Me.Label13.Text = "E:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.Location = New System.Drawing.Point(88, 112)
        Me.Label12.Size = New System.Drawing.Size(20, 16)
        Me.Label12.Text = "T:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(8, 112)
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.Text = "YZ:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(140, 88)
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.Text = "ZY:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(52, 88)
        Me.Label9.Size = New System.Drawing.Size(20, 16)
        Me.Label9.Text = "X:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox7.Location = New System.Drawing.Point(76, 84)
        Me.TextBox7.Size = New System.Drawing.Size(60, 21)
        Me.TextBox7.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(12, 84)
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.Text = "输出:"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox6.Location = New System.Drawing.Point(160, 52)
        Me.TextBox6.Size = New System.Drawing.Size(60, 21)
        Me.TextBox6.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(132, 56)
        Me.Label7.Size = New System.Drawing.Size(28, 16)
        Me.Label7.Text = "i2:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox5.Location = New System.Drawing.Point(72, 52)
        Me.TextBox5.Size = New System.Drawing.Size(60, 21)
        Me.TextBox5.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(40, 52)
        Me.Label6.Size = New System.Drawing.Size(28, 16)
        Me.Label6.Text = "i1:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(4, 80)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Size = New System.Drawing.Size(224, 80)
        Me.TextBox16.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(8, 4)
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.Text = "输入:"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox4.Location = New System.Drawing.Point(160, 28)
        Me.TextBox4.Size = New System.Drawing.Size(60, 21)
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(136, 36)
        Me.Label5.Size = New System.Drawing.Size(20, 16)
        Me.Label5.Text = "R:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox3.Location = New System.Drawing.Point(72, 28)
        Me.TextBox3.Size = New System.Drawing.Size(60, 21)
        Me.TextBox3.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Size = New System.Drawing.Size(60, 16)
        Me.Label4.Text = "变坡点HD:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox2.Location = New System.Drawing.Point(160, 4)
        Me.TextBox2.Size = New System.Drawing.Size(60, 21)
        Me.TextBox2.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(136, 8)
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.Text = "JD:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.Location = New System.Drawing.Point(72, 4)
        Me.TextBox1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox1.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(44, 8)
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.Text = "Li:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(4, 0)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Size = New System.Drawing.Size(224, 76)
        Me.TextBox15.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.TextBox22)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.TextBox21)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.TextBox20)
        Me.TabPage2.Controls.Add(Me.TextBox19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.TextBox18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.TextBox23)
        Me.TabPage2.Controls.Add(Me.TextBox24)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(232, 166)
        Me.TabPage2.Text = "竖曲线T-R"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(40, 60)
        Me.Label21.Size = New System.Drawing.Size(60, 16)
        Me.Label21.Text = "后坡i2:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label22.Location = New System.Drawing.Point(12, 96)
        Me.Label22.Size = New System.Drawing.Size(36, 16)
        Me.Label22.Text = "输出:"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label18.Location = New System.Drawing.Point(12, 4)
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.Text = "输入:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(108, 132)
        Me.TextBox22.Size = New System.Drawing.Size(104, 22)
        Me.TextBox22.Text = ""
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(20, 136)
        Me.Label24.Size = New System.Drawing.Size(84, 16)
        Me.Label24.Text = "竖曲线外距E:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(108, 104)
        Me.TextBox21.Size = New System.Drawing.Size(104, 22)
        Me.TextBox21.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(20, 112)
        Me.Label23.Size = New System.Drawing.Size(84, 16)
        Me.Label23.Text = "竖曲线半径R:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(108, 60)
        Me.TextBox20.Size = New System.Drawing.Size(104, 22)
        Me.TextBox20.Text = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(108, 32)
        Me.TextBox19.Size = New System.Drawing.Size(104, 22)
        Me.TextBox19.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(40, 36)
        Me.Label20.Size = New System.Drawing.Size(60, 16)
        Me.Label20.Text = "前坡i1:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(108, 4)
        Me.TextBox18.Size = New System.Drawing.Size(104, 22)
        Me.TextBox18.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(24, 8)
        Me.Label19.Size = New System.Drawing.Size(76, 16)
        Me.Label19.Text = "切线T:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(4, 0)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Size = New System.Drawing.Size(224, 88)
        Me.TextBox23.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(4, 92)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Size = New System.Drawing.Size(224, 68)
        Me.TextBox24.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.TextBox28)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.TextBox31)
        Me.TabPage3.Controls.Add(Me.TextBox32)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(232, 166)
        Me.TabPage3.Text = "竖曲线R-T"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label30.Location = New System.Drawing.Point(12, 100)
        Me.Label30.Size = New System.Drawing.Size(44, 16)
        Me.Label30.Text = "输出："
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(12, 4)
        Me.Label26.Size = New System.Drawing.Size(44, 16)
        Me.Label26.Text = "输入："
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(40, 68)
        Me.Label29.Size = New System.Drawing.Size(60, 16)
        Me.Label29.Text = "后坡i2:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(108, 132)
        Me.TextBox30.Size = New System.Drawing.Size(104, 22)
        Me.TextBox30.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(20, 140)
        Me.Label32.Size = New System.Drawing.Size(84, 16)
        Me.Label32.Text = "竖曲线外距E:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(108, 104)
        Me.TextBox29.Size = New System.Drawing.Size(104, 22)
        Me.TextBox29.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(20, 112)
        Me.Label31.Size = New System.Drawing.Size(84, 16)
        Me.Label31.Text = "竖曲线切线T:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(108, 64)
        Me.TextBox28.Size = New System.Drawing.Size(104, 22)
        Me.TextBox28.Text = ""
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(108, 40)
        Me.TextBox27.Size = New System.Drawing.Size(104, 22)
        Me.TextBox27.Text = ""
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(40, 44)
        Me.Label28.Size = New System.Drawing.Size(60, 16)
        Me.Label28.Text = "前坡i1:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(108, 16)
        Me.TextBox26.Size = New System.Drawing.Size(104, 22)
        Me.TextBox26.Text = ""
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(20, 20)
        Me.Label27.Size = New System.Drawing.Size(80, 16)
        Me.Label27.Text = "竖曲线半径R:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox31
        '
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(4, 1)
        Me.TextBox31.Multiline = True
        Me.TextBox31.Size = New System.Drawing.Size(224, 91)
        Me.TextBox31.Text = ""
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(4, 96)
        Me.TextBox32.Multiline = True
        Me.TextBox32.Size = New System.Drawing.Size(224, 64)
        Me.TextBox32.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 192)
        Me.PictureBox1.Size = New System.Drawing.Size(244, 80)
        '
        'Form17
        '
        Me.ClientSize = New System.Drawing.Size(240, 276)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Text = "竖曲线计算"

    End Sub

End Class
