Public Class Form24
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub JS()
        Dim Pja, Pjb, AB, Ra, Ls1, Ls2, JD, H1, X As Double
        Dim TA1, TB1, TB, zj As Double
        Dim ZH, HY, YHA, GQ, YHB, YH, HZ As Double
        Dim L1, L2, X01, A1, B1, C1, a As Single
        Dim LA, LB, YY, YB, TB2, W, R1, R2 As Single
        Dim Yh1, Yh2, Lc As Single
        ' The inputs are checked in order, and only the first non-numeric one is reported.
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
                                    Pja = TextBox1.Text
                                    Pjb = TextBox2.Text
                                    AB = TextBox3.Text
                                    Ra = TextBox4.Text
                                    Ls1 = TextBox5.Text
                                    Ls2 = TextBox6.Text
                                    JD = TextBox18.Text
                                    ' The sign of the angle goes into L1 and the rest of the work
                                    ' uses its magnitude. A zero angle gives 0/0 here, which is
                                    ' NaN for Double.
                                    L1 = Pja / Math.Abs(Pja)
                                    Pja = Math.Abs(Pja)
                                    ' Angles are typed as degrees.minutes-seconds. For example,
                                    ' 30.1520 splits into 30, 15 and 20, which gives 30 + (15 +
                                    ' 20/60)/60 ≈ 30.2556 degrees.
                                    X01 = Math.Floor(Pja)
                                    A1 = Math.Floor(mFRAC(Pja) * 100)
                                    B1 = (Pja - X01 - A1 / 100) * 10000
                                    Pja = X01 + ((A1 + B1 / 60) / 60)
                                    Pja = Pja * Math.PI / 180
                                    L2 = Pjb / Math.Abs(Pjb)
                                    Pjb = Math.Abs(Pjb)
                                    X01 = Math.Floor(Pjb)
                                    A1 = Math.Floor(mFRAC(Pjb) * 100)
                                    B1 = (Pjb - X01 - A1 / 100) * 10000
                                    Pjb = X01 + ((A1 + B1 / 60) / 60)
                                    Pjb = Pjb * Math.PI / 180
                                    H1 = 0
                                    ' This is the arc left on the first circle after half the
                                    ' transition. If it is negative, the run stops at the message and
                                    ' the Ls2 box stays disabled until Ls1 fits or the form is cleared.
                                    Yh1 = Ra * Pja - Ls1 / 2
                                    If Yh1 < 0 Then
                                        TextBox6.Enabled = False
                                        MsgBox("前缓和曲线过长,重新输入")
                                        Exit Sub
                                    Else
                                        TextBox6.Enabled = True
                                        ' LA is the shift of the first circle caused by the
                                        ' transition, and YY is the extra tangent length the
                                        ' transition adds.
                                        LA = Ls1 ^ 2 / 24 / Ra
                                        YY = Ls1 / 2 - Ls1 ^ 3 / 240 / Ra ^ 2
                                        TA1 = (Ra + LA) * Math.Tan(Pja / 2)
                                        TB1 = TA1 + YY
                                        TB2 = AB - TA1 - H1 / Math.Tan(Pjb)
                                        a = 1
                                        ' This solves (X + Ls2²/(24X))·tan(Pjb/2) = TB2 for the
                                        ' second radius X. Rearranged, it becomes X² −
                                        ' (TB2/tan(Pjb/2))·X + Ls2²/24 = 0.
                                        B1 = -TB2 / Math.Tan(Pjb / 2)
                                        C1 = Ls2 ^ 2 / 24
                                        QG(X, a, B1, C1)
                                        ' QG returns 0 when the quadratic has no real root, so X =
                                        ' 0 means no second radius fits.
                                        If X = 0 Then
                                            MsgBox("后缓和曲线太长,重新输入")
                                            TextBox6.Enabled = True
                                            TextBox5.Enabled = True
                                            Exit Sub
                                        End If
                                    End If
                                    If X > 0 Then
                                        LB = Ls2 ^ 2 / 24 / X
                                        YB = Ls2 / 2 - Ls2 ^ 3 / 240 / X ^ 2
                                        TB2 = (X + LB) * Math.Tan(Pjb / 2)
                                        TB = TB2 + YB - H1 / Math.Sin(Pjb)
                                        W = LB - LA - H1
                                        ' R1 is Ra·X/|Ra − X|. Equal radii make the divisor zero.
                                        R1 = Ra * X / Math.Abs(Ra - X)
                                        ' The connecting transition length comes from the shift
                                        ' difference, using L = √(24·R·shift). For example, R1 =
                                        ' 600 and W = 0.5 give √7200 ≈ 84.85.
                                        R2 = Math.Sqrt(24 * R1 * Math.Abs(W))
                                        ' Half of the connecting transition is taken from each
                                        ' circle's arc.
                                        Yh1 = Ra * Pja - Ls1 / 2 - R2 / 2
                                        Yh2 = X * Pjb - Ls2 / 2 - R2 / 2
                                    End If
                                    If Yh1 > 0 And Yh2 > 0 Then
                                        zj = Ls1 + Yh1 + R2 + Yh2 + Ls2     '卵型曲线中插圆半径已知时卵型曲线总长
                                    Else
                                        ' When an arc is not positive, this takes the longest
                                        ' connecting transition the shorter arc allows, minus
                                        ' 0.01. H1 then reports the shift that would fit it. In
                                        ' this case zj is left at 0.
                                        Lc = R2 + 2 * Yh1 - 0.01
                                        If Yh2 < Yh1 Then Lc = R2 + 2 * Yh2 - 0.01
                                        W = Lc ^ 2 / 24 / R1
                                        H1 = LB - LA - W * Math.Sign(LB - LA)
                                    End If
                                    ' Each later chainage builds on the previous one, so the order
                                    ' of these lines matters.
                                    ZH = JD - TB1  '主直线上的各点距
                                    HY = ZH + Ls1
                                    YHA = HY + Yh1
                                    ' GQ is the midpoint of the connecting transition.
                                    GQ = HY + Yh1 + R2 / 2
                                    YHB = HY + Yh1 + R2
                                    YH = HY + Yh1 + R2 + Yh2
                                    HZ = YH + Ls2
                                    TextBox7.Text = Format(X, ".000")
                                    TextBox8.Text = Format(TB1, ".000")
                                    TextBox9.Text = Format(TB, ".000")
                                    TextBox10.Text = Format(TA1, ".000")
                                    TextBox11.Text = Format(Yh1, ".000")
                                    TextBox12.Text = Format(Yh2, ".000")
                                    TextBox13.Text = Format(zj, ".000")
                                    TextBox14.Text = Format(H1, ".000")
                                    TextBox15.Text = Format(ZH, ".000")
                                    TextBox21.Text = Format(HY, ".000")
                                    TextBox20.Text = Format(YHA, ".000")
                                    TextBox19.Text = Format(GQ, ".000")
                                    TextBox24.Text = Format(YHB, ".000")
                                    TextBox23.Text = Format(YH, ".000")
                                    TextBox22.Text = Format(HZ, ".000")
                                    TextBox25.Text = Format(R2, ".000")
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This gives the fractional part only for non-negative input. Because Int rounds down, −2.3
    ''' gives 2.3 − 3 = −0.7.
    ''' </summary>
    Public Function mFRAC(ByVal str1 As Double) As Double
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        mFRAC = Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function

    ''' <summary>
    ''' This does the same degrees.minutes-seconds conversion using Fix. gfd and fenj are Short, so
    ''' their range is limited.
    ''' </summary>
    Private Sub jdzh(ByRef DMS As Double, ByRef Rad As Double)  '  角度转换成弧度
        Dim gfd, fenj As Short
        Dim miao As Double
        gfd = Fix(DMS)
        fenj = Fix(100 * (DMS - Fix(DMS)))
        miao = (DMS - gfd - fenj / 100) * 10000
        Rad = (gfd + fenj / 60 + miao / 3600) / 180 * Math.PI
    End Sub

    ''' <summary>
    ''' This returns the larger root of A1·x² + B1·x + C1. A negative discriminant gives 0, and A1 =
    ''' 0 makes the divisor zero.
    ''' </summary>
    Private Sub QG(ByRef X As Double, ByRef A1 As Double, ByRef B1 As Double, ByRef C1 As Double)
        Dim D As Double
        D = B1 ^ 2 - 4 * A1 * C1
        If (D < 0) Then
            X = 0
        Else
            X = (-B1 + Math.Sqrt(D)) / 2 / A1
        End If

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        JS()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' This clears both the inputs and every output box, then moves focus back to the first
        ' angle.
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
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Focus()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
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
