Imports CVC

Public Class ColorSpaceTests

    <Fact>
    Public Sub XYZToLabstarOfSRGBRedUnderD65()
        ' Y/Yn = 0.2126 -> fY = 0.59685, L* = 116 fY - 16 = 53.23; fX = (41.24/95.047)^(1/3) = 0.75705,
        ' fZ = (1.93/108.883)^(1/3) = 0.26073 -> a* = 500 (fX - fY) = 80.11, b* = 200 (fY - fZ) = 67.22.
        Dim Lab = ColorSpace.ConvertXYZToLabstar("CIE '31", 41.24, 21.26, 1.93, 95.047, 100, 108.883)
        Assert.InRange(Lab.Lstar, 53.18, 53.28)
        Assert.InRange(Lab.astar, 80.06, 80.16)
        Assert.InRange(Lab.bstar, 67.17, 67.27)
    End Sub

End Class
