''' <summary>
''' Holds colour patches of the Ostwald Atlas database table. InitializeOstwald loads the table
''' once, builds one DataView per hue 0–24, and derives the CIE '31 illuminant C white and an RGB
''' factor; it must run before any patch is requested. Each OstwaldPatch read filters its hue's view
''' by name, scales the stored XYZ by 100, and converts the values to CIE systems and monitor RGB
''' with that shared factor.
''' </summary>
Public Class Ostwald
#Region "USE OSTWALD ATLAS"
    Private Shared DataSetOP As DataSet
    Private Shared DataViewOPHue() As DataView
    Private Shared RWOP As ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' Computed in InitializeOstwald from the XYZ of the reference white and passed to every
    ''' monitor RGB conversion.
    ''' </summary>
    Public Shared RGBFactorOP As Single
    ''' <summary>
    ''' PatchOK is True only when a row was found. FakedOP and ErrorOP copy the flags from the RGB
    ''' conversion.
    ''' </summary>
    Public Structure struct_OstwaldPatch
        Dim PatchName As String
        Dim Hue As Integer
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim RGBOP As ColorSpace.struct_RGB
        Dim ColorOP As Color
        Dim PatchOK, FakedOP, ErrorOP As Boolean
    End Structure
    Public Shared Sub InitializeOstwald()
        GetDSAtlas()
        GetHuePages()
        RWOP = ReferenceWhite.ReferenceWhite("CIE '31", "C")
        RGBFactorOP = ColorSpace.RGBFactor(
        "CIE '31", RWOP.CIEColorSystems.XYZ.X, RWOP.CIEColorSystems.XYZ.Y, RWOP.CIEColorSystems.XYZ.Z)
    End Sub
    Private Shared Sub GetDSAtlas()
        Dim sqlSelect As String
        sqlSelect = "SELECT [Ostwald Atlas].* FROM [Ostwald Atlas]"
        DataSetOP = CVCDatabase.DoSelectQuery(sqlSelect)
    End Sub
    Private Shared Sub GetHuePages()
        Dim i As Integer
        ' ReDim with upper bound 24 gives 25 views, for hues 0 through 24.
        ReDim DataViewOPHue(24)
        Dim DataTableOPHue As New DataTable
        DataTableOPHue = DataSetOP.Tables(0)
        For i = 0 To 24
            DataViewOPHue(i) = New DataView(DataTableOPHue)
            DataViewOPHue(i).RowFilter = "Hue=" & CStr(i)
        Next i
    End Sub

    ''' <summary>
    ''' iHue must be 0–24 to index the view array. Each call rewrites the shared view's RowFilter to
    ''' hue plus name, and that filter stays on the view until the next call.
    ''' </summary>
    Private Shared Function GetOstwaldPatch(ByVal iHue As Integer, ByVal sName As String) As struct_OstwaldPatch
        Dim DataViewOP As DataView
        DataViewOP = DataViewOPHue(iHue)
        ' Single quotes are doubled so that a name such as O'x becomes the filter literal 'O''x'.
        DataViewOP.RowFilter = "Hue=" & CStr(iHue) & " AND Name='" & Replace(sName, "'", "''") & "'"
        Dim tempOstPatch As New struct_OstwaldPatch
        Dim ni As Integer = DataViewOP.Count
        ' With no matching row, a default structure is returned, so PatchOK is False and every
        ' other field is empty.
        Select Case ni
            Case Is = 0, Is = 0
                tempOstPatch.PatchOK = False
                Return New struct_OstwaldPatch
            Case Else
                Dim tempX, tempY, tempZ As Single
                tempOstPatch.PatchOK = True
                ' Only the first matching row is used. Columns 1 to 5 are read by position as hue,
                ' name, X, Y and Z.
                tempOstPatch.Hue = DataViewOP(0).Item(1)
                tempOstPatch.PatchName = DataViewOP(0).Item(2)
                ' Stored values are multiplied by 100 before conversion, so for example 0.3
                ' becomes 30.
                tempX = DataViewOP(0).Item(3) * 100
                tempY = DataViewOP(0).Item(4) * 100
                tempZ = DataViewOP(0).Item(5) * 100
                tempOstPatch.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(tempX, tempY, tempZ)
                tempOstPatch.RGBOP = ColorSpace.ConvertXYZToRGBMonitor(
                "CIE '31", tempOstPatch.CIEColorSystems.XYZ.X,
                tempOstPatch.CIEColorSystems.XYZ.Y, tempOstPatch.CIEColorSystems.XYZ.Z, RGBFactorOP)
                ' Color.FromArgb accepts only components from 0 to 255, so the RGB conversion must
                ' keep R, G and B in that range.
                tempOstPatch.ColorOP = Color.FromArgb(tempOstPatch.RGBOP.R, tempOstPatch.RGBOP.G, tempOstPatch.RGBOP.B)
                tempOstPatch.FakedOP = tempOstPatch.RGBOP.Faked
                tempOstPatch.ErrorOP = tempOstPatch.RGBOP.ErrorL0
                DataViewOP = Nothing
                Return tempOstPatch
        End Select
    End Function

    ''' <summary>
    ''' Every read runs a new lookup, so reading this property also changes the RowFilter on the
    ''' hue's view.
    ''' </summary>
    Public Shared ReadOnly Property OstwaldPatch(ByVal iHue As Integer, ByVal sName As String) As struct_OstwaldPatch
        Get
            Dim OstPatch As struct_OstwaldPatch = GetOstwaldPatch(iHue, sName)
            Return OstPatch
        End Get
    End Property
#End Region
End Class
