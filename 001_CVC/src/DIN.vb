' Serves DIN atlas patches. At start-up the whole [DIN Atlas] table is loaded once and split into
' 24 shared views, and one RGB factor is computed for reference white C under the CIE '31
' observer. Each DINPatch read looks up one row by Farbton and Saettigung and scales its stored
' luminance by the requested darkness. It then converts the result to CIE values, monitor RGB and
' a Color.
Imports System.Windows.Forms

Public Class DIN

    Private Shared RWDIN As ReferenceWhite.struct_ReferenceWhite
    Private Shared DataSetDINPatch As DataSet
    Private Shared DataViewDINFarbton() As DataView
    Private Shared RGBFactorDIN As Single

    Public Shared Sub InitializeDIN()
        ' GetDSAtlas must run first, since GetFarbtonPages reads DataSetDINPatch.Tables(0).
        GetDSAtlas()
        GetFarbtonPages()

        RWDIN = ReferenceWhite.ReferenceWhite("CIE '31", "C")
        RGBFactorDIN = ColorSpace.RGBFactor("CIE '31", RWDIN.CIEColorSystems.XYZ.X, RWDIN.CIEColorSystems.XYZ.Y, RWDIN.CIEColorSystems.XYZ.Z)

    End Sub

    Private Shared Sub GetDSAtlas()
        '{B S C}, {Hue Value Chroma}, {X Y Z}, {x y Y}
        Dim sSQLQuery As String
        sSQLQuery = "SELECT [DIN Atlas].* FROM [DIN Atlas]"
        DataSetDINPatch = CVCDatabase.DoSelectQuery(sSQLQuery)
    End Sub

    Private Shared Sub GetFarbtonPages()
        Dim dataTDIN As New DataTable
        ' Only slots 1 to 24 are filled and slot 0 stays Nothing, so pages are indexed from 1.
        ReDim DataViewDINFarbton(24)
        dataTDIN = DataSetDINPatch.Tables(0)
        Dim i As Integer
        For i = 1 To 24
            DataViewDINFarbton(i) = New DataView(dataTDIN)
            DataViewDINFarbton(i).RowFilter = "Saettigung=" & i
        Next

    End Sub

    ''' <summary>
    ''' iFarbton must be 1–24. The RowFilter set below replaces the shared view's page filter and
    ''' stays in place after return. When no row matches, a default structure with PatchOK False is
    ''' returned.
    ''' </summary>
    Public Shared ReadOnly Property DINPatch(ByVal iFarbton As Integer, ByVal iSaettigung As Integer, ByVal TenMinusDunkelstufe As Single) As struct_DINPatch
        Get

            Dim tDataView As DataView
            tDataView = DataViewDINFarbton(iFarbton)
            tDataView.RowFilter = "Farbton=" & iFarbton & " AND Saettigung=" & iSaettigung

            Dim tDINPatch As New struct_DINPatch
            Dim rowsName As Integer
            rowsName = tDataView.Count

            If rowsName = 0 Or rowsName = 0 Then
                tDINPatch.PatchOK = False
                DINPatch = New struct_DINPatch
                Exit Property
            End If

            tDINPatch.PatchOK = True

            ' D is ten minus the argument; for example, 3 gives D = 7.
            tDINPatch.DTS.D = 10 - TenMinusDunkelstufe
            tDINPatch.DTS.T = iFarbton
            tDINPatch.DTS.S = iSaettigung

            Dim x As Single
            Dim y As Single
            Dim Y10 As Single
            Dim n As Single

            ' Columns 3, 4 and 5 are read as x, y and the stored Y10, so the table's column order
            ' must match.
            x = tDataView(0)(3)
            y = tDataView(0)(4)
            Y10 = tDataView(0)(5)

            ' With TenMinusDunkelstufe 0 the factor is 10^0 − 1 = 0, so n = 0. With 10,
            ' 10^(10/6.1723) ≈ 41.7, minus 1 is about 40.7, so n ≈ Y10.
            n = ((10 ^ (TenMinusDunkelstufe / 6.1723)) - 1) * Y10 / 40.7

            ' von Tristimulus in ColorSystem
            tDINPatch.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromxyY(x, y, n)

            tDINPatch.RGBDIN = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", tDINPatch.CIEColorSystems.XYZ.X, tDINPatch.CIEColorSystems.XYZ.Y, tDINPatch.CIEColorSystems.XYZ.Z, RGBFactorDIN)

            tDINPatch.ColorDIN = Drawing.Color.FromArgb(tDINPatch.RGBDIN.R, tDINPatch.RGBDIN.G, tDINPatch.RGBDIN.B)


            tDINPatch.FakedDIN = tDINPatch.RGBDIN.Faked
            tDINPatch.ErrorDIN = tDINPatch.RGBDIN.ErrorL0

            tDataView = Nothing
            DINPatch = tDINPatch
        End Get
    End Property

    Structure struct_DINPatch
        Dim DTS As struct_DTS
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim RGBDIN As ColorSpace.struct_RGB
        Dim ColorDIN As Drawing.Color
        Dim PatchOK As Boolean
        Dim FakedDIN As Boolean
        Dim ErrorDIN As Boolean
    End Structure

    Structure struct_DTS
        Dim D As Single
        Dim T As Single
        Dim S As Single
    End Structure

End Class
