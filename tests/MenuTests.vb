<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MenuTests

    <Fact>
    Public Sub MainMenuOpensEachCalculatorAndTheGeneralHelp()
        Dim main As New Form1
        main.Show()
        Dim expected = {GetType(Form15), GetType(Form11), GetType(Form12), GetType(Form13), GetType(Form14),
                        GetType(Form17), GetType(Form19), GetType(Form23), GetType(Form24), GetType(Form43)}
        For i = 0 To expected.Length - 1
            Dim f = Opened(main.MenuItem1.MenuItems(i))
            Assert.IsType(expected(i), f)
            f.Close()
        Next
        Dim help = Opened(main.MenuItem2)
        Assert.IsType(Of Form2)(help)
        help.Close()
        main.MenuItem3.PerformClick()
        Assert.DoesNotContain(main, Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub EachCalculatorsHelpOpensItsOwnHelpText()
        Dim calculators As Form() = {New Form15, New Form11, New Form12, New Form13, New Form14,
                                     New Form17, New Form19, New Form23, New Form24, New Form43}
        For Each calc In calculators
            calc.Show()
            ' 计算 / 清空 / 帮助 / 退出: the help form is the first entry under 帮助.
            Dim help = Opened(calc.Menu.MenuItems(2).MenuItems(0))
            Assert.Equal(calc.Text, help.Text)
            Assert.Contains("计算结果", help.Controls.OfType(Of TextBox)().Single().Text)
            help.Close()
            calc.Menu.MenuItems(3).PerformClick()
        Next
    End Sub
End Class
