Partial Class Form43
    Inherits System.Windows.Forms.Form

    '释放依赖关系属性
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form43))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        '
        'MainMenu1
        '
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
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(232, 162)
        Me.TabPage1.Text = "前方交会"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(104, 134)
        Me.TextBox8.Size = New System.Drawing.Size(116, 22)
        Me.TextBox8.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(72, 136)
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.Text = "Yp:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("宋体", 9.5!, System.Drawing.FontStyle.Regular)
        Me.TextBox7.Location = New System.Drawing.Point(104, 108)
        Me.TextBox7.Size = New System.Drawing.Size(116, 22)
        Me.TextBox7.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(68, 112)
        Me.Label18.Size = New System.Drawing.Size(28, 16)
        Me.Label18.Text = "Xp:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 108)
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.Text = "输出:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(164, 72)
        Me.TextBox6.Size = New System.Drawing.Size(60, 22)
        Me.TextBox6.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(120, 76)
        Me.Label11.Size = New System.Drawing.Size(44, 16)
        Me.Label11.Text = "角度2:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(56, 72)
        Me.TextBox5.Size = New System.Drawing.Size(60, 22)
        Me.TextBox5.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 76)
        Me.Label9.Size = New System.Drawing.Size(44, 16)
        Me.Label9.Text = "角度1:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(4, 104)
        Me.TextBox21.Multiline = True
        Me.TextBox21.Size = New System.Drawing.Size(224, 56)
        Me.TextBox21.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 4)
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.Text = "输入:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(152, 44)
        Me.TextBox4.Size = New System.Drawing.Size(72, 22)
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(116, 48)
        Me.Label5.Size = New System.Drawing.Size(28, 16)
        Me.Label5.Text = "Y2:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(44, 44)
        Me.TextBox3.Size = New System.Drawing.Size(72, 22)
        Me.TextBox3.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 48)
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.Text = "X2:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(152, 16)
        Me.TextBox2.Size = New System.Drawing.Size(72, 22)
        Me.TextBox2.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(120, 20)
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.Text = "Y1:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(44, 16)
        Me.TextBox1.Size = New System.Drawing.Size(72, 22)
        Me.TextBox1.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 20)
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.Text = "X1:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(4, 0)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Size = New System.Drawing.Size(224, 100)
        Me.TextBox20.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox18)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.TextBox15)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.TextBox13)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox11)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.TextBox10)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.TextBox16)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.TextBox23)
        Me.TabPage2.Controls.Add(Me.TextBox24)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(232, 162)
        Me.TabPage2.Text = "测边交会"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(152, 132)
        Me.TextBox18.Size = New System.Drawing.Size(72, 22)
        Me.TextBox18.Text = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(29, 132)
        Me.TextBox17.Size = New System.Drawing.Size(59, 22)
        Me.TextBox17.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(88, 136)
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.Text = "ab方位角:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(43, 104)
        Me.TextBox15.Size = New System.Drawing.Size(80, 22)
        Me.TextBox15.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 136)
        Me.Label21.Size = New System.Drawing.Size(24, 16)
        Me.Label21.Text = "ab:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(152, 72)
        Me.TextBox14.Size = New System.Drawing.Size(72, 22)
        Me.TextBox14.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(120, 76)
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.Text = "S2:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(44, 72)
        Me.TextBox13.Size = New System.Drawing.Size(72, 22)
        Me.TextBox13.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 76)
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.Text = "S1:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(152, 44)
        Me.TextBox12.Size = New System.Drawing.Size(72, 22)
        Me.TextBox12.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(116, 48)
        Me.Label14.Size = New System.Drawing.Size(28, 16)
        Me.Label14.Text = "Y2:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(44, 44)
        Me.TextBox11.Size = New System.Drawing.Size(72, 22)
        Me.TextBox11.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 48)
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.Text = "X2:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(152, 16)
        Me.TextBox10.Size = New System.Drawing.Size(72, 22)
        Me.TextBox10.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(120, 20)
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.Text = "Y1:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(44, 16)
        Me.TextBox9.Size = New System.Drawing.Size(72, 22)
        Me.TextBox9.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(12, 20)
        Me.Label20.Size = New System.Drawing.Size(24, 16)
        Me.Label20.Text = "X1:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 104)
        Me.Label16.Size = New System.Drawing.Size(14, 44)
        Me.Label16.Text = "输出:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 4)
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.Text = "输入:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(144, 104)
        Me.TextBox16.Size = New System.Drawing.Size(80, 22)
        Me.TextBox16.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(120, 108)
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.Text = "Yp:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 108)
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.Text = "Xp:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox23
        '
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(4, 0)
        Me.TextBox23.Multiline = True
        Me.TextBox23.Size = New System.Drawing.Size(224, 96)
        Me.TextBox23.Text = ""
        '
        'TextBox24
        '
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(4, 100)
        Me.TextBox24.Multiline = True
        Me.TextBox24.Size = New System.Drawing.Size(224, 60)
        Me.TextBox24.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 188)
        Me.PictureBox1.Size = New System.Drawing.Size(240, 84)
        '
        'Form43
        '
        Me.ClientSize = New System.Drawing.Size(240, 276)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Text = "交会定点"

    End Sub
End Class
