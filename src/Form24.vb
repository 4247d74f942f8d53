''' <summary>
''' Computes an egg-shaped road curve from two deflection angles, the length AB shared by the two
''' circles' tangents, the first radius Ra, the two end transition lengths and the station JD. It
''' writes the second radius, tangent lengths, arc lengths, connecting transition length, total
''' length and main-point stations into output boxes. The first menu item runs JS, which reads the
''' inputs, converts the angles with mFRAC, solves for the second radius through QG and formats the
''' results. The second menu item clears every box and re-enables the Ls2 box that JS can disable.
''' JS stops at the first non-numeric input or at a transition that does not fit, and it leaves
''' earlier outputs in place.
''' </summary>
Public Class Form24
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub JS()
        Dim Pja, Pjb, AB, Ra, Ls1, Ls2, JD, DP, Rb As Double
        Dim T1, Ta, Tb, L As Double
        Dim ZH, HY, YHA, GQ, YHB, YH, HZ As Double
        Dim SignA, SignB, Du, Fen, Miao, B1, C1, a As Single
        Dim Pa, Pb, Qa, Qb, TB2, W, RF, LF As Single
        Dim Lya, Lyb, Lc As Single
        ' The checks are nested, so only the first non-numeric box is reported, in the order 1, 2,
        ' 3, 4, 5, 6, 18, and nothing is computed.
        If IsNumeric(TextBox1.Text) = False Then
            MsgBox("Pja不是数值类型,请重新输入!", , "错误")
        Else
            If IsNumeric(TextBox2.Text) = False Then
                MsgBox("Pjb不是数值类型,请重新输入!", , "错误")
            Else
                If IsNumeric(TextBox3.Text) = False Then
                    MsgBox("AB不是数值类型,请重新输入!", , "错误")
                Else
                    If IsNumeric(TextBox4.Text) = False Then
                        MsgBox("Ra不是数值类型,请重新输入!", , "错误")
                    Else
                        If IsNumeric(TextBox5.Text) = False Then
                            MsgBox("Ls1不是数值类型,请重新输入!", , "错误")
                        Else
                            If IsNumeric(TextBox6.Text) = False Then
                                MsgBox("Ls2不是数值类型,请重新输入!", , "错误")
                            Else
                                If IsNumeric(TextBox18.Text) = False Then
                                    MsgBox("JD不是数值类型,请重新输入!", , "错误")
                                Else
                                    ' Assigning the text to a Double converts it with an implicit
                                    ' string-to-number conversion, which the IsNumeric checks
                                    ' above have already allowed.
                                    Pja = TextBox1.Text
                                    Pjb = TextBox2.Text
                                    AB = TextBox3.Text
                                    Ra = TextBox4.Text
                                    Ls1 = TextBox5.Text
                                    Ls2 = TextBox6.Text
                                    JD = TextBox18.Text
                                    ' The sign of the angle goes into SignA and the rest of the work
                                    ' uses its magnitude. A zero angle gives 0/0 here, which is
                                    ' NaN for Double.
                                    SignA = Pja / Math.Abs(Pja)
                                    Pja = Math.Abs(Pja)
                                    ' Angles are typed as degrees.minutesseconds. For example,
                                    ' 30.1530 gives Du = 30, Fen = 15 and Miao ≈ 30, then 30 + (15
                                    ' + 30/60)/60 ≈ 30.2583°, which is about 0.5281 rad.
                                    Du = Math.Floor(Pja)
                                    Fen = Math.Floor(mFRAC(Pja) * 100)
                                    Miao = (Pja - Du - Fen / 100) * 10000
                                    Pja = Du + ((Fen + Miao / 60) / 60)
                                    Pja = Pja * Math.PI / 180
                                    SignB = Pjb / Math.Abs(Pjb)
                                    Pjb = Math.Abs(Pjb)
                                    Du = Math.Floor(Pjb)
                                    Fen = Math.Floor(mFRAC(Pjb) * 100)
                                    Miao = (Pjb - Du - Fen / 100) * 10000
                                    Pjb = Du + ((Fen + Miao / 60) / 60)
                                    Pjb = Pjb * Math.PI / 180
                                    ' DP starts at zero, so the DP terms in TB2 and Tb drop out on
                                    ' every run. It only becomes nonzero in the fallback branch
                                    ' below, where it is reported.
                                    DP = 0
                                    ' This is the arc left on the first circle after half the
                                    ' transition. If it is negative, the run stops at the message and
                                    ' the Ls2 box stays disabled until Ls1 fits or the form is cleared.
                                    Lya = Ra * Pja - Ls1 / 2
                                    If Lya < 0 Then
                                        TextBox6.Enabled = False
                                        MsgBox("前缓和曲线过长,重新输入")
                                        Exit Sub
                                    Else
                                        TextBox6.Enabled = True
                                        ' Pa is the shift of the first circle caused by the
                                        ' transition, and Qa is the extra tangent length the
                                        ' transition adds.
                                        Pa = Ls1 ^ 2 / 24 / Ra
                                        Qa = Ls1 / 2 - Ls1 ^ 3 / 240 / Ra ^ 2
                                        T1 = (Ra + Pa) * Math.Tan(Pja / 2)
                                        Ta = T1 + Qa
                                        ' The part of AB not used by the first circle's tangent T1
                                        ' becomes the tangent the second circle must fill.
                                        TB2 = AB - T1 - DP / Math.Tan(Pjb)
                                        ' This is the leading coefficient of the quadratic passed
                                        ' to QG.
                                        a = 1
                                        ' This solves (Rb + Ls2²/(24Rb))·tan(Pjb/2) = TB2 for the
                                        ' second radius Rb. Rearranged, it becomes Rb² −
                                        ' (TB2/tan(Pjb/2))·Rb + Ls2²/24 = 0.
                                        B1 = -TB2 / Math.Tan(Pjb / 2)
                                        C1 = Ls2 ^ 2 / 24
                                        ' As a worked case, TB2 = 100, Pjb = 60° and Ls2 = 40 give
                                        ' B1 ≈ −173.2 and C1 ≈ 66.67, so Rb ≈ 172.8. Check: (172.8
                                        ' + 0.386)·tan 30° ≈ 100.
                                        QG(Rb, a, B1, C1)
                                        ' QG returns 0 when the quadratic has no real root, so Rb =
                                        ' 0 means no second radius fits.
                                        If Rb = 0 Then
                                            MsgBox("后缓和曲线太长,重新输入")
                                            TextBox6.Enabled = True
                                            TextBox5.Enabled = True
                                            Exit Sub
                                        End If
                                    End If
                                    ' A negative Rb skips this block, leaving Pb, Tb, LF and Lyb
                                    ' at 0.
                                    If Rb > 0 Then
                                        Pb = Ls2 ^ 2 / 24 / Rb
                                        Qb = Ls2 / 2 - Ls2 ^ 3 / 240 / Rb ^ 2
                                        ' Rb was solved so that this product equals the earlier
                                        ' TB2. Recomputing it here only reproduces that value, up
                                        ' to rounding.
                                        TB2 = (Rb + Pb) * Math.Tan(Pjb / 2)
                                        Tb = TB2 + Qb - DP / Math.Sin(Pjb)
                                        W = Pb - Pa - DP
                                        ' RF is Ra·Rb/|Ra − Rb|. Equal radii make the divisor zero.
                                        RF = Ra * Rb / Math.Abs(Ra - Rb)
                                        ' The connecting transition length comes from the shift
                                        ' difference, using L = √(24·R·shift). For example, RF =
                                        ' 600 and W = 0.5 give √7200 ≈ 84.85.
                                        LF = Math.Sqrt(24 * RF * Math.Abs(W))
                                        ' Each circle's arc gives up half of the connecting
                                        ' transition, so both are reduced by LF/2.
                                        Lya = Ra * Pja - Ls1 / 2 - LF / 2
                                        Lyb = Rb * Pjb - Ls2 / 2 - LF / 2
                                    End If
                                    If Lya > 0 And Lyb > 0 Then
                                        L = Ls1 + Lya + LF + Lyb + Ls2     '卵型曲线中插圆半径已知时卵型曲线总长
                                    Else
                                        ' When an arc is not positive, this takes the longest
                                        ' connecting transition the shorter arc allows, minus
                                        ' 0.01. DP then reports the shift that would fit it. In
                                        ' this case L is left at 0.
                                        Lc = LF + 2 * Lya - 0.01
                                        ' The shorter of the two arcs sets the limit. For example,
                                        ' LF = 84.85, Lya = −5 and Lyb = 10 keep Lc = 84.85 − 10 −
                                        ' 0.01 = 74.84.
                                        If Lyb < Lya Then Lc = LF + 2 * Lyb - 0.01
                                        ' With Lc = 74.84 and RF = 600, W = 74.84²/14400 ≈ 0.389.
                                        W = Lc ^ 2 / 24 / RF
                                        ' The fitted shift is taken away from |Pb − Pa| while
                                        ' keeping that difference's sign. If Pb − Pa = 0.5, then
                                        ' DP ≈ 0.5 − 0.389 = 0.111.
                                        DP = Pb - Pa - W * Math.Sign(Pb - Pa)
                                    End If
                                    ' Stations run forward from the tangent point ZH by adding
                                    ' each piece in order. For example, JD = 1000 and Ta = 150
                                    ' give ZH = 850, and Ls1 = 60 then gives HY = 910. GQ lies at
                                    ' the middle of the connecting transition.
                                    ZH = JD - Ta  '主直线上的各点距
                                    HY = ZH + Ls1
                                    YHA = HY + Lya
                                    GQ = HY + Lya + LF / 2
                                    YHB = HY + Lya + LF
                                    YH = HY + Lya + LF + Lyb
                                    HZ = YH + Ls2
                                    ' The ".000" pattern gives three decimals and no digit before
                                    ' the point for magnitudes under 1, so 0.5 shows as ".500".
                                    TextBox7.Text = Format(Rb, ".000")
                                    TextBox8.Text = Format(Ta, ".000")
                                    TextBox9.Text = Format(Tb, ".000")
                                    TextBox10.Text = Format(T1, ".000")
                                    TextBox11.Text = Format(Lya, ".000")
                                    TextBox12.Text = Format(Lyb, ".000")
                                    TextBox13.Text = Format(L, ".000")
                                    TextBox14.Text = Format(DP, ".000")
                                    TextBox15.Text = Format(ZH, ".000")
                                    TextBox21.Text = Format(HY, ".000")
                                    TextBox20.Text = Format(YHA, ".000")
                                    TextBox19.Text = Format(GQ, ".000")
                                    TextBox24.Text = Format(YHB, ".000")
                                    TextBox23.Text = Format(YH, ".000")
                                    TextBox22.Text = Format(HZ, ".000")
                                    TextBox25.Text = Format(LF, ".000")
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' JS only passes values it has already made non-negative. For those, the result is the
    ''' fractional part plus 1e-10.
    ''' </summary>
    Public Function mFRAC(ByVal str1 As Double) As Double
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        mFRAC = Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function

    ''' <summary>
    ''' This does the same degrees.minutes-seconds conversion using Fix. du and fen are Short, so
    ''' their range is limited.
    ''' </summary>
    Private Sub jdzh(ByRef DMS As Double, ByRef Rad As Double)  '  角度转换成弧度
        Dim du, fen As Short
        Dim miao As Double
        du = Fix(DMS)
        ' Fix truncates toward zero, so a negative DMS gives a negative du and fen, and the sign
        ' carries through to Rad.
        fen = Fix(100 * (DMS - Fix(DMS)))
        miao = (DMS - du - fen / 100) * 10000
        ' For example, 45.3000 gives du = 45 and fen = 30, so Rad = 45.5/180·π ≈ 0.7941.
        Rad = (du + fen / 60 + miao / 3600) / 180 * Math.PI
    End Sub

    ''' <summary>
    ''' X is the output. It is set to the root with +√D, which is the larger one when A1 &gt; 0, or
    ''' to 0 when there is no real root.
    ''' </summary>
    Private Sub QG(ByRef X As Double, ByRef A1 As Double, ByRef B1 As Double, ByRef C1 As Double)
        Dim D As Double
        ' D is the discriminant. When D is negative, the square root below would have no real
        ' value.
        D = B1 ^ 2 - 4 * A1 * C1
        If (D < 0) Then
            X = 0
        Else
            ' With B1 negative and C1 positive, both roots are positive, and the larger radius is
            ' the one taken.
            X = (-B1 + Math.Sqrt(D)) / 2 / A1
        End If

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' The first menu item is the only place shown that starts the calculation.
        JS()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Inputs and outputs are all blanked. The Ls2 box is then re-enabled, undoing the disable
        ' that JS applies when Ls1 is too long.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox18.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox21.Text = ""
        TextBox20.Text = ""
        TextBox19.Text = ""
        TextBox24.Text = ""
        TextBox23.Text = ""
        TextBox22.Text = ""
        TextBox25.Text = ""
        TextBox6.Enabled = True
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Closing the form discards all entered values, because none are stored outside the text
        ' boxes.
        Me.Close()
    End Sub

    Private Sub Form24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Puts the cursor in the first input, Pja, which is the first box that JS validates.
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' Each click creates and shows a new, non-modal instance of Form34.
        Dim frm As New Form34
        frm.Show()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

End Class
