' Computes, from six text-box inputs, the elements and key stations of a circular curve with an
' entry and an exit transition spiral, plus the tangent-based x and y offsets of one given
' station. A menu item runs JS, which validates the inputs, converts the deflection from a
' degrees.minutes-seconds number to radians with help from mFRAC, derives shifts, tangents, total
' length and external distance, places the stations from the intersection station, and writes
' every result to the output boxes. Other menu items clear the boxes, close the form or open
' Form6.
Imports System.Math
Public Class Form11

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub JS()


        ' The checks stop at the first non-numeric box, so later boxes go unchecked and no output
        ' box is changed.
        If IsNumeric(TextBox1.Text) = False Then
            MsgBox("Li不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If IsNumeric(TextBox2.Text) = False Then
            MsgBox("交点JD不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If IsNumeric(TextBox3.Text) = False Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If IsNumeric(TextBox4.Text) = False Then
            MsgBox("半径R不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If IsNumeric(TextBox5.Text) = False Then
            MsgBox("ls1不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If IsNumeric(TextBox6.Text) = False Then
            MsgBox("ls2不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        Dim Li As Double
        Dim PJ As Double
        Dim D As Double
        Dim M As Double
        Dim PJS As Double
        Dim MM As Double
        Dim L As Double
        Dim q1 As Double
        Dim q2 As Double
        Dim A As Double
        Dim B As Double
        Dim E As Double
        Dim T2 As Double
        Dim p1 As Double
        Dim p2 As Double
        Dim T1 As Double
        Dim islf As Double
        Dim jd As Double
        Dim R As Double
        Dim ls1 As Double
        Dim ls2 As Double



        ' The IsNumeric checks above let these implicit string-to-Double conversions succeed.
        Li = TextBox1.Text
        jd = TextBox2.Text
        PJ = TextBox3.Text
        R = TextBox4.Text


        ls1 = TextBox5.Text
        ls2 = TextBox6.Text
        ' The tiny addition keeps a zero spiral length from dividing by zero in the spiral series
        ' below, where ls appears in denominators.
        ls1 = ls1 + 0.0000000001
        ls2 = ls2 + 0.0000000001


        islf = PJ / Abs(PJ)
        ' Only the magnitude is used from here on, so left and right turns give identical results.
        PJ = Abs(PJ)
        ' For example, 30.1530 means 30 degrees 15 minutes 30 seconds: D=30, M=15,
        ' MM=(30.1530-30-0.15)*10000=30, so PJ=30+(15+30/60)/60=30.2583 degrees, about 0.5281
        ' radians.
        D = Int(PJ)
        M = Int(mFRAC(PJ) * 100)
        MM = (PJ - D - M / 100) * 10000
        PJ = D + (M + MM / 60) / 60
        PJ = PJ * PI / 180
        ' These are the spiral shift and tangent extension. For example, ls=60 and R=300 give
        ' p=0.5 and q=29.99.
        p1 = ls1 ^ 2 / 24 / R
        p2 = ls2 ^ 2 / 24 / R
        q1 = ls1 / 2 - ls1 ^ 3 / 240 / R ^ 2
        q2 = ls2 / 2 - ls2 ^ 3 / 240 / R ^ 2
        ' Each tangent uses the opposite spiral's shift. A deflection of 0
        ' divides by zero.
        T1 = (R + p2 - (R + p1) * Cos(PJ)) / Sin(PJ) + q1
        T2 = (R + p1 - (R + p2) * Cos(PJ)) / Sin(PJ) + q2
        ' A and B are the spiral angles in radians. With ls1=ls2=60, R=300 and PJ=0.5281, A=B=0.1,
        ' the arc is (0.5281-0.2)*300=98.43 and L=218.43. If A+B exceeds the deflection, the arc
        ' term goes negative.
        A = ls1 / 2 / R
        B = ls2 / 2 / R
        L = ls1 + (PJ - A - B) * R + ls2
        ' The external distance uses the mean of the two shifts.
        E = (R + p1 / 2 + p2 / 2) / Cos(PJ / 2) - R
        Dim zh As Double
        Dim HY As Double
        Dim yh As Double
        Dim QZ As Double
        Dim HZ As Double
        ' ZH is the intersection station less T1. QZ lies halfway along the circular arc only, and
        ' HZ equals ZH plus L.
        zh = jd - T1
        HY = zh + ls1
        QZ = zh + ls1 + (PJ - A - B) * R / 2
        yh = zh + L - ls2
        HZ = yh + ls2
        Dim qxx As Double
        Dim qx As Double
        Dim qxy As Double
        ' Stations up to QZ are measured forward from ZH with the entry spiral's values, and later
        ' ones backward from HZ with the exit spiral's, so each half keeps its own shift and
        ' tangent extension. A station before ZH gives a negative qxx and takes the spiral branch.
        If Li <= QZ Then
            qxx = Li - zh

            If qxx <= ls1 Then
                ' These are three-term series for clothoid x and y at distance qxx from the spiral
                ' start. With qxx=ls1=60 and R=300, x=60-0.06=59.94 and y=2.0-0.0014=1.999.
                qx = qxx - qxx ^ 5 / 40 / R ^ 2 / ls1 / ls1 + qxx ^ 9 / 3456 / R ^ 4 / ls1 ^ 4
                qxy = qxx ^ 3 / 6 / R / ls1 - qxx ^ 7 / 336 / R / R / R / ls1 ^ 3 + qxx ^ 11 / 42240 / R ^ 5 / ls1 ^ 5

            Else
                ' In the circular part the angle is the arc angle plus the spiral angle ls1/2R,
                ' offset by q1 and p1.
                qx = q1 + R * Sin((qxx - ls1) / R + ls1 / 2 / R)

                qxy = p1 + R * (1 - Cos((qxx - ls1) / R + ls1 / 2 / R))

            End If
        Else
            qxx = yh + ls2 - Li
            If qxx <= ls2 Then
                qx = qxx - qxx ^ 5 / 40 / R ^ 2 / ls2 / ls2 + qxx ^ 9 / 3456 / R ^ 4 / ls2 ^ 4
                qxy = qxx ^ 3 / 6 / R / ls2 - qxx ^ 7 / 336 / R / R / R / ls2 ^ 3 + qxx ^ 11 / 42240 / R ^ 5 / ls2 ^ 5

            Else
                qx = q2 + R * Sin((qxx - ls2) / R + ls2 / 2 / R)

                qxy = p2 + R * (1 - Cos((qxx - ls2) / R + ls2 / 2 / R))

            End If
        End If
        ' The ".000" pattern gives three decimals and no leading zero, so 0.5 shows as ".500".
        TextBox7.Text = Format(T1, ".000") '交点到ZH点的距离
        TextBox8.Text = Format(T2, ".000")
        TextBox9.Text = Format(E, ".000")   '外编距 
        TextBox10.Text = Format(L, ".000")  '缓圆总长
        TextBox11.Text = Format(zh, ".000") 'ZH点里程
        TextBox12.Text = Format(HY, ".000")
        TextBox13.Text = Format(QZ, ".000") '曲中 
        TextBox14.Text = Format(yh, ".000") '圆缓 
        TextBox15.Text = Format(HZ, ".000")
        TextBox16.Text = Format(qx, ".000") '切X 
        TextBox17.Text = Format(qxy, ".000") '切Y 



    End Sub


    Function mFRAC(ByVal str1 As Double) As Double
        ' It is only called with a non-negative value. For example, 30.1530 gives 0.1530.
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        mFRAC = Abs(str1) - Abs(Int(str1)) + 0.0000000001      '得出小数部分。
    End Function


    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Call JS()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' All seventeen input and output boxes are emptied, and focus returns to the station
        ' input.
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
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Focus()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Each click opens a new modeless Form6 instance.
        Dim f As New Form6
        f.Show()
    End Sub

    ''' <summary>
    ''' These handlers have empty bodies, so the events they handle do nothing.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label7_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.ParentChanged

    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub Label4_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.ParentChanged

    End Sub

    Private Sub Label16_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.ParentChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub


End Class
