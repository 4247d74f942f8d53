''' <summary>
''' Works out the layout of two curves that follow each other on one line, each made of an entry
''' spiral, a circular arc and an exit spiral, and writes the results back into the form. The user
''' enters both deflection angles, the distance AB, the first radius, both spiral lengths and the JD
''' chainage. One menu item runs the calculation, another clears every box, and the others close the
''' form or open Form39. The second radius is not an input: it is solved so that the second curve's
''' tangent fills the part of AB that the first curve's tangent leaves over.
''' </summary>
Public Class Form19

    ''' <summary>
    ''' Checks the seven inputs in a fixed order and stops at the first one that is not numeric,
    ''' with a message naming it; nothing is calculated or overwritten in that case. Otherwise it
    ''' converts the angles, solves Rb, and fills fifteen result boxes.
    ''' </summary>
    Private Sub JS()
        If IsNumeric(TextBox1.Text) = False Then '检查有效数值
            MsgBox("Pja不是数值类型,请重新输入!", , "错误")

        ElseIf IsNumeric(TextBox2.Text) = False Then
            MsgBox("Pjb不是数值类型,请重新输入!", , "错误")

        ElseIf IsNumeric(TextBox3.Text) = False Then
            MsgBox("AB不是数值类型,请重新输入!", , "错误")

        ElseIf IsNumeric(TextBox4.Text) = False Then
            MsgBox("Ra不是数值类型,请重新输入!", , "错误")

        ElseIf IsNumeric(TextBox5.Text) = False Then
            MsgBox("Ls1不是数值类型,请重新输入!", , "错误")

        ElseIf IsNumeric(TextBox6.Text) = False Then
            MsgBox("Ls2不是数值类型,请重新输入!", , "错误")
        ElseIf IsNumeric(TextBox18.Text) = False Then
            MsgBox("JD不是数值类型,请重新输入!", , "错误")
        Else
            Dim pja As Double
            Dim pjb As Double
            Dim Ea As Double
            Dim Eb As Double
            Dim ra As Double

            Dim SignA As Double '判断正负
            Dim SignB As Double '输入方向符号

            Dim ab As Double
            Dim q As Double
            Dim tha As Double
            Dim Ta As Double
            Dim Tb As Double
            Dim JD As Double

            Dim Ya As Double
            Dim Yb As Double

            Dim Lyb As Double
            Dim Lya As Double
            Dim d1 As Double
            Dim f1 As Double
            Dim m1 As Double

            Dim A As Double

            Dim B As Double
            Dim C As Double
            Dim Ls1 As Double '输入1
            Dim Ls2 As Double '输入2
            Dim ZH1 As Double
            Dim QZ1 As Double
            Dim Rb As Double
            Dim HZ1 As Double
            Dim ZH2 As Double
            Dim QZ2 As Double
            Dim HZ2 As Double

            ' Each text is converted to Double on assignment; the IsNumeric checks above mean
            ' every one of them can be parsed.
            pja = TextBox1.Text
            pjb = TextBox2.Text
            ab = TextBox3.Text
            ra = TextBox4.Text
            Ls1 = TextBox5.Text
            Ls2 = TextBox6.Text
            JD = TextBox18.Text

            '方位角度分秒计算
            SignA = (pja) / Math.Abs(pja) '是否小于零
            pja = Math.Abs(pja) '取绝对值
            ' The angle is typed as DD.MMSS. For 30.1530: d1 = 30, f1 = 15 and m1 = 30, so pja =
            ' 30 + (15 + 30/60)/60 = 30.2583 degrees.
            d1 = Int(pja)
            f1 = Int(mFRAC(pja) * 100)
            m1 = (pja - d1 - f1 / 100) * 10000
            pja = d1 + (f1 + m1 / 60) / 60
            pja = pja * Math.PI / 180 '转化为弧度

            SignB = (pjb) / Math.Abs(pjb) '输入方向符号
            pjb = Math.Abs(pjb)
            d1 = Int(pjb)
            f1 = Int(mFRAC(pjb) * 100)
            m1 = (pjb - d1 - f1 / 100) * 10000
            pjb = d1 + (f1 + m1 / 60) / 60
            pjb = pjb * Math.PI / 180
            '第一缓和曲线参数方程计算
            tha = (ra + Ls1 ^ 2 / 24 / ra) * Math.Tan(pja / 2) + Ls1 / 2 - Ls1 ^ 3 / 240 / ra ^ 2
            q = ab - tha
            ' A zero Pjb makes A zero, and Rb below divides by it.
            A = Math.Tan(pjb / 2)
            ' Setting Tb = (Rb + Ls2²/24/Rb)·tan(pjb/2) + Ls2/2 equal to q and multiplying by Rb
            ' gives tan(pjb/2)·Rb² + (Ls2/2 − q)·Rb + tan(pjb/2)·Ls2²/24 = 0, so A, B and C are
            ' its coefficients.
            B = (Ls2 / 2 - q)
            C = Math.Tan(pjb / 2) * Ls2 ^ 2 / 24
            ' Positive root of A*Rb^2 + B*Rb + C = 0, which makes the second tangent length
            ' equal q. A negative discriminant gives NaN instead of a radius.
            Rb = (-B + Math.Sqrt(B * B - 4 * A * C)) / 2 / A   '回头缓和曲线起始点到圆心相切点的距离

            ' Ta leaves out the cubic term that tha has. It is shown as Ta and used for ZH1.
            Ta = (ra + Ls1 * Ls1 / 24 / ra) * Math.Tan(pja / 2) + Ls1 / 2
            ' Ea is the external distance: the shifted radius over cos(half the angle), minus the
            ' radius.
            Ea = ((ra + Ls1 * Ls1 / 24 / ra) / Math.Cos(pja / 2) - ra) '到切线点的长度
            ' Lya is the circular part alone, and Ya = Lya + 2·Ls1 is the whole curve length. With
            ' ra = 500, pja = 0.5 rad and Ls1 = 60: Lya = 190 and Ya = 310.
            Lya = pja * ra - Ls1
            Ya = (Lya + 2 * Ls1) '1分点切距

            '第二缓和曲线参数方程计算
            Tb = (Rb + Ls2 * Ls2 / 24 / Rb) * Math.Tan(pjb / 2) + Ls2 / 2
            Eb = (Rb + Ls2 * Ls2 / 24 / Rb) / Math.Cos(pjb / 2) - Rb
            Lyb = pjb * Rb - Ls2
            Yb = Lyb + 2 * Ls2


            '加桩计算
            ZH1 = JD - Ta
            QZ1 = ZH1 + Ls1 + Lya / 2
            HZ1 = ZH1 + Ya
            ' The second curve starts exactly where the first one ends, with no straight between
            ' them.
            ZH2 = HZ1
            QZ2 = ZH2 + Ls2 + Lyb / 2
            HZ2 = ZH2 + Yb
            '结果输出
            TextBox7.Text = Format(Rb, ".000")
            TextBox8.Text = Format(Ta, ".000")
            TextBox9.Text = Format(Tb, ".000")
            TextBox10.Text = Format(Ea, ".000")
            TextBox11.Text = Format(Eb, ".000")
            TextBox12.Text = Format(Lya, ".000")
            TextBox13.Text = Format(Ya, ".000")
            TextBox14.Text = Format(Lyb, ".000")
            TextBox15.Text = Format(Yb, ".000")
            TextBox21.Text = Format(ZH1, ".000")
            TextBox20.Text = Format(QZ1, ".000")
            TextBox19.Text = Format(HZ1, ".000")
            TextBox24.Text = Format(ZH2, ".000")
            TextBox23.Text = Format(QZ2, ".000")
            TextBox22.Text = Format(HZ2, ".000")

        End If

    End Sub

    ''' <summary>
    ''' Returns the fractional part of the absolute value, plus a small offset; JS only calls it
    ''' with non-negative angles.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double '求浮点副数函数
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        Return Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        JS()
    End Sub

    ''' <summary>
    ''' Empties the input and result boxes so that a new case starts blank.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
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
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()

    End Sub
    ''' <summary>
    ''' Each click creates and shows a new, separate Form39.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim f As New Form39
        f.Show()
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

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

    End Sub
End Class
