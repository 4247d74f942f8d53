Partial Public Class Form13

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub JS()
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", 0, "错误")
            Exit Sub
        End If
        If Not IsNumeric(TextBox2.Text) Then
            MsgBox("切线T不是数值类型,请重新输入!", 0, "错误")
            Exit Sub
        End If
        If Not IsNumeric(TextBox3.Text) Then
            MsgBox("缓和Ls不是数值类型,请重新输入!", 0, "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox4.Text) Then
            MsgBox("交点JD不是数值类型,请重新输入!", 0, "错误")
            Exit Sub
        End If
        Dim Pja, T, Ls, A, B, C, JD, a1, b1, c1, d1, e1, f1, g1, h1, EE As Double
        Dim i As Integer
        Dim r, s1, s2, p1, p2, q1, q2, Fai1, Fai2, Fai, Rr As Double
        Dim Jc, Lc1, Lc2, LC, tj, t1, t2, rr1, rr2 As Double

        Pja = TextBox1.Text
        T = TextBox2.Text
        Ls = TextBox3.Text
        JD = TextBox4.Text

        ' Pja is typed as degrees.minutes-seconds packed into one number. For example, 30.1530
        ' gives a1=30, c1=15 and e1=30, so 30+(15+30/60)/60 = 30.2583 degrees.
        a1 = Math.Floor(Pja)
        c1 = Math.Floor(mFRAC(Pja) * 100)
        e1 = (Pja - a1 - c1 / 100) * 10000
        Pja = a1 + (c1 + e1 / 60) / 60

        Pja = (Pja * Math.PI) / 180

        A = System.Math.Tan(Pja / 2)
        B = Ls / 2 - T
        C = Ls * Ls / 24 * A
        ' Starting radius from A·R² + B·R + C = 0, which is T = (R + Ls²/24R)·tan(Pja/2) +
        ' Ls/2 multiplied by R. If B² < 4AC, the root is NaN.
        rr1 = (-B + System.Math.Sqrt(B * B - 4 * A * C)) / 2 / A

        p1 = Ls        'Ls1
        p2 = Ls        'Ls2
        ' Shift and tangent offsets use the starting radius and stay fixed while rr1 is
        ' refined below.
        q1 = p1 ^ 2 / 24 / rr1
        q2 = p2 ^ 2 / 24 / rr1
        s1 = p1 / 2 - p1 ^ 3 / 240 / rr1 ^ 2
        s2 = p2 / 2 - p2 ^ 3 / 240 / rr1 ^ 2
        Fai1 = p1 / 2 / rr1
        Fai2 = p2 / 2 / rr1

        Dim TTT As Double
        TTT = (rr1 + q2 - (rr1 + q1) * Math.Cos(Pja)) / System.Math.Sin(Pja) + s1

        Dim TTT2 As Double
        TTT2 = (rr1 + q1 - (rr1 + q2) * System.Math.Cos(Pja)) / System.Math.Sin(Pja) + s2

        i = 0
        ' The tangent length grows by about tan(Pja/2) per unit of radius, so each pass
        ' corrects rr1 by the miss divided by that slope. A squared miss under 0.0001 (0.01 m)
        ' sets i to 20, so one more correction runs before the exit. The loop stops after at
        ' most 21 passes.
        Do
            If (T - TTT) * (T - TTT) < 0.0001 Then
                i = 20
            End If
            rr1 = rr1 + (T - TTT) / System.Math.Tan(Pja / 2)
            TTT = (rr1 + q2 - (rr1 + q1) * System.Math.Cos(Pja)) / System.Math.Sin(Pja) + s1
            i = i + 1
            If i > 20 Then
                Exit Do
            End If
        Loop

        ' Two spirals plus the circular arc left after each spiral takes Ls/2R radians.
        LC = p1 + (Pja - Fai1 - Fai2) * rr1 + p2

        EE = (rr1 + q1 / 2 + q2 / 2) / System.Math.Cos(Pja / 2) - rr1

        ' ZH is the intersection chainage minus the tangent length.
        tj = JD - TTT

        ' QZ is ZH plus one spiral plus half the circular arc. YH is the curve end less the
        ' second spiral.
        t1 = tj + p1 + (Pja - Fai1 - Fai2) * rr1 / 2
        t2 = tj + LC - p2

        TextBox5.Text = Format(rr1, ".000")
        TextBox6.Text = Format(TTT, ".000")
        TextBox7.Text = Format(EE, ".000")
        TextBox8.Text = Format(LC, ".000")
        TextBox9.Text = Format(tj, ".000")
        TextBox10.Text = Format(t1, ".000")
        TextBox11.Text = Format(t2, ".000")

    End Sub

    ''' <summary>
    ''' Returns the fractional part without its sign, so negative input gives the same value as
    ''' positive.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        mFRAC = System.Math.Abs(str1) - System.Math.Abs(Fix(str1)) + 0.0000000001
    End Function

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Call JS()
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
        TextBox1.Focus()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim rmk As New Form8
        rmk.Show()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label9_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.ParentChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub Label3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.ParentChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub
End Class
