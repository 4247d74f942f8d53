Public Class Form15

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Dim mIndex As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mIndex = 0
    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' The case numbers follow the order the four tab pages are added to TabControl1.
        ' Reordering the pages changes which calculation runs.
        Select Case TabControl1.SelectedIndex
            Case 0
                JS()
            Case 1
                JS1()
            Case 2
                JS2()
            Case 3
                JS3()
        End Select
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Select Case TabControl1.SelectedIndex
            Case 0
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox7.Text = ""
                TextBox8.Text = ""
                TextBox9.Text = ""
                TextBox10.Text = ""
                TextBox11.Text = ""
                TextBox12.Text = ""
                TextBox13.Text = ""

                TextBox1.Focus()
            Case 1

                TextBox19.Text = ""
                TextBox20.Text = ""
                TextBox21.Text = ""
                TextBox22.Text = ""

                '输出
                TextBox25.Text = ""
                TextBox26.Text = ""
                TextBox27.Text = ""
                TextBox28.Text = ""
                TextBox29.Text = ""
                TextBox30.Text = ""
                TextBox31.Text = ""

                TextBox19.Focus()
            Case 2

                TextBox37.Text = ""
                TextBox38.Text = ""
                TextBox39.Text = ""
                TextBox40.Text = ""
                TextBox41.Text = ""
                TextBox42.Text = ""

                TextBox45.Text = ""
                TextBox46.Text = ""
                TextBox47.Text = ""
                TextBox48.Text = ""
                TextBox49.Text = ""
                TextBox50.Text = ""
                TextBox51.Text = ""
                TextBox52.Text = ""
                TextBox53.Text = ""
                TextBox54.Text = ""
                TextBox55.Text = ""


                TextBox37.Focus()
            Case 3

                TextBox61.Text = ""
                TextBox62.Text = ""
                TextBox63.Text = ""
                TextBox64.Text = ""
                TextBox65.Text = ""


                TextBox68.Text = ""
                TextBox69.Text = ""
                TextBox70.Text = ""
                TextBox71.Text = ""
                TextBox72.Text = ""
                TextBox73.Text = ""
                TextBox74.Text = ""
                TextBox75.Text = ""
                TextBox76.Text = ""
                TextBox77.Text = ""

                TextBox61.Focus()

        End Select
    End Sub

    Private Sub JS()
        ' Each check exits before any output box is written, so earlier results stay on screen.
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox2.Text) Then
            MsgBox("外距E不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox3.Text) Then
            MsgBox("缓和Ls不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox4.Text) Then
            MsgBox("交点JD不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If


        Dim Pja, Pja_D, Pja_F, Pja_M As Double
        Dim E, Ls, JD, R, Z1, Z2, Lh, Yh, Tt1, Tt2, Zh, Qz, T, L, T2, A2, B2 As Double

        Pja = TextBox1.Text
        E = TextBox2.Text
        Ls = TextBox3.Text
        JD = TextBox4.Text



        ' 将偏角转化为弧度
        Pja_D = System.Math.Floor(Pja)
        ' Pja is entered as D.MMSS. For 30.1530: D = 30, F = 15, M = (30.1530 − 30 − 0.15)·10000 =
        ' 30. Then Pja = 30 + (15 + 30/60)/60 = 30.258333 degrees.
        Pja_F = System.Math.Floor(mFRAC(Pja) * 100)
        Pja_M = (Pja - Pja_D - Pja_F / 100) * 10000
        Pja = Pja_D + (Pja_F + Pja_M / 60) / 60

        Pja = (Pja * Math.PI) / 180

        '求得半径R

        R = (E + Math.Sqrt(E * E - 4 * (1 / Math.Cos(Pja / 2) - 1) * Ls * Ls / 24 / Math.Cos(Pja / 2))) / 2 / (1 / Math.Cos(Pja / 2) - 1)

        ' R above is the larger root of (sec(Pja/2) − 1)·R² − E·R + sec(Pja/2)·Ls²/24 = 0. It
        ' comes from E = (R + p)·sec(Pja/2) − R with p = Ls²/24R. If E is too small for Ls, the
        ' root is NaN and every output is NaN.
        Z1 = Ls
        Z2 = Ls

        ' Yh holds the second spiral's shift p until it is overwritten with the YH chainage. T,
        ' T2, L and E must all be computed before that overwrite.
        Lh = Z1 ^ 2 / 24 / R
        Yh = Z2 ^ 2 / 24 / R


        '求得p1
        Tt1 = Z1 / 2 - Z1 ^ 3 / 240 / R ^ 2
        ' Tt1 and Tt2 are the tangent offsets q = Ls/2 − Ls³/240R².
        Tt2 = Z2 / 2 - Z2 ^ 3 / 240 / R ^ 2


        ' A2 and B2 are the angles the two spirals turn, Ls/2R in radians.
        A2 = Z1 / 2 / R
        B2 = Z2 / 2 / R

        '求出T
        T = (R + Yh - (R + Lh) * Math.Cos(Pja)) / Math.Sin(Pja) + Tt1
        ' With equal spirals both tangents reduce to (R + p)·tan(Pja/2) + q.
        T2 = (R + Lh - (R + Yh) * Math.Cos(Pja)) / Math.Sin(Pja) + Tt2


        ' The arc keeps Pja − A2 − B2 of the turn. If the spirals turn more than Pja, this term
        ' goes negative.
        L = Z1 + (Pja - A2 - B2) * R + Z2

        '求得E
        E = (R + Lh / 2 + Yh / 2) / Math.Cos(Pja / 2) - R

        '求得ZH
        Zh = JD - T

        '求得qZ
        Qz = Zh + Z1 + (Pja - A2 - B2) * R / 2

        '求得YH
        Yh = Zh + L - Z2

        ' The ".000" format shows three decimals. Values below 1 show no leading zero, so 0.5
        ' appears as ".500".
        TextBox7.Text = Format(R, ".000")
        TextBox8.Text = Format(T, ".000")
        TextBox9.Text = Format(T2, ".000")
        TextBox10.Text = Format(L, ".000")
        TextBox11.Text = Format(Zh, ".000")
        TextBox12.Text = Format(Qz, ".000")
        TextBox13.Text = Format(Yh, ".000")


    End Sub
    ''' <summary>
    ''' Returns the fractional part as a non-negative value, for example 30.1530 gives 0.1530.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        mFRAC = System.Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001

    End Function

    Private Sub JS1()
        If Not IsNumeric(TextBox19.Text) Then
            MsgBox("Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox20.Text) Then
            MsgBox("切线T不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox21.Text) Then
            MsgBox("缓和Ls不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox22.Text) Then
            MsgBox("交点JD不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If


        Dim Pja, T, Pja_D, Pja_F, Pja_M, R, Z1, Lh, Yh, Tt1, Tt2, L, C As Double
        Dim i As Integer
        Dim H1, H2, A1, B1, A2, B2, JDa, qZ1, E1 As Double

        Pja = TextBox19.Text
        T = TextBox20.Text
        Z1 = TextBox21.Text
        JDa = TextBox22.Text

        '将偏角转化为弧度
        Pja_D = System.Math.Floor(Pja)
        Pja_F = System.Math.Floor(mFRAC(Pja) * 100)
        Pja_M = (Pja - Pja_D - Pja_F / 100) * 10000
        Pja = Pja_D + (Pja_F + Pja_M / 60) / 60

        Pja = (Pja * Math.PI) / 180

        A1 = System.Math.Tan(Pja / 2)
        B1 = Z1 / 2 - T
        C = Z1 * Z1 / 24 * A1
        ' The starting R solves T = (R + p)·tan(Pja/2) + Ls/2 and drops the Ls³ term of q. The
        ' loop below closes the remaining gap.
        R = (-B1 + Math.Sqrt(B1 * B1 - 4 * A1 * C)) / 2 / A1

        H1 = Z1
        H2 = Z1
        Lh = H1 ^ 2 / 24 / R
        Yh = H2 ^ 2 / 24 / R

        '求P1
        Tt1 = H1 / 2 - H1 ^ 3 / 240 / R ^ 2
        Tt2 = H2 / 2 - H2 ^ 3 / 240 / R ^ 2

        A2 = H1 / 2 / R
        B2 = H2 / 2 / R

        Dim T11, T22, xTT, yTT As Double

        '求切线长
        T11 = (R + Yh - (R + Lh) * Math.Cos(Pja)) / Math.Sin(Pja) + Tt1
        T22 = (R + Lh - (R + Yh) * Math.Cos(Pja)) / Math.Sin(Pja) + Tt2
        '求R
        i = 0
        ' At most 21 passes. Each pass adds (T − T11)/tan(Pja/2), because T grows by about
        ' tan(Pja/2) per unit of R. If it never converges, the last R is shown with no warning.
        While i <= 20
            ' The test is (T − T11)² < 0.0001, that is |T − T11| < 0.01. Setting i = 20 still lets
            ' this pass apply one more correction before the loop exits.
            If (T - T11) * (T - T11) < 0.0001 Then i = 20
            R = R + (T - T11) / Math.Tan(Pja / 2)

            T11 = (R + Yh - (R + Lh) * Math.Cos(Pja)) / Math.Sin(Pja) + Tt1
            i = i + 1
        End While

        L = H1 + (Pja - A2 - B2) * R + H2

        E1 = (R + Lh / 2 + Yh / 2) / Math.Cos(Pja / 2) - R
        xTT = JDa - T11
        qZ1 = xTT + H1 + (Pja - A2 - B2) * R / 2
        yTT = xTT + L - H2

        TextBox25.Text = Format(R, ".000")
        TextBox26.Text = Format(T11, ".000")
        TextBox27.Text = Format(E1, ".000")
        TextBox28.Text = Format(L, ".000")
        TextBox29.Text = Format(xTT, ".000")
        TextBox30.Text = Format(qZ1, ".000")
        TextBox31.Text = Format(yTT, ".000")
    End Sub

    Private Sub JS2()

        If Not IsNumeric(TextBox37.Text) Then
            MsgBox("Li不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox38.Text) Then
            MsgBox("交点JD不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox39.Text) Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox40.Text) Then
            MsgBox("半径R不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox41.Text) Then
            MsgBox("ls1不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox42.Text) Then
            MsgBox("ls2不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        Dim Pja, Pja_D, Pja_F, Pja_M, JD, R, L, D, k As Double
        Dim X, JD1, JD2, A1, A2, B1, B2, x3, y3, Y1, Nx2, Ny2 As Double

        X = TextBox37.Text
        JD = TextBox38.Text
        Pja = TextBox39.Text
        R = TextBox40.Text
        JD1 = TextBox41.Text
        JD2 = TextBox42.Text

        ' Adding this keeps JD1 and JD2 above zero. The spiral series below divide by them, so a
        ' curve with no transition would otherwise divide by zero.
        JD1 = JD1 + 0.0000000001
        JD2 = JD2 + 0.0000000001

        ' k is +1 or −1. A deflection of 0 makes it 0/0, which is NaN.
        k = Pja / Math.Abs(Pja)
        Pja = Math.Abs(Pja)

        Pja_D = System.Math.Floor(Pja)
        Pja_F = System.Math.Floor(mFRAC(Pja) * 100)
        Pja_M = (Pja - Pja_D - Pja_F / 100) * 10000
        Pja = Pja_D + (Pja_F + Pja_M / 60) / 60

        Pja = (Pja * Math.PI) / 180
        '求p1
        A1 = JD1 ^ 2 / 24 / R
        A2 = JD2 ^ 2 / 24 / R

        x3 = (JD1 / 2 - JD1 ^ 3 / 240 / R ^ 2)
        y3 = (JD2 / 2 - JD2 ^ 3 / 240 / R ^ 2)

        B1 = JD1 / 2 / R
        B2 = JD2 / 2 / R

        '求切线长
        Dim T, TT1, ZH, HY, qZ, YH, HZ As Double
        T = (R + A2 - (R + A1) * Math.Cos(Pja)) / Math.Sin(Pja) + x3
        TT1 = (R + A1 - (R + A2) * Math.Cos(Pja)) / Math.Sin(Pja) + y3

        L = JD1 + (Pja - B1 - B2) * R + JD2

        '求外距E
        D = (R + A1 / 2 + A2 / 2) / Math.Cos(Pja / 2) - R

        ZH = JD - T
        HY = ZH + JD1
        qZ = ZH + JD1 + (Pja - B1 - B2) * R / 2
        YH = ZH + L - JD2
        HZ = YH + JD2

        ' Points up to QZ are measured from ZH along the first spiral. Later points are measured
        ' back from HZ (YH + JD2) along the second spiral. A chainage before ZH or past HZ makes
        ' Y1 negative.
        If X <= qZ Then
            Y1 = X - ZH
            If Y1 <= JD1 Then
                ' These are the clothoid series x = l − l⁵/40R²Ls² + l⁹/3456R⁴Ls⁴ and y = l³/6RLs
                ' − l⁷/336R³Ls³ + l¹¹/42240R⁵Ls⁵.
                Nx2 = Y1 - Y1 ^ 5 / 40 / R ^ 2 / JD1 / JD1 + Y1 ^ 9 / 3456 / R ^ 4 / JD1 ^ 4
                Ny2 = Y1 ^ 3 / 6 / R / JD1 - Y1 ^ 7 / 336 / R / R / R / JD1 ^ 3 + Y1 ^ 11 / 42240 / R ^ 5 / JD1 ^ 5
            Else
                ' On the circular arc the tangent angle is (l − Ls)/R + Ls/2R. The point is offset
                ' by q along the tangent and by p across it.
                Nx2 = x3 + R * Math.Sin((Y1 - JD1) / R + JD1 / 2 / R)
                Ny2 = A1 + R * (1 - Math.Cos((Y1 - JD1) / R + JD1 / 2 / R))
            End If

        Else
            Y1 = YH + JD2 - X
            If Y1 <= JD2 Then
                Nx2 = Y1 - Y1 ^ 5 / 40 / R ^ 2 / JD2 / JD2 + Y1 ^ 9 / 3456 / R ^ 4 / JD2 ^ 4
                Ny2 = Y1 ^ 3 / 6 / R / JD2 - Y1 ^ 7 / 336 / R / R / R / JD2 ^ 3 + Y1 ^ 11 / 42240 / R ^ 5 / JD2 ^ 5
            Else
                Nx2 = y3 + R * Math.Sin((Y1 - JD2) / R + JD2 / 2 / R)
                Ny2 = A2 + R * (1 - Math.Cos((Y1 - JD2) / R + JD2 / 2 / R))
            End If

        End If

        TextBox45.Text = Format(T, ".000")
        TextBox46.Text = Format(TT1, ".000")
        TextBox47.Text = Format(D, ".000")
        TextBox48.Text = Format(L, ".000")
        TextBox49.Text = Format(ZH, ".000")
        TextBox50.Text = Format(HY, ".000")
        TextBox51.Text = Format(qZ, ".000")
        TextBox52.Text = Format(YH, ".000")
        TextBox53.Text = Format(HZ, ".000")
        TextBox54.Text = Format(Nx2, ".000")
        TextBox55.Text = Format(Ny2, ".000")
    End Sub

    Private Sub JS3()
        If Not IsNumeric(TextBox61.Text) Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox62.Text) Then
            MsgBox("偏角Pjb不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox63.Text) Then
            MsgBox("间距ab不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox64.Text) Then
            MsgBox("缓和ls不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        If Not IsNumeric(TextBox65.Text) Then
            MsgBox("交点jda不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        Dim Pjaa, Pja, JDA, JDB, ls, R As Double

        Dim Hy, Hy2, Tjb, Tbj, Zh, Yh, yTTa As Double

        Dim D1, D2, D3, D4, D5 As Double

        ' The first box feeds Pjaa and the second feeds Pja. JDA receives the spacing ab and JDB
        ' receives the intersection chainage.
        Pjaa = TextBox61.Text
        Pja = TextBox62.Text
        JDA = TextBox63.Text
        ls = TextBox64.Text
        JDB = TextBox65.Text

        ls = ls + 0.00000000001
        D1 = Pjaa / Math.Abs(Pjaa)
        Pjaa = Math.Abs(Pjaa)
        D2 = System.Math.Floor(Pjaa)
        D3 = System.Math.Floor(mFRAC(Pjaa) * 100)
        D4 = (Pjaa - D2 - D3 / 100) * 10000

        Pjaa = D2 + (D3 + D4 / 60) / 60

        Pjaa = (Pjaa * Math.PI) / 180


        D5 = Pja / Math.Abs(Pja)
        Pja = Math.Abs(Pja)
        D2 = System.Math.Floor(Pja)
        D3 = System.Math.Floor(mFRAC(Pja) * 100)
        D4 = (Pja - D2 - D3 / 100) * 10000

        Pja = D2 + (D3 + D4 / 60) / 60

        Pja = (Pja * Math.PI) / 180

        Dim AB, F11, A12, Rab, Tbj1, Tjb1 As Double
        AB = Pjaa + Pja
        ' Each term (1 − cos θ)/sin θ equals tan(θ/2).
        F11 = (1 - Math.Cos(Pjaa)) / Math.Sin(Pjaa) + (1 - Math.Cos(Pja)) / Math.Sin(Pja)
        A12 = -JDA
        Rab = (ls ^ 2 / 24) * ((1 / Math.Sin(Pjaa)) + (1 / Math.Sin(Pja)))
        ' R is the larger root of F11·R² − ab·R + Rab = 0. That root makes Tjb1 + Tbj1 below add
        ' up exactly to the spacing ab. A negative discriminant gives NaN.
        R = (JDA + Math.Sqrt(A12 ^ 2 - 4 * (F11) * Rab)) / 2 / F11

        Hy = AB * R + ls

        Dim TT As Double
        TT = ls / 2 + (R - (R + ls ^ 2 / 24 / R) * Math.Cos(Pjaa)) / Math.Sin(Pjaa)
        Dim TT1 As Double
        TT1 = ls / 2 + (R - (R + ls ^ 2 / 24 / R) * Math.Cos(Pja)) / Math.Sin(Pja)

        ' Each part is R·tan(θ/2) + p/sin θ. Both parts share one R and one spiral length ls.
        Tjb1 = (R + ls ^ 2 / 24 / R - R * Math.Cos(Pjaa)) / Math.Sin(Pjaa)
        Tbj1 = (R + ls ^ 2 / 24 / R - R * Math.Cos(Pja)) / Math.Sin(Pja)

        Tjb = R * Pjaa + ls / 2
        Tbj = R * Pja + ls / 2

        Zh = JDB - TT
        Hy2 = Zh + Tjb
        Yh = Zh + Tjb + Tbj - ls
        yTTa = Hy2 + Tbj1

        TextBox68.Text = Format(R, ".000")

        TextBox69.Text = Format(TT, ".000")
        TextBox70.Text = Format(TT1, ".000")

        TextBox71.Text = Format(Tjb1, ".000")
        TextBox72.Text = Format(Tbj1, ".000")

        TextBox73.Text = Format(Hy, ".000")
        TextBox74.Text = Format(Zh, ".000")
        TextBox75.Text = Format(Hy2, ".000")
        TextBox76.Text = Format(Yh, ".000")
        TextBox77.Text = Format(yTTa, ".000")

    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Every click opens a separate Form22.
        Dim Form22 As New Form22()
        Form22.Show()
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label45_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label77.ParentChanged

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged

    End Sub
End Class
