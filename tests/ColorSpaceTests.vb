Imports CVC

''' <summary>
''' Checks ColorSpace conversions against hand-worked or reference values, each given with the
''' tolerance that rounding needs.
''' </summary>
Public Class ColorSpaceTests

    <Fact>
    Public Sub XYZToLabstarOfSRGBRedUnderD65()
        ' Y/Yn = 0.2126 -> fY = 0.59685, L* = 116 fY - 16 = 53.23; fX = (41.24/95.047)^(1/3) = 0.75705,
        ' fZ = (1.93/108.883)^(1/3) = 0.26073 -> a* = 500 (fX - fY) = 80.11, b* = 200 (fY - fZ) = 67.22.
        Dim Lab = ColorSpace.ConvertXYZToLabstar("CIE '31", 41.24, 21.26, 1.93, 95.047, 100, 108.883)
        ' The bounds allow ±0.05 around the worked L*, a* and b*.
        Assert.InRange(Lab.Lstar, 53.18, 53.28)
        Assert.InRange(Lab.astar, 80.06, 80.16)
        Assert.InRange(Lab.bstar, 67.17, 67.27)
    End Sub

    <Fact>
    Public Sub CIEDE2000TakesTheShortHueArc()
        ' Sharma, Wu and Dalal (2005), pairs 17 and 1: hues 0° and 186.3° (more than 180° apart)
        ' give 31.9030; hues 271.9° and 270° give 2.0425.
        Assert.InRange(DE00(50, 2.5, 0, 56, -27, -3), 31.9, 31.906)
        ' For the second pair, both hues lie near 270°. The expected value is small only because
        ' the hue difference is taken as under 2°.
        Assert.InRange(DE00(50, 2.6772, -79.7751, 50, 0, -82.7485), 2.04, 2.045)
    End Sub

    ''' <summary>
    ''' Hue and chroma are computed first because ConvertLabHabCabstarToDE takes them as arguments.
    ''' The eight trailing 1s set every CMC, CIE94 and CIEDE2000 parametric factor to 1, the setting
    ''' the reference values assume.
    ''' </summary>
    Private Function DE00(L1 As Single, a1 As Single, b1 As Single, L2 As Single, a2 As Single, b2 As Single) As Single
        Dim h1 = ColorSpace.ConvertLabstarToLHabCabstar(L1, a1, b1)
        Dim h2 = ColorSpace.ConvertLabstarToLHabCabstar(L2, a2, b2)
        Return ColorSpace.ConvertLabHabCabstarToDE(L1, a1, b1, h1.Hab, h1.Cabstar, L2, a2, b2, h2.Hab, h2.Cabstar, 1, 1, 1, 1, 1, 1, 1, 1).CIEDE00
    End Function

    <Fact>
    Public Sub CIELUVHueAngleOnTheAxes()
        ' The hue angle is asserted in degrees on each axis. Negative v gives 270, not -90, so
        ' angles must fall in the 0–360 range.
        Assert.Equal(90.0F, ColorSpace.ConvertLuvstarToLHuvCuvstar(75, 0, 40).Huv)
        Assert.Equal(270.0F, ColorSpace.ConvertLuvstarToLHuvCuvstar(75, 0, -40).Huv)
        Assert.Equal(180.0F, ColorSpace.ConvertLuvstarToLHuvCuvstar(75, -20, 0).Huv)
    End Sub

End Class
