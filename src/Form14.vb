''' <summary>
''' Reads two angles in degrees-minutes-seconds form, a spacing ab, a length Ls and a chainage JD
''' from TextBox1 to TextBox5, and writes the computed results to TextBox6 to TextBox15. MenuItem1
''' runs JS, which validates the inputs, solves for a shared radius R and derives four tangent
''' lengths, the total length L and four chainages from it. MenuItem2 clears every box, MenuItem3
''' closes the form and MenuItem6 opens a Form9. JS keeps no fields, so each run depends only on
''' what the boxes hold at that moment.
''' </summary>
Public Class Form14

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

    Private Sub JS()
        ' The checks stop at the first non-numeric box, so only one message appears and no output
        ' box is changed.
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
        Dim ab, du, fen, miao, JD, Pja, Pjb, B, A, Pjab, C As Double
        Dim ZH, Ta, Tb As Double
        Dim GQ, La, Lb, T1, T2, R, Ls, L, JDb, YH As Double
        Dim SignA, SignB As Double
        Pja = TextBox1.Text
        Pjb = TextBox2.Text
        ab = TextBox3.Text
        Ls = TextBox4.Text
        JD = TextBox5.Text
        Ls += 0.00000000001
        SignA = Pja / Math.Abs(Pja)
        Pja = Math.Abs(Pja)
        ' Angles are typed as DD.MMSS. For 30.1530, du is 30, fen is 15 and miao is 30, giving 30
        ' + (15 + 30/60)/60 = 30.2583 degrees before the conversion to radians.
        du = Math.Floor(Pja)
        fen = Math.Floor(mFRAC(Pja) * 100)
        miao = (Pja - du - fen / 100) * 10000
        Pja = du + (fen + miao / 60) / 60
        Pja = Pja * Math.PI / 180
        SignB = Pjb / Math.Abs(Pjb)
        Pjb = Math.Abs(Pjb)
        du = Math.Floor(Pjb)
        fen = Math.Floor(mFRAC(Pjb) * 100)
        miao = (Pjb - du - fen / 100) * 10000
        Pjb = du + (fen + miao / 60) / 60
        Pjb = Pjb * Math.PI / 180
        Pjab = Pja + Pjb
        ' Both angles must be non-zero, because each term here and in C divides by the sine of one
        ' angle.
        A = (1 - Math.Cos(Pja)) / Math.Sin(Pja) + (1 - Math.Cos(Pjb)) / Math.Sin(Pjb)
        B = -ab
        C = (Math.Pow(Ls, 2) / 24) * (1 / Math.Sin(Pja) + 1 / Math.Sin(Pjb))
        ' Takes the larger root of A*R^2 - ab*R + C = 0. The result is NaN unless ab^2 >=
        ' 4*A*C.
        R = (ab + Math.Sqrt(Math.Pow(B, 2) - 4 * A * C)) / 2 / A
        ' L equals La + Lb: the arc for both angles plus one Ls.
        L = Pjab * R + Ls
        ' Ta and Tb add Ls/2 and multiply the shifted radius by the cosine. T1 and T2 below omit
        ' Ls/2 and multiply R by the cosine instead, so the two pairs are not interchangeable.
        Ta = Ls / 2 + (R - (R + (Math.Pow(Ls, 2)) / 24 / R) * Math.Cos(Pja)) / Math.Sin(Pja)
        Tb = Ls / 2 + (R - (R + (Math.Pow(Ls, 2)) / 24 / R) * Math.Cos(Pjb)) / Math.Sin(Pjb)
        T1 = (R + (Math.Pow(Ls, 2)) / 24 / R - R * Math.Cos(Pja)) / Math.Sin(Pja)
        T2 = (R + (Math.Pow(Ls, 2)) / 24 / R - R * Math.Cos(Pjb)) / Math.Sin(Pjb)
        La = R * Pja + Ls / 2
        Lb = R * Pjb + Ls / 2
        ' The intersection chainage minus the tangent Ta gives the first key-point chainage, ZH.
        ' GQ, YH and JDb are measured on from it.
        ZH = JD - Ta
        GQ = ZH + La
        ' Since La + Lb = L, YH equals ZH + L - Ls.
        YH = ZH + La + Lb - Ls
        ' JDb is reached from GQ by T2, not by Tb.
        JDb = GQ + T2
        ' The ".000" format gives three decimals and drops the leading zero below 1, so 0.5 shows
        ' as .500. A NaN radius carries into every output derived from it.
        TextBox6.Text = Format(R, ".000")
        TextBox7.Text = Format(Ta, ".000")
        TextBox8.Text = Format(Tb, ".000")
        TextBox9.Text = Format(T1, ".000")
        TextBox10.Text = Format(T2, ".000")
        TextBox11.Text = Format(L, ".000")
        TextBox12.Text = Format(ZH, ".000")
        TextBox13.Text = Format(GQ, ".000")
        TextBox14.Text = Format(YH, ".000")
        TextBox15.Text = Format(JDb, ".000")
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
        ' The outputs are cleared along with the inputs, so old results are not left beside new
        ' entries.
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

    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Each click creates a new non-modal Form9, so repeated clicks open several windows.
        Dim f As New Form9
        f.Show()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label6_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.ParentChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub Label3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.ParentChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
