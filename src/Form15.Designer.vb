Partial Class Form15
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose 以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    '窗体设计器所必需的
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu


    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label0 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form15))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label0 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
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
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(242, 188)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label0)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox18)
        Me.TabPage1.Controls.Add(Me.TextBox17)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(234, 164)
        Me.TabPage1.Text = "外距-半径"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox13.Location = New System.Drawing.Point(64, 132)
        Me.TextBox13.Size = New System.Drawing.Size(64, 20)
        Me.TextBox13.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(40, 136)
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.Text = "YH:"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox12.Location = New System.Drawing.Point(164, 108)
        Me.TextBox12.Size = New System.Drawing.Size(64, 20)
        Me.TextBox12.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(140, 116)
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.Text = "QZ:"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Location = New System.Drawing.Point(64, 108)
        Me.TextBox11.Size = New System.Drawing.Size(64, 20)
        Me.TextBox11.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(40, 116)
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.Text = "ZH:"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Location = New System.Drawing.Point(164, 84)
        Me.TextBox10.Size = New System.Drawing.Size(64, 20)
        Me.TextBox10.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(144, 92)
        Me.Label12.Size = New System.Drawing.Size(20, 16)
        Me.Label12.Text = "L:"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox9.Location = New System.Drawing.Point(64, 84)
        Me.TextBox9.Size = New System.Drawing.Size(64, 20)
        Me.TextBox9.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(40, 92)
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.Text = "T2:"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Location = New System.Drawing.Point(164, 60)
        Me.TextBox8.Size = New System.Drawing.Size(64, 20)
        Me.TextBox8.Text = ""
        '
        'Label0
        '
        Me.Label0.Location = New System.Drawing.Point(140, 64)
        Me.Label0.Size = New System.Drawing.Size(24, 16)
        Me.Label0.Text = "T1:"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Location = New System.Drawing.Point(64, 60)
        Me.TextBox7.Size = New System.Drawing.Size(64, 20)
        Me.TextBox7.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(44, 64)
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.Text = "R:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(12, 60)
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.Text = "输出:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(164, 28)
        Me.TextBox4.Size = New System.Drawing.Size(64, 20)
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(128, 28)
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.Text = "交点JD:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(64, 28)
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 28)
        Me.Label4.Size = New System.Drawing.Size(44, 16)
        Me.Label4.Text = "缓和Ls:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(164, 4)
        Me.TextBox2.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(128, 8)
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.Text = "外距E:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(64, 4)
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(36, 4)
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.Text = "Pja:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(8, 4)
        Me.Label1.Size = New System.Drawing.Size(36, 16)
        Me.Label1.Text = "输入:"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox18.Location = New System.Drawing.Point(4, 56)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Size = New System.Drawing.Size(228, 104)
        Me.TextBox18.Text = ""
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(4, 1)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Size = New System.Drawing.Size(228, 52)
        Me.TextBox17.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox31)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.TextBox30)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.TextBox29)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.TextBox28)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.TextBox27)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.TextBox26)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.TextBox25)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.TextBox22)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.TextBox21)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.TextBox20)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.TextBox19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.TextBox36)
        Me.TabPage2.Controls.Add(Me.TextBox35)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(234, 164)
        Me.TabPage2.Text = "切线-半径"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(64, 132)
        Me.TextBox31.Size = New System.Drawing.Size(60, 20)
        Me.TextBox31.Text = ""
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(38, 136)
        Me.Label33.Size = New System.Drawing.Size(24, 16)
        Me.Label33.Text = "YH:"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(168, 108)
        Me.TextBox30.Size = New System.Drawing.Size(60, 20)
        Me.TextBox30.Text = ""
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(144, 112)
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.Text = "QZ:"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(64, 108)
        Me.TextBox29.Size = New System.Drawing.Size(60, 20)
        Me.TextBox29.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(38, 112)
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.Text = "ZH:"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(168, 84)
        Me.TextBox28.Size = New System.Drawing.Size(60, 20)
        Me.TextBox28.Text = ""
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(148, 88)
        Me.Label30.Size = New System.Drawing.Size(20, 16)
        Me.Label30.Text = "L:"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(64, 84)
        Me.TextBox27.Size = New System.Drawing.Size(60, 20)
        Me.TextBox27.Text = ""
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(42, 84)
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.Text = "E:"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(168, 60)
        Me.TextBox26.Size = New System.Drawing.Size(60, 20)
        Me.TextBox26.Text = ""
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(144, 64)
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.Text = "T1:"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(64, 60)
        Me.TextBox25.Size = New System.Drawing.Size(60, 20)
        Me.TextBox25.Text = ""
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(42, 64)
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.Text = "R:"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label26.Location = New System.Drawing.Point(8, 60)
        Me.Label26.Size = New System.Drawing.Size(32, 16)
        Me.Label26.Text = "输出:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(168, 28)
        Me.TextBox22.Size = New System.Drawing.Size(60, 20)
        Me.TextBox22.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(128, 28)
        Me.Label23.Size = New System.Drawing.Size(44, 16)
        Me.Label23.Text = "交点JD:"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(64, 28)
        Me.TextBox21.Size = New System.Drawing.Size(60, 20)
        Me.TextBox21.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(18, 28)
        Me.Label22.Size = New System.Drawing.Size(44, 16)
        Me.Label22.Text = "缓和Ls:"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(168, 4)
        Me.TextBox20.Size = New System.Drawing.Size(60, 20)
        Me.TextBox20.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(132, 8)
        Me.Label21.Size = New System.Drawing.Size(40, 16)
        Me.Label21.Text = "切线T:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(64, 4)
        Me.TextBox19.Size = New System.Drawing.Size(60, 20)
        Me.TextBox19.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(36, 8)
        Me.Label20.Size = New System.Drawing.Size(28, 16)
        Me.Label20.Text = "Pja:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label19.Location = New System.Drawing.Point(8, 4)
        Me.Label19.Size = New System.Drawing.Size(36, 16)
        Me.Label19.Text = "输入:"
        '
        'TextBox36
        '
        Me.TextBox36.Enabled = False
        Me.TextBox36.Location = New System.Drawing.Point(4, 56)
        Me.TextBox36.Multiline = True
        Me.TextBox36.Size = New System.Drawing.Size(228, 104)
        Me.TextBox36.Text = ""
        '
        'TextBox35
        '
        Me.TextBox35.Enabled = False
        Me.TextBox35.Location = New System.Drawing.Point(4, 1)
        Me.TextBox35.Multiline = True
        Me.TextBox35.Size = New System.Drawing.Size(228, 52)
        Me.TextBox35.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox55)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.TextBox54)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.TextBox53)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.TextBox52)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.TextBox51)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.TextBox50)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.TextBox49)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.TextBox48)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.TextBox47)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.TextBox46)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.TextBox45)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.TextBox38)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.TextBox42)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.TextBox41)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.TextBox40)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.TextBox39)
        Me.TabPage3.Controls.Add(Me.Label140)
        Me.TabPage3.Controls.Add(Me.TextBox37)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.TextBox59)
        Me.TabPage3.Controls.Add(Me.TextBox60)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(234, 164)
        Me.TabPage3.Text = "基本曲线"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox55.Location = New System.Drawing.Point(176, 137)
        Me.TextBox55.Size = New System.Drawing.Size(53, 20)
        Me.TextBox55.Text = ""
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(153, 140)
        Me.Label57.Size = New System.Drawing.Size(28, 16)
        Me.Label57.Text = "切Y:"
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox54.Location = New System.Drawing.Point(100, 137)
        Me.TextBox54.Size = New System.Drawing.Size(53, 20)
        Me.TextBox54.Text = ""
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(76, 140)
        Me.Label56.Size = New System.Drawing.Size(28, 16)
        Me.Label56.Text = "切X:"
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox53.Location = New System.Drawing.Point(24, 137)
        Me.TextBox53.Size = New System.Drawing.Size(52, 20)
        Me.TextBox53.Text = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(6, 140)
        Me.Label55.Size = New System.Drawing.Size(22, 16)
        Me.Label55.Text = "HZ:"
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox52.Location = New System.Drawing.Point(176, 116)
        Me.TextBox52.Size = New System.Drawing.Size(53, 20)
        Me.TextBox52.Text = ""
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(156, 120)
        Me.Label54.Size = New System.Drawing.Size(24, 16)
        Me.Label54.Text = "YH:"
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox51.Location = New System.Drawing.Point(100, 116)
        Me.TextBox51.Size = New System.Drawing.Size(53, 20)
        Me.TextBox51.Text = ""
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(80, 120)
        Me.Label53.Size = New System.Drawing.Size(24, 16)
        Me.Label53.Text = "QZ:"
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox50.Location = New System.Drawing.Point(24, 116)
        Me.TextBox50.Size = New System.Drawing.Size(52, 20)
        Me.TextBox50.Text = ""
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(6, 120)
        Me.Label52.Size = New System.Drawing.Size(22, 16)
        Me.Label52.Text = "HY:"
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox49.Location = New System.Drawing.Point(176, 95)
        Me.TextBox49.Size = New System.Drawing.Size(53, 20)
        Me.TextBox49.Text = ""
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(156, 100)
        Me.Label51.Size = New System.Drawing.Size(24, 16)
        Me.Label51.Text = "ZH:"
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox48.Location = New System.Drawing.Point(100, 95)
        Me.TextBox48.Size = New System.Drawing.Size(53, 20)
        Me.TextBox48.Text = ""
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(84, 100)
        Me.Label50.Size = New System.Drawing.Size(16, 16)
        Me.Label50.Text = "L:"
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox47.Location = New System.Drawing.Point(24, 95)
        Me.TextBox47.Size = New System.Drawing.Size(53, 20)
        Me.TextBox47.Text = ""
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(8, 100)
        Me.Label49.Size = New System.Drawing.Size(20, 16)
        Me.Label49.Text = "E:"
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox46.Location = New System.Drawing.Point(172, 74)
        Me.TextBox46.Size = New System.Drawing.Size(56, 20)
        Me.TextBox46.Text = ""
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(148, 76)
        Me.Label48.Size = New System.Drawing.Size(24, 16)
        Me.Label48.Text = "T2:"
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox45.Location = New System.Drawing.Point(72, 74)
        Me.TextBox45.Size = New System.Drawing.Size(56, 20)
        Me.TextBox45.Text = ""
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(50, 76)
        Me.Label47.Size = New System.Drawing.Size(24, 16)
        Me.Label47.Text = "T1:"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label46.Location = New System.Drawing.Point(8, 76)
        Me.Label46.Size = New System.Drawing.Size(36, 16)
        Me.Label46.Text = "输出:"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox38.Location = New System.Drawing.Point(172, 2)
        Me.TextBox38.Size = New System.Drawing.Size(56, 20)
        Me.TextBox38.Text = ""
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(124, 8)
        Me.Label39.Size = New System.Drawing.Size(44, 16)
        Me.Label39.Text = "交点JD:"
        '
        'TextBox42
        '
        Me.TextBox42.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox42.Location = New System.Drawing.Point(172, 44)
        Me.TextBox42.Size = New System.Drawing.Size(56, 20)
        Me.TextBox42.Text = ""
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(138, 48)
        Me.Label43.Size = New System.Drawing.Size(27, 16)
        Me.Label43.Text = "Ls2:"
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox41.Location = New System.Drawing.Point(60, 44)
        Me.TextBox41.Size = New System.Drawing.Size(56, 20)
        Me.TextBox41.Text = ""
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(28, 48)
        Me.Label42.Size = New System.Drawing.Size(32, 16)
        Me.Label42.Text = "Ls1:"
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox40.Location = New System.Drawing.Point(172, 23)
        Me.TextBox40.Size = New System.Drawing.Size(56, 20)
        Me.TextBox40.Text = ""
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(129, 28)
        Me.Label41.Size = New System.Drawing.Size(39, 16)
        Me.Label41.Text = "半径R:"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox39.Location = New System.Drawing.Point(60, 23)
        Me.TextBox39.Size = New System.Drawing.Size(56, 20)
        Me.TextBox39.Text = ""
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(8, 24)
        Me.Label140.Size = New System.Drawing.Size(56, 16)
        Me.Label140.Text = "偏角Pja:"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox37.Location = New System.Drawing.Point(60, 2)
        Me.TextBox37.Size = New System.Drawing.Size(56, 20)
        Me.TextBox37.Text = ""
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(36, 4)
        Me.Label38.Size = New System.Drawing.Size(24, 16)
        Me.Label38.Text = "Li:"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label37.Location = New System.Drawing.Point(8, 4)
        Me.Label37.Size = New System.Drawing.Size(36, 16)
        Me.Label37.Text = "输入:"
        '
        'TextBox59
        '
        Me.TextBox59.Enabled = False
        Me.TextBox59.Location = New System.Drawing.Point(4, 1)
        Me.TextBox59.Multiline = True
        Me.TextBox59.Size = New System.Drawing.Size(228, 66)
        Me.TextBox59.Text = ""
        '
        'TextBox60
        '
        Me.TextBox60.Enabled = False
        Me.TextBox60.Location = New System.Drawing.Point(4, 72)
        Me.TextBox60.Multiline = True
        Me.TextBox60.Size = New System.Drawing.Size(228, 88)
        Me.TextBox60.Text = ""
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox77)
        Me.TabPage4.Controls.Add(Me.Label79)
        Me.TabPage4.Controls.Add(Me.TextBox76)
        Me.TabPage4.Controls.Add(Me.Label78)
        Me.TabPage4.Controls.Add(Me.TextBox75)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.TextBox74)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.TextBox73)
        Me.TabPage4.Controls.Add(Me.Label75)
        Me.TabPage4.Controls.Add(Me.TextBox72)
        Me.TabPage4.Controls.Add(Me.Label74)
        Me.TabPage4.Controls.Add(Me.TextBox71)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.TextBox70)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.TextBox69)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.TextBox68)
        Me.TabPage4.Controls.Add(Me.Label70)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.Label66)
        Me.TabPage4.Controls.Add(Me.TextBox61)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.TextBox65)
        Me.TabPage4.Controls.Add(Me.TextBox64)
        Me.TabPage4.Controls.Add(Me.Label65)
        Me.TabPage4.Controls.Add(Me.TextBox63)
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.TextBox62)
        Me.TabPage4.Controls.Add(Me.Label161)
        Me.TabPage4.Controls.Add(Me.TextBox82)
        Me.TabPage4.Controls.Add(Me.TextBox81)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Size = New System.Drawing.Size(234, 164)
        Me.TabPage4.Text = "切基曲线"
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox77.Location = New System.Drawing.Point(104, 137)
        Me.TextBox77.Size = New System.Drawing.Size(53, 20)
        Me.TextBox77.Text = ""
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(82, 144)
        Me.Label79.Size = New System.Drawing.Size(22, 16)
        Me.Label79.Text = "Jdb:"
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox76.Location = New System.Drawing.Point(28, 137)
        Me.TextBox76.Size = New System.Drawing.Size(53, 20)
        Me.TextBox76.Text = ""
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 144)
        Me.Label78.Size = New System.Drawing.Size(24, 16)
        Me.Label78.Text = "YH:"
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox75.Location = New System.Drawing.Point(180, 116)
        Me.TextBox75.Size = New System.Drawing.Size(53, 20)
        Me.TextBox75.Text = ""
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(160, 116)
        Me.Label77.Size = New System.Drawing.Size(24, 16)
        Me.Label77.Text = "Gq:"
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox74.Location = New System.Drawing.Point(104, 116)
        Me.TextBox74.Size = New System.Drawing.Size(53, 20)
        Me.TextBox74.Text = ""
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(84, 120)
        Me.Label76.Size = New System.Drawing.Size(24, 16)
        Me.Label76.Text = "ZH:"
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox73.Location = New System.Drawing.Point(28, 116)
        Me.TextBox73.Size = New System.Drawing.Size(53, 20)
        Me.TextBox73.Text = ""
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(12, 120)
        Me.Label75.Size = New System.Drawing.Size(20, 16)
        Me.Label75.Text = "L:"
        '
        'TextBox72
        '
        Me.TextBox72.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox72.Location = New System.Drawing.Point(180, 95)
        Me.TextBox72.Size = New System.Drawing.Size(53, 20)
        Me.TextBox72.Text = ""
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(160, 100)
        Me.Label74.Size = New System.Drawing.Size(24, 16)
        Me.Label74.Text = "T2:"
        '
        'TextBox71
        '
        Me.TextBox71.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox71.Location = New System.Drawing.Point(104, 95)
        Me.TextBox71.Size = New System.Drawing.Size(53, 20)
        Me.TextBox71.Text = ""
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(84, 100)
        Me.Label73.Size = New System.Drawing.Size(24, 16)
        Me.Label73.Text = "T1:"
        '
        'TextBox70
        '
        Me.TextBox70.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox70.Location = New System.Drawing.Point(28, 95)
        Me.TextBox70.Size = New System.Drawing.Size(53, 20)
        Me.TextBox70.Text = ""
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(8, 100)
        Me.Label72.Size = New System.Drawing.Size(24, 16)
        Me.Label72.Text = "Tb:"
        '
        'TextBox69
        '
        Me.TextBox69.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox69.Location = New System.Drawing.Point(176, 74)
        Me.TextBox69.Size = New System.Drawing.Size(56, 20)
        Me.TextBox69.Text = ""
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(144, 76)
        Me.Label71.Size = New System.Drawing.Size(24, 16)
        Me.Label71.Text = "Ta:"
        '
        'TextBox68
        '
        Me.TextBox68.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox68.Location = New System.Drawing.Point(68, 74)
        Me.TextBox68.Size = New System.Drawing.Size(56, 20)
        Me.TextBox68.Text = ""
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(50, 76)
        Me.Label70.Size = New System.Drawing.Size(16, 16)
        Me.Label70.Text = "R:"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label69.Location = New System.Drawing.Point(8, 76)
        Me.Label69.Size = New System.Drawing.Size(36, 16)
        Me.Label69.Text = "输出:"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(126, 48)
        Me.Label66.Size = New System.Drawing.Size(50, 16)
        Me.Label66.Text = "交点Jda:"
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox61.Location = New System.Drawing.Point(176, 3)
        Me.TextBox61.Size = New System.Drawing.Size(56, 20)
        Me.TextBox61.Text = ""
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(124, 8)
        Me.Label62.Size = New System.Drawing.Size(52, 16)
        Me.Label62.Text = "偏角Pja:"
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox65.Location = New System.Drawing.Point(176, 45)
        Me.TextBox65.Size = New System.Drawing.Size(56, 20)
        Me.TextBox65.Text = ""
        '
        'TextBox64
        '
        Me.TextBox64.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox64.Location = New System.Drawing.Point(60, 45)
        Me.TextBox64.Size = New System.Drawing.Size(56, 20)
        Me.TextBox64.Text = ""
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(14, 48)
        Me.Label65.Size = New System.Drawing.Size(44, 16)
        Me.Label65.Text = "缓和Ls:"
        '
        'TextBox63
        '
        Me.TextBox63.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox63.Location = New System.Drawing.Point(176, 24)
        Me.TextBox63.Size = New System.Drawing.Size(56, 20)
        Me.TextBox63.Text = ""
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(132, 28)
        Me.Label64.Size = New System.Drawing.Size(44, 16)
        Me.Label64.Text = "间距ab:"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(8, 28)
        Me.Label63.Size = New System.Drawing.Size(52, 16)
        Me.Label63.Text = "偏角Pjb:"
        '
        'TextBox62
        '
        Me.TextBox62.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.TextBox62.Location = New System.Drawing.Point(60, 24)
        Me.TextBox62.Size = New System.Drawing.Size(56, 20)
        Me.TextBox62.Text = ""
        '
        'Label161
        '
        Me.Label161.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label161.Location = New System.Drawing.Point(8, 4)
        Me.Label161.Size = New System.Drawing.Size(36, 16)
        Me.Label161.Text = "输入:"
        '
        'TextBox82
        '
        Me.TextBox82.Enabled = False
        Me.TextBox82.Location = New System.Drawing.Point(4, 72)
        Me.TextBox82.Multiline = True
        Me.TextBox82.Size = New System.Drawing.Size(232, 87)
        Me.TextBox82.Text = ""
        '
        'TextBox81
        '
        Me.TextBox81.Enabled = False
        Me.TextBox81.Location = New System.Drawing.Point(4, 1)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Size = New System.Drawing.Size(232, 68)
        Me.TextBox81.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 188)
        Me.PictureBox1.Size = New System.Drawing.Size(244, 80)
        '
        'Form15
        '
        Me.ClientSize = New System.Drawing.Size(242, 270)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Text = "单交点平曲线"

    End Sub

End Class
