Public Class Form19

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
            Dim pjab As Double
            Dim pjba As Double
            Dim ra As Double

            Dim sign As Double '判断正负
            Dim Rao2 As Double '输入方向符号

            Dim ab As Double
            Dim q As Double
            Dim tha As Double
            Dim k As Double

            Dim ponitp1 As Double
            Dim ponitp2 As Double

            Dim pjao As Double
            Dim u As Double
            Dim d1 As Double
            Dim f1 As Double
            Dim m1 As Double

            Dim tanuab As Double

            Dim Q1 As Double
            Dim q2 As Double
            Dim l1 As Double '输入1
            Dim l2 As Double '输入2
            Dim d3 As Double
            Dim f3 As Double
            Dim m2 As Double
            Dim m3 As Double
            Dim zh2 As Double
            Dim d4 As Double
            Dim f4 As Double

            pja = TextBox1.Text
            pjb = TextBox2.Text
            ab = TextBox3.Text
            ra = TextBox4.Text
            l1 = TextBox5.Text
            l2 = TextBox6.Text
            k = TextBox18.Text

            '方位角度分秒计算
            sign = (pja) / Math.Abs(pja) '是否小于零
            pja = Math.Abs(pja) '取绝对值
            ' Input is packed as D.MMSS: 12.3456 gives d1=12, f1=34, m1=56, so 12+(34+56/60)/60 =
            ' 12.5822 degrees. Minutes and seconds must each stay below 60.
            d1 = Int(pja)
            f1 = Int(mFRAC(pja) * 100)
            m1 = (pja - d1 - f1 / 100) * 10000
            pja = d1 + (f1 + m1 / 60) / 60
            pja = pja * Math.PI / 180 '转化为弧度

            Rao2 = (pjb) / Math.Abs(pjb) '输入方向符号
            pjb = Math.Abs(pjb)
            d1 = Int(pjb)
            f1 = Int(mFRAC(pjb) * 100)
            m1 = (pjb - d1 - f1 / 100) * 10000
            pjb = d1 + (f1 + m1 / 60) / 60
            pjb = pjb * Math.PI / 180
            '第一缓和曲线参数方程计算
            tha = (ra + l1 ^ 2 / 24 / ra) * Math.Tan(pja / 2) + l1 / 2 - l1 ^ 3 / 240 / ra ^ 2
            q = ab - tha
            ' A zero Pjb makes tanuab zero, and m2 below divides by it.
            tanuab = Math.Tan(pjb / 2)
            Q1 = (l2 / 2 - q)
            q2 = Math.Tan(pjb / 2) * l2 ^ 2 / 24
            ' Positive root of tanuab*Rb^2 + Q1*Rb + q2 = 0, which makes the second tangent length
            ' equal q. A negative discriminant gives NaN instead of a radius.
            m2 = (-Q1 + Math.Sqrt(Q1 * Q1 - 4 * tanuab * q2)) / 2 / tanuab   '回头缓和曲线起始点到圆心相切点的距离

            ' ab is overwritten with the tangent length without the cubic term. This value is the
            ' one shown as Ta and used for ZH1.
            ab = (ra + l1 * l1 / 24 / ra) * Math.Tan(pja / 2) + l1 / 2
            pjab = ((ra + l1 * l1 / 24 / ra) / Math.Cos(pja / 2) - ra) '到切线点的长度
            ' Circular arc between the two transitions. The total curve length adds both
            ' transitions to it.
            u = pja * ra - l1
            ponitp1 = (u + 2 * l1) '1分点切距

            '第二缓和曲线参数方程计算
            tha = (m2 + l2 * l2 / 24 / m2) * Math.Tan(pjb / 2) + l2 / 2
            pjba = (m2 + l2 * l2 / 24 / m2) / Math.Cos(pjb / 2) - m2
            pjao = pjb * m2 - l2
            ponitp2 = pjao + 2 * l2


            '加桩计算
            d3 = k - ab
            f3 = d3 + l1 + u / 2
            m3 = d3 + ponitp1
            ' The second curve starts at HZ1, so the two curves meet with no straight between
            ' them.
            zh2 = m3
            d4 = zh2 + l2 + pjao / 2
            f4 = zh2 + ponitp2
            '结果输出
            TextBox7.Text = Format(m2, ".000")
            TextBox8.Text = Format(ab, ".000")
            TextBox9.Text = Format(tha, ".000")
            TextBox10.Text = Format(pjab, ".000")
            TextBox11.Text = Format(pjba, ".000")
            TextBox12.Text = Format(u, ".000")
            TextBox13.Text = Format(ponitp1, ".000")
            TextBox14.Text = Format(pjao, ".000")
            TextBox15.Text = Format(ponitp2, ".000")
            TextBox21.Text = Format(d3, ".000")
            TextBox20.Text = Format(f3, ".000")
            TextBox19.Text = Format(m3, ".000")
            TextBox24.Text = Format(zh2, ".000")
            TextBox23.Text = Format(d4, ".000")
            TextBox22.Text = Format(f4, ".000")

        End If

    End Sub

    ''' <summary>
    ''' Int rounds toward minus infinity, so -12.3 gives -0.7. Callers pass only absolute values.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double '求浮点副数函数
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        Return Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        JS()
    End Sub

    ''' <summary>
    ''' Clears inputs and results. The two disabled multiline boxes are left as they are.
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

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()

    End Sub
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
