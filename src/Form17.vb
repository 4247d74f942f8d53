' Computes vertical-curve quantities from the inputs on three tabs and writes results back as
' two-decimal text. A menu click runs the calculation for the selected tab. The first tab derives
' tangent length, external distance, curve length, start and end stations and elevations, and the
' elevation at a given station. The second derives radius from tangent length, and the third
' derives tangent from radius. Grades are entered in percent and divided by 100 before use.
Option Strict Off
Option Explicit On
Public Class Form17
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private mIndex As Integer

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mIndex = 0
    End Sub

    ''' <summary>
    ''' Runs the calculation for the tab being shown; any other tab index does nothing.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Select Case TabControl1.SelectedIndex
            Case 0
                JS()
            Case 1
                JS1()
            Case 2
                JS2()
        End Select
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        '清除        
        Select Case TabControl1.SelectedIndex
            ' Clears both the inputs and the results of the tab shown, then returns focus to its
            ' first input.
            Case 0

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
                TextBox1.Focus()
            Case 1
                TextBox18.Text = ""
                TextBox19.Text = ""
                TextBox20.Text = ""
                TextBox21.Text = ""
                TextBox22.Text = ""
                TextBox18.Focus()

            Case 2
                TextBox26.Text = ""
                TextBox27.Text = ""
                TextBox28.Text = ""
                TextBox29.Text = ""
                TextBox30.Text = ""
                TextBox26.Focus()
        End Select


    End Sub
    ''' <summary>
    ''' Inputs are checked in order, and the first non-numeric one stops the calculation with a
    ''' message, leaving the previous results in place.
    ''' </summary>
    Private Sub JS()
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("Li 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox2.Text) Then
            MsgBox("JD 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox3.Text) Then
            MsgBox("变坡点HD 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox4.Text) Then
            MsgBox("R 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox5.Text) Then
            MsgBox("i1 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox6.Text) Then
            MsgBox("i2 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        Else
            Dim Li, JD, HD, r, i1, i2, L, YZD, ZY, QZ, YZ, ZYD, HD1, E, T As Double
            Dim d_ii As Double
            Li = CDbl(TextBox1.Text)
            JD = CDbl(TextBox2.Text)
            HD = CDbl(TextBox3.Text)
            r = CDbl(TextBox4.Text)
            i1 = CDbl(TextBox5.Text)
            i2 = CDbl(TextBox6.Text)
            d_ii = (i1 - i2) / 100
            ' For a sag curve (i1 below i2), negating r keeps T and L positive and turns the
            ' subtracted parabola term into a rise. For example, i1 -2 and i2 3 give d_ii -0.05, r
            ' -2000 and T 50.
            If d_ii < 0 Then r = -r
            ' Example: R 2000, i1 3, i2 -2, JD 1000 and HD 100 give d_ii 0.05, T 50, E 0.625, L
            ' 100, ZY 950, QZ 1000, YZ 1050, ZYD 98.5 and YZD 99.
            T = 0.5 * r * d_ii
            E = Math.Abs(T * T / (2 * r))
            L = r * d_ii
            ZY = JD - T
            QZ = ZY + 0.5 * L
            YZ = ZY + L
            ZYD = HD - (JD - ZY) * i1 / 100
            YZD = HD + (YZ - JD) * i2 / 100
            ' Elevation at Li, taken from the curve start along grade i1 minus the offset x²/2r.
            ' With the numbers above and Li 1000, this is 98.5 + 1.5 - 0.625 = 99.375, which is HD
            ' minus E.
            HD1 = ZYD + (Li - ZY) * i1 / 100 - (Li - ZY) * (Li - ZY) / (2 * r)
            ' Past the midpoint QZ, elevation is measured back from the curve end along i2, so the
            ' offset uses the distance to YZ.
            If Li > QZ Then
                HD1 = YZD + (Li - YZ) * i2 / 100 - (YZ - Li) * (YZ - Li) / (2 * r)
            End If
            TextBox7.Text = Format(HD1, ".00")
            TextBox8.Text = Format(ZY, ".00")
            TextBox9.Text = Format(YZ, ".00")
            TextBox10.Text = Format(T, ".00")
            TextBox11.Text = Format(E, ".00")
            TextBox12.Text = Format(L, ".00")
            TextBox13.Text = Format(ZYD, ".00")
            TextBox14.Text = Format(YZD, ".00")
        End If
    End Sub

    ''' <summary>
    ''' Returns the size of the fractional part, so -3.7 gives 3.7 - 3 = 0.7.
    ''' </summary>
    Public Function mFRAC(ByVal str1 As Double) As Double
        mFRAC = Math.Abs(str1) - Math.Abs(Fix(str1))
    End Function

    Private Sub JS1()
        If Not IsNumeric(TextBox18.Text) Then
            MsgBox("切线T 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox19.Text) Then
            MsgBox("前坡i1 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox20.Text) Then
            MsgBox("后坡i2 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        Else
            Dim T, i1, i2, ii, R, E As Double
            T = CDbl(TextBox18.Text)
            i1 = CDbl(TextBox19.Text)
            i2 = CDbl(TextBox20.Text)
            ' The absolute grade difference keeps R and E positive for both crest and sag curves;
            ' equal grades make ii zero, so no finite R results.
            ii = Math.Abs(i1 - i2) / 100
            ' Solves T = R·ii/2 for R. T 50 with grades 3 and -2 gives ii 0.05, R 2000 and E
            ' 0.625.
            R = 2 * T / ii
            E = T * T / (2 * R)
            TextBox21.Text = Format(R, ".00")
            TextBox22.Text = Format(E, ".00")
        End If
    End Sub

    Private Sub JS2()
        If Not IsNumeric(TextBox26.Text) Then
            MsgBox("竖曲线半径R 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox27.Text) Then
            MsgBox("前坡i1 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        ElseIf Not IsNumeric(TextBox28.Text) Then
            MsgBox("后坡i2 不是数值类型,请重新输入!", MsgBoxStyle.OKOnly, "错误")
        Else
            Dim r, i1, i2, ii, T, E As Double
            r = CDbl(TextBox26.Text)
            i1 = CDbl(TextBox27.Text)
            i2 = CDbl(TextBox28.Text)
            ii = Math.Abs(i1 - i2) / 100
            ' Same relation solved for T, so R 2000 and ii 0.05 give T 50 and E 0.625.
            T = r * ii / 2
            E = T * T / (2 * r)
            TextBox29.Text = Format(T, ".00")
            TextBox30.Text = Format(E, ".00")
        End If
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        '退出
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Each click creates and shows a new Form10 without blocking this form.
        Dim MyForm10 As New Form10
        MyForm10.Show()
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub Label8_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.ParentChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
