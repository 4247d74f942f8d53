Partial Class Form12
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form12))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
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
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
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
        Me.MenuItem2.Text = "清空"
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Size = New System.Drawing.Size(36, 16)
        Me.Label1.Text = "输入:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 20)
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.Text = "偏角Pja:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(60, 16)
        Me.TextBox1.Size = New System.Drawing.Size(56, 21)
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(168, 16)
        Me.TextBox2.Size = New System.Drawing.Size(56, 21)
        Me.TextBox2.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(125, 20)
        Me.Label3.Size = New System.Drawing.Size(44, 16)
        Me.Label3.Text = "外距E:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(60, 40)
        Me.TextBox3.Size = New System.Drawing.Size(56, 21)
        Me.TextBox3.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 44)
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.Text = "缓和Ls:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(168, 40)
        Me.TextBox4.Size = New System.Drawing.Size(56, 21)
        Me.TextBox4.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(120, 44)
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.Text = "交点JD:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("宋体", 8.25!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Size = New System.Drawing.Size(36, 16)
        Me.Label6.Text = "输出:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(60, 72)
        Me.TextBox5.Size = New System.Drawing.Size(56, 21)
        Me.TextBox5.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 76)
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.Text = "R:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(168, 72)
        Me.TextBox6.Size = New System.Drawing.Size(56, 21)
        Me.TextBox6.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(144, 76)
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.Text = "T1:"
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(4, 4)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Size = New System.Drawing.Size(232, 60)
        Me.TextBox14.Text = ""
        '
        'TextBox15
        '
        Me.TextBox15.Enabled = False
        Me.TextBox15.Location = New System.Drawing.Point(4, 68)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Size = New System.Drawing.Size(232, 116)
        Me.TextBox15.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(36, 104)
        Me.Label9.Size = New System.Drawing.Size(24, 16)
        Me.Label9.Text = "T2:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(60, 100)
        Me.TextBox7.Size = New System.Drawing.Size(56, 21)
        Me.TextBox7.Text = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(168, 100)
        Me.TextBox8.Size = New System.Drawing.Size(56, 21)
        Me.TextBox8.Text = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(148, 104)
        Me.Label10.Size = New System.Drawing.Size(20, 16)
        Me.Label10.Text = "L:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(168, 128)
        Me.TextBox10.Size = New System.Drawing.Size(56, 21)
        Me.TextBox10.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(144, 132)
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.Text = "QZ:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(60, 128)
        Me.TextBox9.Size = New System.Drawing.Size(56, 21)
        Me.TextBox9.Text = ""
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(36, 132)
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.Text = "ZH:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(60, 156)
        Me.TextBox11.Size = New System.Drawing.Size(56, 21)
        Me.TextBox11.Text = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(36, 160)
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.Text = "YH:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 188)
        Me.PictureBox1.Size = New System.Drawing.Size(244, 80)
        '
        'Form12
        '
        Me.Controls.Add(Me.PictureBox1)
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
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label7)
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
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Text = "外距控制半径"

    End Sub
End Class
