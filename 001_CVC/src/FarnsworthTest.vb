' Prepares the panels for a color test. Start-up fixes a background white from a constant
' chromaticity at luminance 100 and turns it into the public FTBackGround color. It also derives
' the RGB factor used for all panels and loads the [Dichromat Test Lum] table. Each PanelFT read
' takes one panel's chromaticity from that table and combines it with the caller's luminance. The
' result is converted to XYZ, monitor RGB and a Color.
Imports System.Windows.Forms

Public Class FarnsworthTest

    Private Shared DataSetFT As DataSet
    Private Shared tPanelFT As struct_PanelFT

    Private Shared WBG As ColorSpace.struct_CIEColorSystems
    Private Shared RGBWBG As ColorSpace.struct_RGB
    Private Shared RGBFactorFT As Single
    Public Shared FTBackGround As Color
    Private Shared MFT(3, 3) As Single

    Public Shared Sub InitializeFarnsworthTest()

        WBG = ColorSpace.GetCIEColorSystemsFromxyY(0.3104F, 0.3191F, 100.0F)
        ' The background uses the literal factor 25, while the panels use RGBFactorFT, computed
        ' next from the same white.
        RGBWBG = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", WBG.XYZ.X, WBG.XYZ.Y, WBG.XYZ.Z, 25)
        FTBackGround = Color.FromArgb(RGBWBG.R, RGBWBG.G, RGBWBG.B)
        RGBFactorFT = ColorSpace.RGBFactor("CIE '31", WBG.XYZ.X, WBG.XYZ.Y, WBG.XYZ.Z)

        GetDSPanelFT()

    End Sub

    Private Shared Sub GetDSPanelFT()
        '{B S C}, {Hue Value Chroma}, {X Y Z}, {x y Y}
        Dim sSQLQuery As String
        sSQLQuery = "SELECT [Dichromat Test Lum].* FROM [Dichromat Test Lum]"
        DataSetFT = CVCDatabase.DoSelectQuery(sSQLQuery)
    End Sub

    ''' <summary>
    ''' The row is found by ID; when none is found, a default structure is returned with an empty
    ''' Color and FakedFT False. Otherwise the result is built in the shared tPanelFT and returned
    ''' as a copy of that structure.
    ''' </summary>
    Public Shared ReadOnly Property PanelFT(ByVal nPanelFT As Integer, ByVal dLuminance As Single) As struct_PanelFT
        Get
            Dim dataT As New DataTable
            dataT = DataSetFT.Tables(0)
            Dim tDataView As New DataView(dataT)
            tDataView.RowFilter = "ID=" & nPanelFT

            Dim rowsName As Integer
            rowsName = tDataView.Count

            If rowsName = 0 Or rowsName = 0 Then
                PanelFT = New struct_PanelFT
                Exit Property
            End If

            ' Columns 1 and 2 hold x and y. Luminance comes only from dLuminance, never from the
            ' table.
            tPanelFT.CIEColorSystems.xyY.x = tDataView(0)(1)
            tPanelFT.CIEColorSystems.xyY.y = tDataView(0)(2)
            tPanelFT.CIEColorSystems.xyY.Ybig = dLuminance

            tPanelFT.CIEColorSystems.XYZ = ColorSpace.ConvertxyYToXYZ(tPanelFT.CIEColorSystems.xyY.x, tPanelFT.CIEColorSystems.xyY.y, tPanelFT.CIEColorSystems.xyY.Ybig)
            tPanelFT.CIEColorSystems.xyzcc = ColorSpace.ConvertxyYToxyzcc(tPanelFT.CIEColorSystems.xyY.x, tPanelFT.CIEColorSystems.xyY.y, tPanelFT.CIEColorSystems.xyY.Ybig)

            tPanelFT.RGBFT = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", tPanelFT.CIEColorSystems.XYZ.X, tPanelFT.CIEColorSystems.XYZ.Y, tPanelFT.CIEColorSystems.XYZ.Z, RGBFactorFT)

            tPanelFT.ColorFT = Drawing.Color.FromArgb(tPanelFT.RGBFT.R, tPanelFT.RGBFT.G, tPanelFT.RGBFT.B)
            tPanelFT.FakedFT = tPanelFT.RGBFT.Faked

            dataT = Nothing
            tDataView = Nothing

            PanelFT = tPanelFT
        End Get
    End Property

    Structure struct_PanelFT
        Dim nPanelFT As Integer
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim RGBFT As ColorSpace.struct_RGB
        Dim ColorFT As Drawing.Color
        Dim FakedFT As Boolean
    End Structure

End Class
