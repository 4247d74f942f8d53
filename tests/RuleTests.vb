''' <summary>
''' The rules and branches that the calculations rest on.
''' </summary>
Public Class RuleTests

    ' 30.15 is stored just below 30.15, yet must read as 30°15′00″; 30.1459999999 (30°14′59.99999″)
    ' is the same angle to the digits shown, without a whole minute.
    <Fact>
    Public Sub WholeMinuteAnglesReadAsWholeMinutes()
        SameResults(New Form11, -1, "1=1950 2=2000 3=30.15 4=400 5=60 6=80", "3=30.1459999999")
        SameResults(New Form12, -1, "1=30.15 2=18.5 3=80 4=2000", "1=30.1459999999")
        SameResults(New Form13, -1, "1=30.15 2=175 3=80 4=2000", "1=30.1459999999")
        SameResults(New Form14, -1, "1=20.30 2=25.15 3=163.930 4=60 5=1234.567", "1=20.2959999999 2=25.1459999999")
        SameResults(New Form15, 0, "1=30.15 2=18.5 3=80 4=2000", "1=30.1459999999")
        SameResults(New Form15, 1, "19=30.15 20=175 21=80 22=2000", "19=30.1459999999")
        SameResults(New Form15, 2, "37=1950 38=2000 39=30.15 40=400 41=60 42=80", "39=30.1459999999")
        SameResults(New Form15, 3, "61=20.30 62=25.15 63=163.930 64=60 65=1234.567", "61=20.2959999999 62=25.1459999999")
        SameResults(New Form19, -1, "1=30.15 2=-25.45 3=350 4=500 5=80 6=70 18=2000", "1=30.1459999999 2=-25.4459999999")
        SameResults(New Form23, 0, "1=30.15 2=24", "1=30.1459999999")
        SameResults(New Form23, 1, "9=30.15 10=268", "9=30.1459999999")
        SameResults(New Form24, -1, "1=30.15 2=25.45 3=253.6 4=600 5=80 6=70 18=2000", "1=30.1459999999 2=25.4459999999")
        SameResults(New Form43, 0, "1=1000 2=1000 3=1200 4=1500 5=61.04 6=78.06", "5=61.0359999999 6=78.0559999999")
    End Sub

    <Fact>
    Public Sub LeftDeflectionGivesTheSameElementsAsRight()
        SameResults(New Form11, -1, "1=1950 2=2000 3=30.1530 4=400 5=60 6=80", "3=-30.1530")
        SameResults(New Form15, 2, "37=1950 38=2000 39=30.1530 40=400 41=60 42=80", "39=-30.1530")
        SameResults(New Form14, -1, "1=20.3015 2=25.1540 3=163.930 4=60 5=1234.567", "1=-20.3015 2=-25.1540")
        SameResults(New Form19, -1, "1=30.1530 2=-25.4012 3=350 4=500 5=80 6=70 18=2000", "1=-30.1530 2=25.4012")
        SameResults(New Form24, -1, "1=30.1530 2=25.4012 3=253.6 4=600 5=80 6=70 18=2000", "1=-30.1530 2=-25.4012")
    End Sub

    ' Li 1900 lies on the first spiral and Li 2100 on the second; Li 1950 on the arc before QZ.
    ' 切X/切Y from the exact clothoid.
    <Fact>
    Public Sub BasicCurveOffsetsOnEachPartOfTheCurve()
        Dim f As New Form11
        Shows(Compute(f, -1, "1=1900 2=2000 3=30.1530 4=400 5=60 6=80"), "16=38.817 17=0.406")
        Shows(Compute(f, -1, "1=1950"), "16=88.604 17=4.692")
        Shows(Compute(f, -1, "1=2100"), "16=42.419 17=0.398")
    End Sub

    ' The crest (2%, -1%, R 2000) is lower past its midpoint at 1000 by the parabola measured from
    ' its end; the sag (-1%, 2%, R 8000, start 2380 at 124.65) rises above both grades.
    <Fact>
    Public Sub ElevationOnCrestAndSagCurvesEitherSideOfTheMidpoint()
        Dim f As New Form17
        Shows(Compute(f, 0, "1=1010 2=1000 3=50 4=2000 5=2 6=-1"), "7=49.80", 0.005)
        Shows(Compute(f, 0, "1=2460 2=2500 3=123.45 4=8000 5=-1 6=2"), "7=124.25", 0.005)
        Shows(Compute(f, 0, "1=2540"), "7=124.65", 0.005)
    End Sub

    ' After Ls1 is refused, Ls2 can be typed again once Ls1 fits, and after 清空.
    <Fact>
    Public Sub EggShapedCurveRefusesSpiralsThatDoNotFit()
        Dim f As New Form24
        Assert.Contains("前缓和曲线过长", Message(Sub() Compute(f, -1, "1=10 2=25.4012 3=253.6 4=100 5=100 6=70 18=2000")))
        Compute(f, -1, "1=30.1530 4=600 5=80")
        Assert.True(Box(f, "6").Enabled)
        Message(Sub() Compute(f, -1, "5=1000"))
        f.Menu.MenuItems(1).PerformClick()
        Assert.True(Box(f, "6").Enabled)
        ' AB 165 leaves almost no tangent for the second circle, too little for Ls2 70.
        Assert.Contains("后缓和曲线太长", Message(Sub() Compute(New Form24, -1, "1=30.1530 2=25.4012 3=165 4=600 5=80 6=70 18=2000")))
    End Sub

    <Fact>
    Public Sub ClearEmptiesOnlyTheCurrentTab()
        Dim f As New Form43
        Compute(f, 0, "1=1000 2=1000 3=1200 4=1500 5=61.042487 6=78.064083")
        Dim first = Texts(f.TabPage1)
        Compute(f, 1, "9=1000 10=1000 11=1200 12=1500 13=806.2258 14=721.1103")
        f.Menu.MenuItems(1).PerformClick()
        Assert.Equal(first, Texts(f.TabPage1))
        Assert.Matches("^\|*$", Texts(f.TabPage2))
    End Sub

    ' Form12 leaves at the first bad field; Form19 reports it in an ElseIf chain.
    <Fact>
    Public Sub BadInputNamesTheFieldAndKeepsTheEarlierResults()
        Dim f As Form = Compute(New Form12, -1, "1=30.1530 2=18.5046 3=80 4=2000")
        Dim before = Texts(f)
        Assert.Equal("错误|缓和Ls不是数值类型,请重新输入!", Message(Sub() Compute(f, -1, "3=abc")))
        Fill(f, "3=80")
        Assert.Equal(before, Texts(f))

        f = Compute(New Form19, -1, "1=30.1530 2=-25.4012 3=350 4=500 5=80 6=70 18=2000")
        before = Texts(f)
        Assert.Equal("错误|Ra不是数值类型,请重新输入!", Message(Sub() Compute(f, -1, "4=")))
        Fill(f, "4=500")
        Assert.Equal(before, Texts(f))
    End Sub
End Class
