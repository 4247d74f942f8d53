''' <summary>
''' Computes route curves with spiral transitions, one calculation per tab of TabControl1. MenuItem1
''' reads the selected tab's index and runs JS, JS1, JS2 or JS3. Each of these checks its own text
''' boxes with IsNumeric, converts deflection angles from degrees.minutesseconds to radians,
''' evaluates the curve formulas and writes results at three decimals into that tab's output boxes.
''' MenuItem2 clears the same tab's boxes, MenuItem3 closes the form and MenuItem6 opens Form22. The
''' calculations keep no state between clicks: each reads its boxes again and shares only the mFRAC
''' helper.
''' </summary>
Public Class Form15

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Dim mIndex As Integer

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mIndex = 0
    End Sub
    ''' <summary>
    ''' Dispatches on the visible tab, so the same menu item runs a different calculation on each
    ''' tab. An index outside 0–3 does nothing.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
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

    ''' <summary>
    ''' Empties both the inputs and the computed outputs of the visible tab only, then puts the
    ''' cursor in that tab's first input. Other tabs keep their values.
    ''' </summary>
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

    ''' <summary>
    ''' Solves a curve with two equal spirals of length Ls from its deflection angle and external
    ''' distance E, then places its main points by chainage from the intersection chainage JD. Any
    ''' non-numeric input shows a message and returns before any box is written.
    ''' </summary>
    Private Sub JS()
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
        Dim E, Ls, JD, R, Ls1, Ls2, P1, P2, Yh, Q1, Q2, Zh, Qz, T, L, T2, Beta1, Beta2 As Double

        ' The strings convert to Double implicitly, and this runs only after all four IsNumeric
        ' checks have passed.
        Pja = TextBox1.Text
        E = TextBox2.Text
        Ls = TextBox3.Text
        JD = TextBox4.Text

        ' 将偏角转化为弧度
        Pja_D = System.Math.Floor(Pja)
        ' The angle is typed as degrees.minutesseconds. For example, 30.1530 gives D = 30, F = 15
        ' and M = 30 seconds, so Pja = 30 + (15 + 30/60)/60 = 30.2583 degrees.
        Pja_F = System.Math.Floor(mFRAC(Pja) * 100)
        Pja_M = (Pja - Pja_D - Pja_F / 100) * 10000
        Pja = Pja_D + (Pja_F + Pja_M / 60) / 60

        ' Pja is in radians from here on. R then comes from E = (R + p)·sec(Pja/2) − R with p =
        ' Ls²/24R. Multiplied by R, this becomes (sec − 1)R² − E·R + (Ls²/24)·sec = 0, and the
        ' code takes the larger root. A negative discriminant gives NaN. Pja = 0 makes sec − 1
        ' zero, so R becomes Infinity or NaN instead of raising an error.
        Pja = (Pja * Math.PI) / 180

        '求得半径R

        R = (E + Math.Sqrt(E * E - 4 * (1 / Math.Cos(Pja / 2) - 1) * Ls * Ls / 24 / Math.Cos(Pja / 2))) / 2 / (1 / Math.Cos(Pja / 2) - 1)

        ' Both spirals take the one Ls input, so P1 = P2 and Q1 = Q2, and the two tangents T and
        ' T2 come out equal.
        Ls1 = Ls
        Ls2 = Ls

        ' P1 and P2 are the shifts Ls²/24R. With Ls = 100 and R = 500, each is 0.833.
        P1 = Ls1 ^ 2 / 24 / R
        P2 = Ls2 ^ 2 / 24 / R


        '求得p1
        Q1 = Ls1 / 2 - Ls1 ^ 3 / 240 / R ^ 2
        ' Q1 and Q2 are the tangent offsets q = Ls/2 − Ls³/240R².
        Q2 = Ls2 / 2 - Ls2 ^ 3 / 240 / R ^ 2


        ' Beta1 and Beta2 are the angles the two spirals turn, Ls/2R in radians.
        Beta1 = Ls1 / 2 / R
        Beta2 = Ls2 / 2 / R

        '求出T
        T = (R + P2 - (R + P1) * Math.Cos(Pja)) / Math.Sin(Pja) + Q1
        ' With P1 = P2, each tangent reduces to (R + P)·tan(Pja/2) + Q, because (1 − cos Pja)/sin
        ' Pja = tan(Pja/2). Pja = 0 divides by sin 0.
        T2 = (R + P1 - (R + P2) * Math.Cos(Pja)) / Math.Sin(Pja) + Q2


        ' The arc keeps Pja − Beta1 − Beta2 of the turn. If the spirals turn more than Pja, this term
        ' goes negative.
        L = Ls1 + (Pja - Beta1 - Beta2) * R + Ls2

        '求得E
        E = (R + P1 / 2 + P2 / 2) / Math.Cos(Pja / 2) - R

        '求得ZH
        Zh = JD - T

        '求得qZ
        Qz = Zh + Ls1 + (Pja - Beta1 - Beta2) * R / 2

        '求得YH
        Yh = Zh + L - Ls2

        ' The ".000" format drops the leading zero, so 0.5 shows as ".500".
        TextBox7.Text = Format(R, ".000")
        TextBox8.Text = Format(T, ".000")
        TextBox9.Text = Format(T2, ".000")
        TextBox10.Text = Format(L, ".000")
        TextBox11.Text = Format(Zh, ".000")
        TextBox12.Text = Format(Qz, ".000")
        TextBox13.Text = Format(Yh, ".000")


    End Sub
    ''' <summary>
    ''' Returns the fractional part of the absolute value. The angle conversions multiply it by 100
    ''' to get whole minutes.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        mFRAC = System.Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001

    End Function

    ''' <summary>
    ''' Solves the same symmetric curve from its tangent length T instead of E. A quadratic gives a
    ''' first R, and a correction loop then brings the computed tangent T1 to within 0.01 of T.
    ''' </summary>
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


        Dim Pja, T, Pja_D, Pja_F, Pja_M, R, Ls, P1, P2, Q1, Q2, L, C As Double
        Dim i As Integer
        Dim Ls1, Ls2, A1, B1, Beta1, Beta2, JD, QZ, E As Double

        Pja = TextBox19.Text
        T = TextBox20.Text
        Ls = TextBox21.Text
        JD = TextBox22.Text

        '将偏角转化为弧度
        Pja_D = System.Math.Floor(Pja)
        Pja_F = System.Math.Floor(mFRAC(Pja) * 100)
        Pja_M = (Pja - Pja_D - Pja_F / 100) * 10000
        Pja = Pja_D + (Pja_F + Pja_M / 60) / 60

        Pja = (Pja * Math.PI) / 180

        ' Taking Q ≈ Ls/2 in T = (R + Ls²/24R)·tan(Pja/2) + Q and multiplying by R gives tan·R² +
        ' (Ls/2 − T)·R + (Ls²/24)·tan = 0, and R is its larger root. The Ls³/240R² term dropped
        ' here is why the loop below is needed.
        A1 = System.Math.Tan(Pja / 2)
        B1 = Ls / 2 - T
        C = Ls * Ls / 24 * A1
        R = (-B1 + Math.Sqrt(B1 * B1 - 4 * A1 * C)) / 2 / A1

        Ls1 = Ls
        Ls2 = Ls
        P1 = Ls1 ^ 2 / 24 / R
        P2 = Ls2 ^ 2 / 24 / R

        '求P1
        Q1 = Ls1 / 2 - Ls1 ^ 3 / 240 / R ^ 2
        Q2 = Ls2 / 2 - Ls2 ^ 3 / 240 / R ^ 2

        Beta1 = Ls1 / 2 / R
        Beta2 = Ls2 / 2 / R

        Dim T1, T2, ZH, YH As Double

        '求切线长
        T1 = (R + P2 - (R + P1) * Math.Cos(Pja)) / Math.Sin(Pja) + Q1
        T2 = (R + P1 - (R + P2) * Math.Cos(Pja)) / Math.Sin(Pja) + Q2
        '求R
        i = 0
        ' At most 21 passes. Each pass adds (T − T1)/tan(Pja/2), because T grows by about
        ' tan(Pja/2) per unit of R. If it never converges, the last R is shown with no warning.
        While i <= 20
            ' The test is (T − T1)² < 0.0001, that is |T − T1| < 0.01. Setting i = 20 still lets
            ' this pass apply one more correction before the loop exits.
            If (T - T1) * (T - T1) < 0.0001 Then i = 20
            R = R + (T - T1) / Math.Tan(Pja / 2)

            ' P1, P2 and Q1 are not recomputed inside the loop; they keep the values from the
            ' quadratic's R, so each pass moves only the R term of T1.
            T1 = (R + P2 - (R + P1) * Math.Cos(Pja)) / Math.Sin(Pja) + Q1
            i = i + 1
        End While

        ' The main points use the corrected R and the computed T1, not the typed T, so ZH matches
        ' the tangent that the final R actually gives.
        L = Ls1 + (Pja - Beta1 - Beta2) * R + Ls2

        E = (R + P1 / 2 + P2 / 2) / Math.Cos(Pja / 2) - R
        ZH = JD - T1
        QZ = ZH + Ls1 + (Pja - Beta1 - Beta2) * R / 2
        YH = ZH + L - Ls2

        ' This tab shows E in its third output box, where JS shows T2.
        TextBox25.Text = Format(R, ".000")
        TextBox26.Text = Format(T1, ".000")
        TextBox27.Text = Format(E, ".000")
        TextBox28.Text = Format(L, ".000")
        TextBox29.Text = Format(ZH, ".000")
        TextBox30.Text = Format(QZ, ".000")
        TextBox31.Text = Format(YH, ".000")
    End Sub

    ''' <summary>
    ''' Given R and two spirals Ls1 and Ls2 that may differ, computes both tangents, E, the length
    ''' and the five main points, then the local X and Y of chainage Li.
    ''' </summary>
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

        Dim Pja, Pja_D, Pja_F, Pja_M, JD, R, L, E, k As Double
        Dim Li, Ls1, Ls2, P1, P2, Beta1, Beta2, Q1, Q2, Lp, X, Y As Double

        Li = TextBox37.Text
        JD = TextBox38.Text
        Pja = TextBox39.Text
        R = TextBox40.Text
        Ls1 = TextBox41.Text
        Ls2 = TextBox42.Text

        ' Adding this keeps Ls1 and Ls2 above zero. The spiral series below divide by them, so a
        ' curve with no transition would otherwise divide by zero.
        Ls1 = Ls1 + 0.0000000001
        Ls2 = Ls2 + 0.0000000001

        ' Only the magnitude of the angle enters the formulas below, so a negative entry gives the
        ' same results as its positive value.
        k = Pja / Math.Abs(Pja)
        Pja = Math.Abs(Pja)

        Pja_D = System.Math.Floor(Pja)
        Pja_F = System.Math.Floor(mFRAC(Pja) * 100)
        Pja_M = (Pja - Pja_D - Pja_F / 100) * 10000
        Pja = Pja_D + (Pja_F + Pja_M / 60) / 60

        Pja = (Pja * Math.PI) / 180
        '求p1
        P1 = Ls1 ^ 2 / 24 / R
        P2 = Ls2 ^ 2 / 24 / R

        Q1 = (Ls1 / 2 - Ls1 ^ 3 / 240 / R ^ 2)
        Q2 = (Ls2 / 2 - Ls2 ^ 3 / 240 / R ^ 2)

        Beta1 = Ls1 / 2 / R
        Beta2 = Ls2 / 2 / R

        '求切线长
        Dim T1, T2, ZH, HY, qZ, YH, HZ As Double
        ' With Ls1 ≠ Ls2 the shifts differ, so T1 (from JD back to ZH) and T2 differ. Each tangent
        ' uses the other spiral's shift in its first term.
        T1 = (R + P2 - (R + P1) * Math.Cos(Pja)) / Math.Sin(Pja) + Q1
        T2 = (R + P1 - (R + P2) * Math.Cos(Pja)) / Math.Sin(Pja) + Q2

        L = Ls1 + (Pja - Beta1 - Beta2) * R + Ls2

        '求外距E
        E = (R + P1 / 2 + P2 / 2) / Math.Cos(Pja / 2) - R

        ' The main points follow in route order ZH, HY, QZ, YH, HZ, and QZ lies halfway along the
        ' circular arc between HY and YH.
        ZH = JD - T1
        HY = ZH + Ls1
        qZ = ZH + Ls1 + (Pja - Beta1 - Beta2) * R / 2
        YH = ZH + L - Ls2
        HZ = YH + Ls2

        ' Points up to QZ are measured from ZH along the first spiral. Later points are measured
        ' back from HZ (YH + Ls2) along the second spiral. A chainage before ZH or past HZ makes
        ' Lp negative.
        If Li <= qZ Then
            Lp = Li - ZH
            If Lp <= Ls1 Then
                ' Series for a point on the spiral. With R = 500, Ls1 = 100 and Lp = 100, X = 100
                ' − 0.1 = 99.900 and Y = 3.333 − 0.002 = 3.331.
                X = Lp - Lp ^ 5 / 40 / R ^ 2 / Ls1 / Ls1 + Lp ^ 9 / 3456 / R ^ 4 / Ls1 ^ 4
                Y = Lp ^ 3 / 6 / R / Ls1 - Lp ^ 7 / 336 / R / R / R / Ls1 ^ 3 + Lp ^ 11 / 42240 / R ^ 5 / Ls1 ^ 5
            Else
                ' On the circular arc, the angle from the tangent is the arc's own turn (Lp −
                ' Ls1)/R plus the spiral's Ls1/2R. At Lp = Ls1 this gives X = Q1 + R·sin(Ls1/2R),
                ' which matches the series value of 99.900 in the example above.
                X = Q1 + R * Math.Sin((Lp - Ls1) / R + Ls1 / 2 / R)
                Y = P1 + R * (1 - Math.Cos((Lp - Ls1) / R + Ls1 / 2 / R))
            End If

        Else
            Lp = YH + Ls2 - Li
            If Lp <= Ls2 Then
                X = Lp - Lp ^ 5 / 40 / R ^ 2 / Ls2 / Ls2 + Lp ^ 9 / 3456 / R ^ 4 / Ls2 ^ 4
                Y = Lp ^ 3 / 6 / R / Ls2 - Lp ^ 7 / 336 / R / R / R / Ls2 ^ 3 + Lp ^ 11 / 42240 / R ^ 5 / Ls2 ^ 5
            Else
                X = Q2 + R * Math.Sin((Lp - Ls2) / R + Ls2 / 2 / R)
                Y = P2 + R * (1 - Math.Cos((Lp - Ls2) / R + Ls2 / 2 / R))
            End If

        End If

        TextBox45.Text = Format(T1, ".000")
        TextBox46.Text = Format(T2, ".000")
        TextBox47.Text = Format(E, ".000")
        TextBox48.Text = Format(L, ".000")
        TextBox49.Text = Format(ZH, ".000")
        TextBox50.Text = Format(HY, ".000")
        TextBox51.Text = Format(qZ, ".000")
        TextBox52.Text = Format(YH, ".000")
        TextBox53.Text = Format(HZ, ".000")
        TextBox54.Text = Format(X, ".000")
        TextBox55.Text = Format(Y, ".000")
    End Sub

    ''' <summary>
    ''' Handles two curves of equal radius R joined at a shared tangent point GQ, each with one
    ''' spiral of length ls at its outer end. From the two deflection angles, the distance ab
    ''' between the intersection points and the chainage of the first intersection, it finds R and
    ''' the chainages along both curves.
    ''' </summary>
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

        Dim Pja, Pjb, ab, JD, ls, R As Double

        Dim L, GQ, La, Lb, Zh, Yh, JDb As Double

        Dim SignA, Du, Fen, Miao, SignB As Double

        Pja = TextBox61.Text
        Pjb = TextBox62.Text
        ab = TextBox63.Text
        ls = TextBox64.Text
        JD = TextBox65.Text

        ls = ls + 0.00000000001
        ' Each angle goes through the same degrees.minutesseconds conversion as in JS, and only
        ' its magnitude is used.
        SignA = Pja / Math.Abs(Pja)
        Pja = Math.Abs(Pja)
        Du = System.Math.Floor(Pja)
        Fen = System.Math.Floor(mFRAC(Pja) * 100)
        Miao = (Pja - Du - Fen / 100) * 10000

        Pja = Du + (Fen + Miao / 60) / 60

        Pja = (Pja * Math.PI) / 180


        SignB = Pjb / Math.Abs(Pjb)
        Pjb = Math.Abs(Pjb)
        Du = System.Math.Floor(Pjb)
        Fen = System.Math.Floor(mFRAC(Pjb) * 100)
        Miao = (Pjb - Du - Fen / 100) * 10000

        Pjb = Du + (Fen + Miao / 60) / 60

        Pjb = (Pjb * Math.PI) / 180

        Dim Pjab, A, B, C, T2, T1 As Double
        Pjab = Pja + Pjb
        ' (1 − cos)/sin is the tangent of the half angle, so A·R is the circular part of T1 + T2
        ' and C/R is the part added by the spiral shift ls²/24R.
        A = (1 - Math.Cos(Pja)) / Math.Sin(Pja) + (1 - Math.Cos(Pjb)) / Math.Sin(Pjb)
        B = -ab
        C = (ls ^ 2 / 24) * ((1 / Math.Sin(Pja)) + (1 / Math.Sin(Pjb)))
        ' R is the larger root of A·R² − ab·R + C = 0. That root makes T1 + T2 below add
        ' up exactly to the spacing ab. A negative discriminant gives NaN.
        R = (ab + Math.Sqrt(B ^ 2 - 4 * (A) * C)) / 2 / A

        ' The total length is both arcs at radius R plus ls, because each spiral of length ls
        ' replaces ls/2 of arc.
        L = Pjab * R + ls

        Dim Ta As Double
        ' Ta runs from ZH to the first intersection and Tb from the far end to the second. Each
        ' adds ls/2 and applies the shift only on its spiral side.
        Ta = ls / 2 + (R - (R + ls ^ 2 / 24 / R) * Math.Cos(Pja)) / Math.Sin(Pja)
        Dim Tb As Double
        Tb = ls / 2 + (R - (R + ls ^ 2 / 24 / R) * Math.Cos(Pjb)) / Math.Sin(Pjb)

        ' T1 and T2 are the short tangents from each intersection to GQ. There is no spiral at GQ,
        ' so they carry the shift but no ls/2 term.
        T1 = (R + ls ^ 2 / 24 / R - R * Math.Cos(Pja)) / Math.Sin(Pja)
        T2 = (R + ls ^ 2 / 24 / R - R * Math.Cos(Pjb)) / Math.Sin(Pjb)

        ' La runs from ZH to GQ: ls of spiral plus R·Pja − ls/2 of arc.
        La = R * Pja + ls / 2
        Lb = R * Pjb + ls / 2

        ' The chainages run ZH, then GQ, then Yh at the end of the second arc. JDb = GQ + T2 puts
        ' the second intersection on the same chainage scale.
        Zh = JD - Ta
        GQ = Zh + La
        Yh = Zh + La + Lb - ls
        JDb = GQ + T2

        TextBox68.Text = Format(R, ".000")

        TextBox69.Text = Format(Ta, ".000")
        TextBox70.Text = Format(Tb, ".000")

        TextBox71.Text = Format(T1, ".000")
        TextBox72.Text = Format(T2, ".000")

        TextBox73.Text = Format(L, ".000")
        TextBox74.Text = Format(Zh, ".000")
        TextBox75.Text = Format(GQ, ".000")
        TextBox76.Text = Format(Yh, ".000")
        TextBox77.Text = Format(JDb, ".000")

    End Sub
    ''' <summary>
    ''' Closes only this form.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each click creates and shows another Form22 without waiting for it, so several can be open
    ''' at once.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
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

    Private Sub Label77_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label77.ParentChanged

    End Sub

    ''' <summary>
    ''' Handles TextBox1.TextChanged but has an empty body, so editing an input never recomputes;
    ''' results change only through MenuItem1.
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged

    End Sub
End Class
