Partial Class Form24
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form24))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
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
        Me.MenuItem2.Text = "清空"
        '
        'MenuItem4
        '
        Me.MenuItem4.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem4.MenuItems.Add(Me.MenuItem6)
        Me.MenuItem4.Text = "帮助"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "帮助"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "退出"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Size = New System.Drawing.Size(36, 16)
        Me.Label1.Text = "输入:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(38, 12)
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.Text = "Pja:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(64, 8)
        Me.TextBox1.Size = New System.Drawing.Size(70, 21)
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(160, 8)
        Me.TextBox2.Size = New System.Drawing.Size(70, 21)
        Me.TextBox2.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(135, 12)
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.Text = "Pjb:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(64, 32)
        Me.TextBox3.Size = New System.Drawing.Size(70, 21)
        Me.TextBox3.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 36)
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.Text = "交点距AB:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(160, 32)
        Me.TextBox4.Size = New System.Drawing.Size(70, 21)
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(136, 36)
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.Text = "Ra:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 60)
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.Text = "Ls1:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(104, 55)
        Me.TextBox6.Size = New System.Drawing.Size(44, 21)
        Me.TextBox6.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(79, 60)
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.Text = "Ls2:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 92)
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.Text = "输出:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(64, 88)
        Me.TextBox7.Size = New System.Drawing.Size(68, 21)
        Me.TextBox7.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(40, 92)
        Me.Label9.Size = New System.Drawing.Size(24, 16)
        Me.Label9.Text = "Rb:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(160, 88)
        Me.TextBox8.Size = New System.Drawing.Size(72, 21)
        Me.TextBox8.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(140, 92)
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.Text = "Ta:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(64, 112)
        Me.TextBox9.Size = New System.Drawing.Size(68, 21)
        Me.TextBox9.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(40, 116)
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.Text = "Tb:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(160, 112)
        Me.TextBox10.Size = New System.Drawing.Size(72, 21)
        Me.TextBox10.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(140, 116)
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.Text = "T1:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(29, 136)
        Me.TextBox11.Size = New System.Drawing.Size(52, 21)
        Me.TextBox11.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 140)
        Me.Label13.Size = New System.Drawing.Size(30, 16)
        Me.Label13.Text = "Lya:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(106, 136)
        Me.TextBox12.Size = New System.Drawing.Size(52, 21)
        Me.TextBox12.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(82, 140)
        Me.Label14.Size = New System.Drawing.Size(32, 16)
        Me.Label14.Text = "Lyb:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(29, 160)
        Me.TextBox13.Size = New System.Drawing.Size(50, 21)
        Me.TextBox13.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 164)
        Me.Label15.Size = New System.Drawing.Size(26, 16)
        Me.Label15.Text = "L:"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(106, 160)
        Me.TextBox14.Size = New System.Drawing.Size(52, 21)
        Me.TextBox14.Text = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(84, 164)
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.Text = "DP:"
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(4, 4)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Size = New System.Drawing.Size(232, 76)
        Me.TextBox16.Text = ""
        '
        'TextBox17
        '
        Me.TextBox17.Enabled = False
        Me.TextBox17.Location = New System.Drawing.Point(4, 84)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Size = New System.Drawing.Size(232, 156)
        Me.TextBox17.Text = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(182, 160)
        Me.TextBox15.Size = New System.Drawing.Size(50, 21)
        Me.TextBox15.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(160, 164)
        Me.Label17.Size = New System.Drawing.Size(32, 16)
        Me.Label17.Text = "ZH:"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(172, 56)
        Me.TextBox18.Size = New System.Drawing.Size(58, 21)
        Me.TextBox18.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(148, 60)
        Me.Label18.Size = New System.Drawing.Size(32, 16)
        Me.Label18.Text = "JD1:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(182, 184)
        Me.TextBox19.Size = New System.Drawing.Size(50, 21)
        Me.TextBox19.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(160, 188)
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.Text = "Gq:"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(106, 184)
        Me.TextBox20.Size = New System.Drawing.Size(50, 21)
        Me.TextBox20.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(80, 188)
        Me.Label20.Size = New System.Drawing.Size(30, 16)
        Me.Label20.Text = "Yha:"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(29, 184)
        Me.TextBox21.Size = New System.Drawing.Size(50, 21)
        Me.TextBox21.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 188)
        Me.Label21.Size = New System.Drawing.Size(30, 16)
        Me.Label21.Text = "HY:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(182, 208)
        Me.TextBox22.Size = New System.Drawing.Size(50, 21)
        Me.TextBox22.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(158, 212)
        Me.Label22.Size = New System.Drawing.Size(30, 16)
        Me.Label22.Text = "HZ:"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(106, 208)
        Me.TextBox23.Size = New System.Drawing.Size(52, 21)
        Me.TextBox23.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(80, 212)
        Me.Label23.Size = New System.Drawing.Size(30, 16)
        Me.Label23.Text = "Yh:"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(29, 208)
        Me.TextBox24.Size = New System.Drawing.Size(50, 21)
        Me.TextBox24.Text = ""
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 212)
        Me.Label24.Size = New System.Drawing.Size(30, 16)
        Me.Label24.Text = "Yhb:"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(182, 136)
        Me.TextBox25.Size = New System.Drawing.Size(50, 21)
        Me.TextBox25.Text = ""
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(162, 140)
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.Text = "LF:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(32, 55)
        Me.TextBox5.Size = New System.Drawing.Size(44, 21)
        Me.TextBox5.Text = ""
        '
        'Form24
        '
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Text = "卵型平曲线设计"

    End Sub
End Class
