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
        Dim Pja, T, Ls, A, B, C, JD, Du, Fen, Miao, E As Double
        Dim i As Integer
        Dim Q1, Q2, Ls1, Ls2, P1, P2, Beta1, Beta2 As Double
        Dim L, ZH, QZ, YH, R As Double

        Pja = TextBox1.Text
        T = TextBox2.Text
        Ls = TextBox3.Text
        JD = TextBox4.Text

        ' Pja is typed as degrees.minutes-seconds packed into one number. For example, 30.1530
        ' gives Du=30, Fen=15 and Miao=30, so 30+(15+30/60)/60 = 30.2583 degrees.
        Du = Math.Floor(Pja)
        Fen = Math.Floor(mFRAC(Pja) * 100)
        Miao = (Pja - Du - Fen / 100) * 10000
        Pja = Du + (Fen + Miao / 60) / 60

        Pja = (Pja * Math.PI) / 180

        A = System.Math.Tan(Pja / 2)
        B = Ls / 2 - T
        C = Ls * Ls / 24 * A
        ' Starting radius from A·R² + B·R + C = 0, which is T = (R + Ls²/24R)·tan(Pja/2) +
        ' Ls/2 multiplied by R. If B² < 4AC, the root is NaN.
        R = (-B + System.Math.Sqrt(B * B - 4 * A * C)) / 2 / A

        Ls1 = Ls
        Ls2 = Ls
        ' Shift and tangent offsets use the starting radius and stay fixed while R is
        ' refined below.
        P1 = Ls1 ^ 2 / 24 / R
        P2 = Ls2 ^ 2 / 24 / R
        Q1 = Ls1 / 2 - Ls1 ^ 3 / 240 / R ^ 2
        Q2 = Ls2 / 2 - Ls2 ^ 3 / 240 / R ^ 2
        Beta1 = Ls1 / 2 / R
        Beta2 = Ls2 / 2 / R

        Dim T1 As Double
        T1 = (R + P2 - (R + P1) * Math.Cos(Pja)) / System.Math.Sin(Pja) + Q1

        Dim T2 As Double
        T2 = (R + P1 - (R + P2) * System.Math.Cos(Pja)) / System.Math.Sin(Pja) + Q2

        i = 0
        ' The tangent length grows by about tan(Pja/2) per unit of radius, so each pass
        ' corrects R by the miss divided by that slope. A squared miss under 0.0001 (0.01 m)
        ' sets i to 20, so one more correction runs before the exit. The loop stops after at
        ' most 21 passes.
        Do
            If (T - T1) * (T - T1) < 0.0001 Then
                i = 20
            End If
            R = R + (T - T1) / System.Math.Tan(Pja / 2)
            T1 = (R + P2 - (R + P1) * System.Math.Cos(Pja)) / System.Math.Sin(Pja) + Q1
            i = i + 1
            If i > 20 Then
                Exit Do
            End If
        Loop

        ' Two spirals plus the circular arc left after each spiral takes Ls/2R radians.
        L = Ls1 + (Pja - Beta1 - Beta2) * R + Ls2

        E = (R + P1 / 2 + P2 / 2) / System.Math.Cos(Pja / 2) - R

        ' ZH is the intersection chainage minus the tangent length.
        ZH = JD - T1

        ' QZ is ZH plus one spiral plus half the circular arc. YH is the curve end less the
        ' second spiral.
        QZ = ZH + Ls1 + (Pja - Beta1 - Beta2) * R / 2
        YH = ZH + L - Ls2

        TextBox5.Text = Format(R, ".000")
        TextBox6.Text = Format(T1, ".000")
        TextBox7.Text = Format(E, ".000")
        TextBox8.Text = Format(L, ".000")
        TextBox9.Text = Format(ZH, ".000")
        TextBox10.Text = Format(QZ, ".000")
        TextBox11.Text = Format(YH, ".000")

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

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim f As New Form8
        f.Show()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label7_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.ParentChanged

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub Label3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.ParentChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub
End Class
