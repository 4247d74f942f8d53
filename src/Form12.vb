Public Class Form12

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub JS()
        Dim Pja, Ls, JD, R, Gang1, Gang2, JS1, JS2, Wang1, Wang2, T1, T2, L, E As Double
        '数据有效性检查
        If Not IsNumeric(Me.TextBox1.Text) Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If Not IsNumeric(Me.TextBox2.Text) Then
            MsgBox("外距E不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If Not IsNumeric(Me.TextBox3.Text) Then
            MsgBox("缓和Ls不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If Not IsNumeric(Me.TextBox4.Text) Then
            MsgBox("交点JD不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        Pja = Me.TextBox1.Text
        E = Me.TextBox2.Text
        Ls = Me.TextBox3.Text
        JD = Me.TextBox4.Text


        Dim f1, f2, f3 As Double
        '计算过程
        ' Pja is typed as D.MMSS, e.g. 30.1530 gives f1=30, f2=15, f3=30, so 30 + (15 + 30/60)/60
        ' = 30.2583 degrees before conversion to radians.
        f1 = Int(Pja)
        f2 = Int(mFRAC(Pja) * 100)
        f3 = (Pja - f1 - f2 / 100) * 10000
        Pja = f1 + (f2 + f3 / 60) / 60
        Pja = (Pja * Math.PI) / (180)

        Dim Q1, Q2 As Double
        ' Takes the larger root of (sec(Pja/2)-1)R² - E·R + Ls²·sec(Pja/2)/24 = 0, from E = (R +
        ' Ls²/24R)·sec(Pja/2) - R. A zero angle divides by zero, and a negative discriminant gives
        ' NaN.
        R = (E + Math.Sqrt(E * E - 4 * (1 / Math.Cos(Pja / 2) - 1) * Ls * Ls / 24 / Math.Cos(Pja / 2))) / 2 / (1 / Math.Cos(Pja / 2) - 1)

        Gang1 = Ls
        Gang2 = Ls

        ' Shift of the circular arc caused by each spiral.
        JS1 = Gang1 ^ 2 / 24 / R
        JS2 = Gang2 ^ 2 / 24 / R

        ' Tangent offset of each spiral, Ls/2 - Ls³/240R².
        Q1 = Gang1 / 2 - Gang1 ^ 3 / 240 / R ^ 2
        Q2 = Gang2 / 2 - Gang2 ^ 3 / 240 / R ^ 2

        ' Spiral angle in radians; the arc left between spirals is Pja - Wang1 - Wang2.
        Wang1 = Gang1 / 2 / R
        Wang2 = Gang2 / 2 / R

        ' Unequal-spiral form; with Gang1 = Gang2 it reduces to (R + JS)·tan(Pja/2) + Q.
        T1 = ((R + JS2) - (R + JS1) * Math.Cos(Pja)) / Math.Sin(Pja) + Q1
        T2 = ((R + JS1) - (R + JS2) * Math.Cos(Pja)) / Math.Sin(Pja) + Q2

        L = Gang1 + (Pja - Wang1 - Wang2) * R + Gang2
        E = (R + JS1 / 2 + JS2 / 2) / Math.Cos(Pja / 2) - R

        Dim TD1, BD1, BC As Double
        ' ZH = JD - T1; QZ adds the first spiral and half the arc; YH is ZH + L minus the second
        ' spiral.
        TD1 = JD - T1
        BD1 = TD1 + Gang1 + (Pja - Wang1 - Wang2) * R / 2
        BC = TD1 + L - Gang2

        Me.TextBox5.Text = Format(R, ".000")
        Me.TextBox6.Text = Format(T1, ".000")
        Me.TextBox7.Text = Format(T2, ".000")
        Me.TextBox8.Text = Format(L, ".000")
        Me.TextBox9.Text = Format(TD1, ".000")
        Me.TextBox10.Text = Format(BD1, ".000")
        Me.TextBox11.Text = Format(BC, ".000")

    End Sub
    Function mFRAC(ByVal str1 As Double) As Double '返回小数部分的函数。
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        Return Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Call JS()

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.TextBox1.Text = ""
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.TextBox4.Text = ""
        Me.TextBox5.Text = ""
        Me.TextBox6.Text = ""
        Me.TextBox7.Text = ""
        Me.TextBox8.Text = ""
        Me.TextBox9.Text = ""
        Me.TextBox10.Text = ""
        Me.TextBox11.Text = ""

        Me.TextBox1.Focus()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Focus()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim b As New Form7
        b.Show()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label9_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.ParentChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub Label3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.ParentChanged

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
