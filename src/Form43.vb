Imports System.Math

Public Class Form43
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化

    End Sub

#End Region

    Private mIndex As Integer

    Private Sub Form43_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mIndex = 0


    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Each tab has its own calculation, chosen by the selected tab.
        Select Case TabControl1.SelectedIndex
            Case 0
                JS()
            Case 1
                JS1()
        End Select
    End Sub


    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Select Case TabControl1.SelectedIndex
            Case 0
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox5.Text = ""
                TextBox6.Text = ""
                TextBox7.Text = ""
                TextBox8.Text = ""
                TextBox1.Focus()
            Case 1
                TextBox9.Text = ""
                TextBox10.Text = ""
                TextBox11.Text = ""
                TextBox12.Text = ""
                TextBox13.Text = ""
                TextBox14.Text = ""
                TextBox15.Text = ""
                TextBox16.Text = ""
                TextBox17.Text = ""
                TextBox18.Text = ""
                TextBox9.Focus()
        End Select
    End Sub

    Private Sub JS()
        Dim x1, y1, x2, y2, xp, yp, a1, a2, A, B, P, Q As Double

        ' Every input is checked with IsNumeric before CDbl, so the conversions below do not meet
        ' non-numeric text.
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("X1 不是数值类型,请重新输入!", , "错误")
            Exit Sub
        Else
            If Not IsNumeric(TextBox2.Text) Then
                MsgBox("Y1 不是数值类型,请重新输入!", , "错误")
                Exit Sub
            Else
                If Not IsNumeric(TextBox3.Text) Then
                    MsgBox("X2 不是数值类型,请重新输入!", , "错误")
                    Exit Sub
                Else
                    If Not IsNumeric(TextBox4.Text) Then
                        MsgBox("Y2 不是数值类型,请重新输入!", , "错误")
                        Exit Sub
                    Else
                        If Not IsNumeric(TextBox5.Text) Then
                            MsgBox("角度1 不是数值类型,请重新输入!", , "错误")
                            Exit Sub
                        Else
                            If Not IsNumeric(TextBox6.Text) Then
                                MsgBox("角度2 不是数值类型,请重新输入!", , "错误")
                                Exit Sub
                            Else
                                x1 = CDbl(TextBox1.Text)
                                y1 = CDbl(TextBox2.Text)
                                x2 = CDbl(TextBox3.Text)
                                y2 = CDbl(TextBox4.Text)
                                a1 = CDbl(TextBox5.Text)
                                a2 = CDbl(TextBox6.Text)
                                jdzh(a1, P)
                                jdzh(a2, Q)
                                ' Forward intersection by cotangents, with x as north and y as
                                ' east. P is the angle measured at point 1 and Q the angle at
                                ' point 2, so swapping the points or the angles moves the result.
                                ' When the two angles sum to 180 degrees the denominator is zero
                                ' and the result is not finite.
                                xp = (x1 / Tan(Q) + x2 / Tan(P) + y2 - y1) / ((1 / Tan(P)) + (1 / Tan(Q)))
                                yp = (y1 / Tan(Q) + y2 / Tan(P) + x1 - x2) / ((1 / Tan(P)) + (1 / Tan(Q)))
                                TextBox7.Text = Format(xp, ".0000")
                                TextBox8.Text = Format(yp, ".0000")
                            End If
                        End If
                    End If
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Angles are entered as d.mmss. For 30.1530, d = 30, m = 15 and s = 30, giving 30.2583
    ''' degrees, then radians.
    ''' </summary>
    Private Sub jdzh(ByRef DMS As Double, ByRef rad As Double)
        Dim d, m As Int16
        Dim s As Double
        d = Fix(DMS)
        ' The 0.00000001 keeps a whole-minute angle such as 61.04 (stored just below) at 4 minutes.
        m = Fix(100 * (DMS - Fix(DMS)) + 0.00000001)
        s = (DMS - d - m / 100) * 10000
        rad = (d + m / 60 + s / 3600) / 180 * 3.1415926
    End Sub

    Private Sub JS1()
        Dim x1, y1, x2, y2, S, S1, S2, xp, yp, Alpha, A, B, C, F As Double

        If Not IsNumeric(TextBox9.Text) Then
            MsgBox("X1 不是数值类型,请重新输入!", , "错误")
            Exit Sub
        Else
            If Not IsNumeric(TextBox10.Text) Then
                MsgBox("Y1 不是数值类型,请重新输入!", , "错误")
                Exit Sub
            Else
                If Not IsNumeric(TextBox11.Text) Then
                    MsgBox("X2 不是数值类型,请重新输入!", , "错误")
                    Exit Sub
                Else
                    If Not IsNumeric(TextBox12.Text) Then
                        MsgBox("Y2 不是数值类型,请重新输入!", , "错误")
                        Exit Sub
                    Else
                        If Not IsNumeric(TextBox13.Text) Then
                            MsgBox("S1 不是数值类型,请重新输入!", , "错误")
                            Exit Sub
                        Else
                            If Not IsNumeric(TextBox14.Text) Then
                                MsgBox("S2 不是数值类型,请重新输入!", , "错误")
                                Exit Sub
                            Else
                                x1 = CDbl(TextBox9.Text)
                                y1 = CDbl(TextBox10.Text)
                                x2 = CDbl(TextBox11.Text)
                                y2 = CDbl(TextBox12.Text)
                                S1 = CDbl(TextBox13.Text)
                                S2 = CDbl(TextBox14.Text)
                                S = Sqrt((x1 - x2) * (x1 - x2) + (y1 - y2) * (y1 - y2))
                                ' Bearing from point 1 to point 2 in decimal degrees, clockwise
                                ' from north. For dx = 1, dy = 1 the bearing is 180 - 90 - 45 =
                                ' 45. The result lies between 0 and 360. Equal y values divide by
                                ' zero and give NaN.
                                C = 180 - 90 * Abs(y2 - y1) / (y2 - y1) - (Atan((x2 - x1) / (y2 - y1)) * 180 / PI)
                                ' Converts C to the d.mmss form that jdzh reads. For C =
                                ' 30.258333, this gives 30 + 0.15 + 0.003 = 30.153.
                                B = Int(C) + Int(mFRAC(C) * 60) / 100 + Math.Round(mFRAC(mFRAC(C * 60)) * 60 / 10000, 5)
                                ' Law of cosines for the angle at point 1 between the baseline and
                                ' the line to P. If the three distances cannot form a triangle,
                                ' Acos returns NaN.
                                A = (S ^ 2 + S1 ^ 2 - S2 ^ 2) / (2 * S * S1)
                                Alpha = Acos(A) * 180 / PI
                                ' Subtracting the angle takes the solution on the left of the
                                ' direction from point 1 to point 2.
                                F = C - Alpha
                                A = (F / 180) * PI
                                xp = x1 + (S1) * Cos(A)
                                yp = y1 + (S1) * Sin(A)
                                TextBox15.Text = Format(xp, ".0000")
                                TextBox16.Text = Format(yp, ".0000")
                                TextBox17.Text = Format(S, ".000")
                                TextBox18.Text = Format(B, ".00000")
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Only called here with positive values, since C stays between 0 and 360.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double   '取小数函数
        Return Abs(str1) - Abs(Int(str1))
    End Function

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim frm As New Form53
        frm.Show()
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.ParentChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

End Class
