''' <summary>
''' Works out a transition-spiral curve with equal spirals at both ends from four typed inputs: the
''' deflection angle in degrees-minutes-seconds, the external distance E, the spiral length Ls and
''' the station of the intersection point JD. JS solves the radius from E, then derives the spiral
''' offsets, the tangent lengths, the total curve length and the three main stations. It writes
''' these to the output boxes. Menu handlers run the calculation, clear every box, close the form or
''' open a new Form7.
''' </summary>
Public Class Form12

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Checks the inputs in order and leaves with a message box at the first one that is not
    ''' numeric, so no output box is touched.
    ''' </summary>
    Private Sub JS()
        Dim Pja, Ls, JD, R, Ls1, Ls2, P1, P2, Beta1, Beta2, T1, T2, L, E As Double
        '数据有效性检查
        If Not IsNumeric(Me.TextBox1.Text) Then
            MsgBox("偏角Pja不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If Not IsNumeric(Me.TextBox2.Text) Then
            MsgBox("外距E不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If Not IsNumeric(Me.TextBox3.Text) Then
            MsgBox("缓和Ls不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If
        If Not IsNumeric(Me.TextBox4.Text) Then
            MsgBox("交点JD不是数值类型,请重新输入!", , "错误")
            Exit Sub
        End If

        Pja = Me.TextBox1.Text
        E = Me.TextBox2.Text
        Ls = Me.TextBox3.Text
        JD = Me.TextBox4.Text


        Dim Du, Fen, Miao As Double
        '计算过程
        ' Pja is typed as D.MMSS, e.g. 30.1530 gives Du=30, Fen=15, Miao=30, so 30 + (15 + 30/60)/60
        ' = 30.2583 degrees before conversion to radians.
        Du = Int(Pja)
        Fen = Int(mFRAC(Pja) * 100)
        ' Any remainder beyond whole seconds stays in Miao, so 30.15305 gives 30.5 seconds.
        Miao = (Pja - Du - Fen / 100) * 10000
        Pja = Du + (Fen + Miao / 60) / 60
        Pja = (Pja * Math.PI) / (180)

        Dim Q1, Q2 As Double
        ' E = (R + Ls²/24R)/cos(Pja/2) − R is multiplied by R to give the quadratic (sec−1)R² −
        ' E·R + sec·Ls²/24 = 0, and the larger root is kept.
        R = (E + Math.Sqrt(E * E - 4 * (1 / Math.Cos(Pja / 2) - 1) * Ls * Ls / 24 / Math.Cos(Pja / 2))) / 2 / (1 / Math.Cos(Pja / 2) - 1)

        ' Both spiral lengths take the same input, so the unequal-spiral formulas below yield a
        ' symmetric curve.
        Ls1 = Ls
        Ls2 = Ls

        ' For example, Ls = 60 and R = 300 give P = 3600/7200 = 0.5 and Q = 30 − 216000/21600000 =
        ' 29.99.
        P1 = Ls1 ^ 2 / 24 / R
        P2 = Ls2 ^ 2 / 24 / R

        Q1 = Ls1 / 2 - Ls1 ^ 3 / 240 / R ^ 2
        Q2 = Ls2 / 2 - Ls2 ^ 3 / 240 / R ^ 2

        ' Spiral angle in radians; the arc left between spirals is Pja - Beta1 - Beta2.
        Beta1 = Ls1 / 2 / R
        Beta2 = Ls2 / 2 / R

        ' Unequal-spiral form; with Ls1 = Ls2 it reduces to (R + P)·tan(Pja/2) + Q.
        T1 = ((R + P2) - (R + P1) * Math.Cos(Pja)) / Math.Sin(Pja) + Q1
        T2 = ((R + P1) - (R + P2) * Math.Cos(Pja)) / Math.Sin(Pja) + Q2

        L = Ls1 + (Pja - Beta1 - Beta2) * R + Ls2
        E = (R + P1 / 2 + P2 / 2) / Math.Cos(Pja / 2) - R

        Dim ZH, QZ, YH As Double
        ' For example, JD = 1000, T1 = 100, L = 190 and Ls = 60 give ZH = 900, QZ = 995 and YH =
        ' 1030.
        ZH = JD - T1
        QZ = ZH + Ls1 + (Pja - Beta1 - Beta2) * R / 2
        YH = ZH + L - Ls2

        ' The ".000" format shows three decimals, and a value below 1 prints without a leading
        ' zero, such as ".500".
        Me.TextBox5.Text = Format(R, ".000")
        Me.TextBox6.Text = Format(T1, ".000")
        Me.TextBox7.Text = Format(T2, ".000")
        Me.TextBox8.Text = Format(L, ".000")
        Me.TextBox9.Text = Format(ZH, ".000")
        Me.TextBox10.Text = Format(QZ, ".000")
        Me.TextBox11.Text = Format(YH, ".000")

    End Sub
    ''' <summary>
    ''' The sign is dropped, so a negative angle gives the fraction of its absolute value.
    ''' </summary>
    Function mFRAC(ByVal str1 As Double) As Double '返回小数部分的函数。
        ' The 0.0000000001 keeps a whole-minute angle such as 30.15 (stored just below) at 15 minutes.
        Return Math.Abs(str1) - Math.Abs(Int(str1)) + 0.0000000001
    End Function
    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Call JS()

    End Sub

    ''' <summary>
    ''' Empties both the input and output boxes and then puts the cursor back on the angle box for
    ''' fresh entry.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.TextBox1.Text = ""
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.TextBox4.Text = ""
        Me.TextBox5.Text = ""
        Me.TextBox6.Text = ""
        Me.TextBox7.Text = ""
        Me.TextBox8.Text = ""
        Me.TextBox9.Text = ""
        Me.TextBox10.Text = ""
        Me.TextBox11.Text = ""

        Me.TextBox1.Focus()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()

    End Sub

    Private Sub Form12_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Each click creates and shows a new non-modal Form7.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Dim f As New Form7
        f.Show()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label2_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.ParentChanged

    End Sub

    Private Sub Label7_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.ParentChanged

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub Label3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.ParentChanged

    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
