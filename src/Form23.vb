''' <summary>
''' A two-tab calculator that finds the elements of a curve from its deflection angle: the first tab
''' works from the external distance, the second from the tangent length. MenuItem1 runs the
''' calculation for the active tab, MenuItem2 clears that tab's inputs and results, MenuItem3 closes
''' the form and MenuItem6 opens a Form32. Both calculations read the angle the same way, solve for
''' the radius R, and recompute every output from R. Results are written back as text with three
''' decimals.
''' </summary>
Public Class Form23
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Windows Form Designer 支持的必需的调用。
        InitializeComponent()
    End Sub

    Private mIndex As Integer

    Private Sub Form23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mIndex = 0
    End Sub

    ''' <summary>
    ''' Only tabs 0 and 1 have a calculation, so any other selected index does nothing.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Select Case TabControl1.SelectedIndex
            Case 0
                Call JS()
            Case 1
                Call JS1()
        End Select
    End Sub

    ''' <summary>
    ''' Only the active tab is cleared, and focus returns to its angle box so a new angle can be
    ''' typed at once.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Select Case TabControl1.SelectedIndex
            Case 0
                Me.TextBox1.Text = ""
                Me.TextBox2.Text = ""
                Me.TextBox3.Text = ""
                Me.TextBox4.Text = ""
                Me.TextBox5.Text = ""
                Me.TextBox6.Text = ""
                Me.TextBox7.Text = ""
                Me.TextBox8.Text = ""
                Me.TextBox1.Focus()
            Case 1
                Me.TextBox9.Text = ""
                Me.TextBox10.Text = ""
                Me.TextBox11.Text = ""
                Me.TextBox12.Text = ""
                Me.TextBox13.Text = ""
                Me.TextBox14.Text = ""
                Me.TextBox15.Text = ""
                Me.TextBox16.Text = ""
                Me.TextBox9.Focus()
        End Select
    End Sub

    Private Sub JS()
        ' Checks run in order, so only the first bad field is reported, and the result boxes keep
        ' their old values.
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("偏角Pja 不是数值类型,请重新输入!", 0, "错误")
        ElseIf Not IsNumeric(TextBox2.Text) Then
            MsgBox("外距E 不是数值类型,请重新输入!", 0, "错误")
        Else
            Dim Du, E, Fen, LY, LS, L, Miao As Double
            Dim Pja, R, T As Double
            ' The Text string is converted to Double implicitly, which the IsNumeric checks above
            ' guard.
            Pja = TextBox1.Text     '凸
            E = TextBox2.Text
            ' Pja is typed as degrees.minutesseconds, e.g. 30.1530 gives Du 30, Fen 15, Miao 30,
            ' so Pja = 30 + (15 + 30/60)/60 = 30.2583 degrees. The 0.00000001 keeps a whole-minute
            ' angle such as 30.15 (stored just below) at 15 minutes.
            Du = Fix(Pja)
            Fen = Fix((Pja - Du) * 100 + 0.00000001)
            ' For 30.1530 with Fen 15: (30.1530 - 30 - 0.15) * 10000 = 30 seconds.
            Miao = (Pja - Du - Fen / 100) * 10000
            Pja = Du + (Fen + Miao / 60) / 60
            ' Converts to radians, so 30.2583 degrees becomes about 0.5281.
            Pja = (Pja / 180) * Math.PI

            ' Solves the E formula below for R with LS = R * Pja: E = R * ((1 + Pja²/24) /
            ' cos(Pja/2) - 1). A zero angle makes the divisor 0, so R becomes infinite or NaN
            ' instead of raising an error.
            R = E / (((1 + Pja ^ 2 / 24) / (Math.Cos(Pja / 2))) - 1)
            ' LS is the whole deflection times R, so L below is always zero and LY is twice LS.
            LS = R * Pja
            ' T is built from R and LS and is displayed without being fed back into any later
            ' step.
            T = (R + LS * LS / 24 / R) * Math.Tan(Pja / 2) + LS / 2 - LS ^ 3 / 240 / R ^ 2
            ' E is recomputed from R and overwrites the input, so the shown value should match
            ' the typed one up to rounding.
            E = (R + LS * LS / 24 / R) / Math.Cos(Pja / 2) - R
            L = Pja * R - LS
            LY = L + 2 * LS
            ' The ".000" format rounds each value to three decimals for display only.
            TextBox3.Text = Format(R, ".000") '半径
            TextBox4.Text = Format(T, ".000") '切线长
            TextBox5.Text = Format(LS, ".000") '缓和曲线长
            TextBox6.Text = Format(E, ".000") '外距
            TextBox7.Text = Format(LY, ".000") '总长
            TextBox8.Text = Format(L, ".000") '圆曲线长
        End If


    End Sub

    ''' <summary>
    ''' For a non-negative value this returns the fractional part, e.g. 30.1530 gives 0.1530.
    ''' </summary>
    Public Function mFRAC(ByVal str1 As Double) As Double
        mFRAC = Math.Abs(str1) - Math.Abs(Int(str1))
    End Function

    ''' <summary>
    ''' Does the same as JS, but solves R from the tangent length in TextBox10 instead of the
    ''' external distance.
    ''' </summary>
    Private Sub JS1()
        If Not IsNumeric(TextBox9.Text) Then
            MsgBox("偏角Pja 不是数值类型,请重新输入!", 0, "错误")
        ElseIf Not IsNumeric(TextBox10.Text) Then
            MsgBox("切线T 不是数值类型,请重新输入!", 0, "错误")
        Else
            Dim Du, E, Fen, LY, LS, L, Miao As Double
            Dim Pja, R, T As Double
            Pja = TextBox9.Text     '凸
            T = TextBox10.Text
            Du = Fix(Pja)
            Fen = Fix((Pja - Du) * 100 + 0.00000001)
            Miao = (Pja - Du - Fen / 100) * 10000
            Pja = Du + (Fen + Miao / 60) / 60
            Pja = (Pja / 180) * Math.PI
            ' Found by putting LS = Pja * R into the T formula below: T = R * ((1 + Pja²/24) *
            ' tan(Pja/2) + Pja/2 - Pja³/240).
            R = T / ((1 + Pja ^ 2 / 24) * Math.Tan(Pja / 2) + Pja / 2 - Pja ^ 3 / 240)
            LS = Pja * R
            ' T is recomputed from R and overwrites the input.
            T = (R + LS * LS / 24 / R) * Math.Tan(Pja / 2) + LS / 2 - LS ^ 3 / 240 / R ^ 2
            E = (R + LS * LS / 24 / R) / Math.Cos(Pja / 2) - R
            L = Pja * R - LS
            LY = L + 2 * LS
            TextBox11.Text = Format(R, ".000") '半径
            TextBox12.Text = Format(T, ".000") '切线长
            TextBox13.Text = Format(LS, ".000") '缓和曲线长
            TextBox14.Text = Format(E, ".000") '外距
            TextBox15.Text = Format(LY, ".000") '总长
            TextBox16.Text = Format(L, ".000") '圆曲线长
        End If

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Each click creates and shows a new, non-modal Form32, so several can be open at once.
        Dim fm32 As New Form32()
        fm32.Show()
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This handler and those below are empty, so their events change no state.
    ''' </summary>
    Private Sub Label6_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.ParentChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label11_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.ParentChanged

    End Sub

    Private Sub Label4_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.ParentChanged

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub
End Class
