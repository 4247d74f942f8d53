''' <summary>
''' One test per calculation, on the inputs and results worked out from the geometry (angles as D.MMSS).
''' </summary>
Public Class CalculationTests

    ' 外距-半径: the radius whose external distance with Ls 80 is E again.
    <Fact>
    Public Sub Form15RadiusFromExternalDistance()
        Shows(Compute(New Form15, 0, "1=30.1530 2=18.5046 3=80 4=2000"),
              "7=499.996 8=175.318 9=175.318 10=344.052 11=1824.682 12=1996.708 13=2088.734")
    End Sub

    <Fact>
    Public Sub Form15RadiusFromTangentLength()
        Shows(Compute(New Form15, 1, "19=30.1530 20=175.319 21=80 22=2000"),
              "25=500.000 26=175.319 27=18.505 28=344.049 29=1824.681 30=1996.706 31=2088.730")
    End Sub

    ' 基本曲线 at Li 1950, on the arc before QZ; 切X/切Y from the exact clothoid.
    <Fact>
    Public Sub Form15BasicCurve()
        Shows(Compute(New Form15, 2, "37=1950 38=2000 39=30.1530 40=400 41=60 42=80"),
              "45=138.821 46=147.735 47=14.901 48=281.243 49=1861.179 50=1921.179 51=1991.800 52=2062.422 53=2142.422 54=88.604 55=4.692")
    End Sub

    ' 切基曲线: T1 + T2 is the spacing ab.
    <Fact>
    Public Sub Form15CurveTangentToBaseLine()
        Shows(Compute(New Form15, 3, "61=20.3015 62=25.1540 63=163.930 64=60 65=1234.567"),
              "68=399.999 69=101.344 70=118.840 71=73.417 72=90.513 73=379.501 74=1133.223 75=1306.369 76=1452.724 77=1396.882")
    End Sub

    ' 基本曲线 at Li 2030, on the arc after QZ.
    <Fact>
    Public Sub Form11BasicCurve()
        Shows(Compute(New Form11, -1, "1=2030 2=2000 3=30.1530 4=400 5=60 6=80"),
              "7=138.821 8=147.735 9=14.901 10=281.243 11=1861.179 12=1921.179 13=1991.800 14=2062.422 15=2142.422 16=112.014 17=7.205")
    End Sub

    <Fact>
    Public Sub Form12RadiusFromExternalDistance()
        Shows(Compute(New Form12, -1, "1=30.1530 2=18.5046 3=80 4=2000"),
              "5=499.996 6=175.318 7=175.318 8=344.052 9=1824.682 10=1996.708 11=2088.734")
    End Sub

    <Fact>
    Public Sub Form13RadiusFromTangentLength()
        Shows(Compute(New Form13, -1, "1=30.1530 2=175.319 3=80 4=2000"),
              "5=500.000 6=175.319 7=18.505 8=344.049 9=1824.681 10=1996.706 11=2088.730")
    End Sub

    <Fact>
    Public Sub Form14CurveTangentToBaseLine()
        Shows(Compute(New Form14, -1, "1=20.3015 2=25.1540 3=163.930 4=60 5=1234.567"),
              "6=399.999 7=101.344 8=118.840 9=73.417 10=90.513 11=379.501 12=1133.223 13=1306.369 14=1452.724 15=1396.882")
    End Sub

    ' Grades 2% and -1% with R 2000: T 30, E 0.225, L 60; Li 990 lies 20 m into the curve.
    <Fact>
    Public Sub Form17ElevationOnVerticalCurve()
        Shows(Compute(New Form17, 0, "1=990 2=1000 3=50 4=2000 5=2 6=-1"),
              "7=49.70 8=970 9=1030 10=30 11=0.225 12=60 13=49.40 14=49.70", 0.006)
    End Sub

    <Fact>
    Public Sub Form17RadiusFromTangent()
        Shows(Compute(New Form17, 1, "18=30 19=2 20=-1"), "21=2000 22=0.225", 0.006)
    End Sub

    <Fact>
    Public Sub Form17TangentFromRadius()
        Shows(Compute(New Form17, 2, "26=2000 27=2 28=-1"), "29=30 30=0.225", 0.006)
    End Sub

    ' S形曲线: the second curve starts where the first ends (HZ1 = ZH2).
    <Fact>
    Public Sub Form19ReverseCurve()
        Shows(Compute(New Form19, -1, "1=30.1530 2=-25.4012 3=350 4=500 5=80 6=70 18=2000"),
              "7=612.741 8=175.328 9=174.681 10=18.505 11=16.044 21=1824.672 20=1996.699 19=2168.726 24=2168.726 23=2340.988 22=2513.250")
    End Sub

    ' 凸型: the two spirals meet with no circular arc between them.
    <Fact>
    Public Sub Form23ConvexCurveFromExternalDistance()
        Shows(Compute(New Form23, 0, "1=30.1530 2=23.9713"), "3=500.000 4=268.474 5=264.054 6=23.971 7=528.107 8=0")
    End Sub

    <Fact>
    Public Sub Form23ConvexCurveFromTangentLength()
        Shows(Compute(New Form23, 1, "9=30.1530 10=268.474"), "11=500.000 12=268.474 13=264.054 14=23.971 15=528.107 16=0")
    End Sub

    ' 卵型: checked against the geometry of the two circles and the spiral joining them.
    <Fact>
    Public Sub Form24EggShapedCurve()
        Dim f = Compute(New Form24, -1, "1=30.1530 2=25.4012 3=253.6 4=600 5=80 6=70 18=2000")
        Dim Ra = 600.0, Rb = Value(f, "7"), pja = 30.258333 * Math.PI / 180, pjb = 25.67 * Math.PI / 180
        Assert.Equal(400.038, Rb, 3)
        ' T1 and the second circle's tangent without its spiral make up AB.
        Assert.Equal(253.6, Value(f, "10") + (Rb + 70 ^ 2 / 24 / Rb) * Math.Tan(pjb / 2), 2)
        ' The joining spiral takes up the difference of the two shifts.
        Dim shift = Math.Abs(70 ^ 2 / 24 / Rb - 80 ^ 2 / 24 / Ra)
        Assert.Equal(Math.Sqrt(24 * shift * Ra * Rb / (Ra - Rb)), Value(f, "25"), 2)
        ' Both spirals and arcs turn the whole deflection.
        Dim turn = (80 / 2 + Value(f, "11") + Value(f, "25") / 2) / Ra + (Value(f, "25") / 2 + Value(f, "12") + 70 / 2) / Rb
        Assert.Equal(pja + pjb, turn, 4)
        Assert.Equal(Value(f, "13"), Value(f, "22") - Value(f, "15"), 2)
    End Sub

    ' P (1800, 1100) seen from A (1000, 1000) and B (1200, 1500).
    <Fact>
    Public Sub Form43IntersectionByAngles()
        Shows(Compute(New Form43, 0, "1=1000 2=1000 3=1200 4=1500 5=61.042487 6=78.064083"), "7=1800 8=1100")
    End Sub

    <Fact>
    Public Sub Form43IntersectionByDistances()
        Dim f = Compute(New Form43, 1, "9=1000 10=1000 11=1200 12=1500 13=806.2258 14=721.1103")
        Shows(f, "15=1800 16=1100 17=538.516")
        Shows(f, "18=68.11549", 0.00001)
    End Sub
End Class
