Imports CVC

''' <summary>
''' Checks two database-backed results after the real start path: the CIE 1931 D65 reference white's
''' XYZ, and colour-difference settings surviving a fresh load.
''' </summary>
Public Class DatabaseTests

    <Fact>
    Public Sub D65WhiteOfCIE1931FromTheDatabase()
        StartPath.Main()
        Dim XYZ = ReferenceWhite.ReferenceWhite("CIE '31", "D65").CIEColorSystems.XYZ
        ' Sum over 360-780 nm of the CIE tables: X 95.0468, Y 100, Z 108.8829.
        Assert.InRange(XYZ.X, 95.04, 95.05)
        Assert.InRange(XYZ.Y, 99.995, 100.005)
        Assert.InRange(XYZ.Z, 108.875, 108.885)
    End Sub

    <Fact>
    Public Sub DESettingWrittenIsReadBackAfterANewLoad()
        Dim frm = StartPath.Main()
        ColorSpace.WriteDESetting("2", "1,5", "1", "1", "1", "1", "1", "0.5")
        frm.LoadCVC()
        Dim DES = ColorSpace.DESetting
        ' Resetting before the asserts restores the defaults even if a check below fails; the
        ' argument written as "1,5" is expected back as 1.5.
        ColorSpace.ResetDESetting()
        Assert.Equal(2.0F, DES.CMCl)
        Assert.Equal(1.5F, DES.CMCc)
        Assert.Equal(0.5F, DES.CIEDE00kH)
        Assert.Equal(1.0F, ColorSpace.DESetting.CMCl)
    End Sub

End Class
