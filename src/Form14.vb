Public Class Form14

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    ''' <summary>
    ''' Checks the five inputs in order and stops at the first non-numeric one with a message.
    ''' Results are written to TextBox6 through TextBox15.
    ''' </summary>
    Private Sub JS()
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", 0, "错误") : Exit Sub
        End If
        If Not IsNumeric(TextBox2.Text) Then
            MsgBox("偏角Pjb不是数值类型,请重新输入!", 0, "错误") : Exit Sub
        End If
        If Not IsNumeric(TextBox3.Text) Then
            MsgBox("间距ab不是数值类型,请重新输入!", 0, "错误") : Exit Sub
        End If
        If Not IsNumeric(TextBox4.Text) Then
            MsgBox("缓和ls不是数值类型,请重新输入!", 0, "错误") : Exit Sub
        End If
        If Not IsNumeric(TextBox5.Text) Then
            MsgBox("交点jda不是数值类型,请重新输入!", 0, "错误") : Exit Sub
        End If
        Dim a, du, fen, miao, JD, Pja, Pjb, a1, a2, pai2, x03 As Double
        Dim x1, x01, x02 As Double
        Dim Ta, t1, t2, y01, y02, x, LY, GL, Q, L As Double
        Dim h1, fu1 As Double
        Pja = TextBox1.Text
        Pjb = TextBox2.Text
        a = TextBox3.Text
        LY = TextBox4.Text
        JD = TextBox5.Text
        LY += 0.00000000001
        ' Both angles must be nonzero: zero gives 0/0 here and a zero divisor in the Sin terms
        ' below.
        h1 = Pja / Math.Abs(Pja)
        Pja = Math.Abs(Pja)
        du = Math.Floor(Pja)
        ' Angles are entered as packed D.MMSS: 12.3045 gives du 12, fen 30, miao 45, so Pja = 12 +
        ' (30 + 45/60)/60 = 12.5125 degrees.
        fen = Math.Floor(mFRAC(Pja) * 100)
        miao = (Pja - du - fen / 100) * 10000
        Pja = du + (fen + miao / 60) / 60
        Pja = Pja * Math.PI / 180
        fu1 = Pjb / Math.Abs(Pjb)
        Pjb = Math.Abs(Pjb)
        du = Math.Floor(Pjb)
        fen = Math.Floor(mFRAC(Pjb) * 100)
        miao = (Pjb - du - fen / 100) * 10000
        Pjb = du + (fen + miao / 60) / 60
        Pjb = Pjb * Math.PI / 180
        pai2 = Pja + Pjb
        a2 = (1 - Math.Cos(Pja)) / Math.Sin(Pja) + (1 - Math.Cos(Pjb)) / Math.Sin(Pjb)
        a1 = -a
        x03 = (Math.Pow(LY, 2) / 24) * (1 / Math.Sin(Pja) + 1 / Math.Sin(Pjb))
        ' Takes the larger root of a2*x^2 - a*x + x03 = 0. The result is NaN unless a^2 >=
        ' 4*a2*x03.
        x = (a + Math.Sqrt(Math.Pow(a1, 2) - 4 * a2 * x03)) / 2 / a2
        GL = pai2 * x + LY
        x01 = LY / 2 + (x - (x + (Math.Pow(LY, 2)) / 24 / x) * Math.Cos(Pja)) / Math.Sin(Pja)
        x02 = LY / 2 + (x - (x + (Math.Pow(LY, 2)) / 24 / x) * Math.Cos(Pjb)) / Math.Sin(Pjb)
        y01 = (x + (Math.Pow(LY, 2)) / 24 / x - x * Math.Cos(Pja)) / Math.Sin(Pja)
        y02 = (x + (Math.Pow(LY, 2)) / 24 / x - x * Math.Cos(Pjb)) / Math.Sin(Pjb)
        t1 = x * Pja + LY / 2
        t2 = x * Pjb + LY / 2
        ' The intersection chainage minus the tangent x01 gives the first key-point chainage. Ta,
        ' L and Q are measured on from it.
        x1 = JD - x01
        Ta = x1 + t1
        L = x1 + t1 + t2 - LY
        Q = Ta + y02
        ' The ".000" pattern drops the leading zero, so 0.5 shows as ".500".
        TextBox6.Text = Format(x, ".000")
        TextBox7.Text = Format(x01, ".000")
        TextBox8.Text = Format(x02, ".000")
        TextBox9.Text = Format(y01, ".000")
        TextBox10.Text = Format(y02, ".000")
        TextBox11.Text = Format(GL, ".000")
        TextBox12.Text = Format(x1, ".000")
        TextBox13.Text = Format(Ta, ".000")
        TextBox14.Text = Format(L, ".000")
        TextBox15.Text = Format(Q, ".000")
    End Sub
    Function mFRAC(ByVal str1 As Double) As Double
        ' Callers pass absolute values, so this is the fractional part, for example 12.3045 gives
        ' 0.3045.
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        Return Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        JS()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim Form2 As New Form9
        Form2.Show()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label9_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.ParentChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub Label3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.ParentChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
