' Serves NCS atlas patches for two observers. Start-up loads the whole [NCS Atlas] table once,
' builds 41 shared views keyed by hue notation, and computes one RGB factor per observer from
' reference white D65. Each NCSPatch read picks one of those views and filters it to a single hue,
' blackness and chromaticness. It reads the tristimulus columns that belong to the observer and
' returns CIE values, monitor RGB and a Color. Patches for the two observers therefore differ both
' in the stored XYZ columns and in the RGB factor applied.
Imports System.Windows.Forms

Public Class NCS

    Private Shared RWNCS31 As ReferenceWhite.struct_ReferenceWhite
    Private Shared RWNCS64 As ReferenceWhite.struct_ReferenceWhite
    Private Shared DataSetNCS As DataSet
    Private Shared DataViewNCSBuntton() As DataView
    ''' <summary>
    ''' Both factors are computed once in InitializeNCS and reused for every patch. The '31 factor
    ''' pairs with columns 5–7 and the '64 factor with columns 8–10.
    ''' </summary>
    Private Shared RGBFactor31NCS As Single
    Private Shared RGBFactor64NCS As Single

    Public Shared Sub InitializeNCS()
        ' GetDSAtlas must run before GetBunttonPages, which reads DataSetNCS.Tables(0); that read
        ' throws if the load returned Nothing.
        GetDSAtlas()
        GetBunttonPages()

        RWNCS31 = ReferenceWhite.ReferenceWhite("CIE '31", "D65")
        RGBFactor31NCS = ColorSpace.RGBFactor("CIE '31", RWNCS31.CIEColorSystems.XYZ.X, RWNCS31.CIEColorSystems.XYZ.Y, RWNCS31.CIEColorSystems.XYZ.Z)

        RWNCS64 = ReferenceWhite.ReferenceWhite("CIE '64", "D65")
        RGBFactor64NCS = ColorSpace.RGBFactor("CIE '64", RWNCS64.CIEColorSystems.XYZ.X, RWNCS64.CIEColorSystems.XYZ.Y, RWNCS64.CIEColorSystems.XYZ.Z)

    End Sub

    Private Shared Sub GetDSAtlas()
        '{B S C}, {Hue Value Chroma}, {X Y Z}, {x y Y}
        Dim sSQLQuery As String
        sSQLQuery = "SELECT [NCS Atlas].* FROM [NCS Atlas]"
        DataSetNCS = CVCDatabase.DoSelectQuery(sSQLQuery)
    End Sub
    ''' <summary>
    ''' Builds 41 views over the same table. Index 0 is 'N'. The rest run in four blocks of ten, in
    ''' the order Y, R, B, G. Each block is the single letter followed by nine entries that add 10
    ''' to 90 and the next block's letter. An entry therefore sits at 10·block + step + 1: for
    ''' example, 'R20B' is block 1, step 2, giving index 13, and 'G90Y' gives 31 + 9 = 40.
    ''' </summary>
    Private Shared Sub GetBunttonPages()
        Dim dataTNCS As New DataTable
        ReDim DataViewNCSBuntton(40)
        dataTNCS = DataSetNCS.Tables(0)

        DataViewNCSBuntton(0) = New DataView(dataTNCS)
        DataViewNCSBuntton(0).RowFilter = "B='N'"
        DataViewNCSBuntton(1) = New DataView(dataTNCS)
        DataViewNCSBuntton(1).RowFilter = "B='Y'"
        DataViewNCSBuntton(2) = New DataView(dataTNCS)
        DataViewNCSBuntton(2).RowFilter = "B='Y10R'"
        DataViewNCSBuntton(3) = New DataView(dataTNCS)
        DataViewNCSBuntton(3).RowFilter = "B='Y20R'"
        DataViewNCSBuntton(4) = New DataView(dataTNCS)
        DataViewNCSBuntton(4).RowFilter = "B='Y30R'"
        DataViewNCSBuntton(5) = New DataView(dataTNCS)
        DataViewNCSBuntton(5).RowFilter = "B='Y40R'"
        DataViewNCSBuntton(6) = New DataView(dataTNCS)
        DataViewNCSBuntton(6).RowFilter = "B='Y50R'"
        DataViewNCSBuntton(7) = New DataView(dataTNCS)
        DataViewNCSBuntton(7).RowFilter = "B='Y60R'"
        DataViewNCSBuntton(8) = New DataView(dataTNCS)
        DataViewNCSBuntton(8).RowFilter = "B='Y70R'"
        DataViewNCSBuntton(9) = New DataView(dataTNCS)
        DataViewNCSBuntton(9).RowFilter = "B='Y80R'"
        DataViewNCSBuntton(10) = New DataView(dataTNCS)
        DataViewNCSBuntton(10).RowFilter = "B='Y90R'"
        DataViewNCSBuntton(11) = New DataView(dataTNCS)
        DataViewNCSBuntton(11).RowFilter = "B='R'"
        DataViewNCSBuntton(12) = New DataView(dataTNCS)
        DataViewNCSBuntton(12).RowFilter = "B='R10B'"
        DataViewNCSBuntton(13) = New DataView(dataTNCS)
        DataViewNCSBuntton(13).RowFilter = "B='R20B'"
        DataViewNCSBuntton(14) = New DataView(dataTNCS)
        DataViewNCSBuntton(14).RowFilter = "B='R30B'"
        DataViewNCSBuntton(15) = New DataView(dataTNCS)
        DataViewNCSBuntton(15).RowFilter = "B='R40B'"
        DataViewNCSBuntton(16) = New DataView(dataTNCS)
        DataViewNCSBuntton(16).RowFilter = "B='R50B'"
        DataViewNCSBuntton(17) = New DataView(dataTNCS)
        DataViewNCSBuntton(17).RowFilter = "B='R60B'"
        DataViewNCSBuntton(18) = New DataView(dataTNCS)
        DataViewNCSBuntton(18).RowFilter = "B='R70B'"
        DataViewNCSBuntton(19) = New DataView(dataTNCS)
        DataViewNCSBuntton(19).RowFilter = "B='R80B'"
        DataViewNCSBuntton(20) = New DataView(dataTNCS)
        DataViewNCSBuntton(20).RowFilter = "B='R90B'"
        DataViewNCSBuntton(21) = New DataView(dataTNCS)
        DataViewNCSBuntton(21).RowFilter = "B='B'"
        DataViewNCSBuntton(22) = New DataView(dataTNCS)
        DataViewNCSBuntton(22).RowFilter = "B='B10G'"
        DataViewNCSBuntton(23) = New DataView(dataTNCS)
        DataViewNCSBuntton(23).RowFilter = "B='B20G'"
        DataViewNCSBuntton(24) = New DataView(dataTNCS)
        DataViewNCSBuntton(24).RowFilter = "B='B30G'"
        DataViewNCSBuntton(25) = New DataView(dataTNCS)
        DataViewNCSBuntton(25).RowFilter = "B='B40G'"
        DataViewNCSBuntton(26) = New DataView(dataTNCS)
        DataViewNCSBuntton(26).RowFilter = "B='B50G'"
        DataViewNCSBuntton(27) = New DataView(dataTNCS)
        DataViewNCSBuntton(27).RowFilter = "B='B60G'"
        DataViewNCSBuntton(28) = New DataView(dataTNCS)
        DataViewNCSBuntton(28).RowFilter = "B='B70G'"
        DataViewNCSBuntton(29) = New DataView(dataTNCS)
        DataViewNCSBuntton(29).RowFilter = "B='B80G'"
        DataViewNCSBuntton(30) = New DataView(dataTNCS)
        DataViewNCSBuntton(30).RowFilter = "B='B90G'"
        DataViewNCSBuntton(31) = New DataView(dataTNCS)
        DataViewNCSBuntton(31).RowFilter = "B='G'"
        DataViewNCSBuntton(32) = New DataView(dataTNCS)
        DataViewNCSBuntton(32).RowFilter = "B='G10Y'"
        DataViewNCSBuntton(33) = New DataView(dataTNCS)
        DataViewNCSBuntton(33).RowFilter = "B='G20Y'"
        DataViewNCSBuntton(34) = New DataView(dataTNCS)
        DataViewNCSBuntton(34).RowFilter = "B='G30Y'"
        DataViewNCSBuntton(35) = New DataView(dataTNCS)
        DataViewNCSBuntton(35).RowFilter = "B='G40Y'"
        DataViewNCSBuntton(36) = New DataView(dataTNCS)
        DataViewNCSBuntton(36).RowFilter = "B='G50Y'"
        DataViewNCSBuntton(37) = New DataView(dataTNCS)
        DataViewNCSBuntton(37).RowFilter = "B='G60Y'"
        DataViewNCSBuntton(38) = New DataView(dataTNCS)
        DataViewNCSBuntton(38).RowFilter = "B='G70Y'"
        DataViewNCSBuntton(39) = New DataView(dataTNCS)
        DataViewNCSBuntton(39).RowFilter = "B='G80Y'"
        DataViewNCSBuntton(40) = New DataView(dataTNCS)
        DataViewNCSBuntton(40).RowFilter = "B='G90Y'"
    End Sub

    ''' <summary>
    ''' iHS must be within 0–40. Every view spans the whole table, and the filter set here names B
    ''' itself. So the row found depends only on sBuntton, Schwarzanteil and Buntanteil; iHS only
    ''' chooses which shared view has its filter replaced, and that filter stays after return.
    ''' </summary>
    Public Shared ReadOnly Property NCSPatch(ByVal sObserver As String, ByVal iHS As Integer, ByVal sBuntton As String, ByVal Schwarzanteil As Single, ByVal Buntanteil As Single) As struct_NCSPatch
        Get
            Dim X As Single
            Dim Y As Single
            Dim Z As Single
            Dim tNCSPatch As struct_NCSPatch
            Dim rowsName As Integer

            Dim tDataView As DataView
            tDataView = DataViewNCSBuntton(iHS)
            tDataView.RowFilter = "B='" & sBuntton & "' AND s=" & Schwarzanteil & " AND c=" & Buntanteil

            tNCSPatch = New struct_NCSPatch
            rowsName = tDataView.Count

            ' When no row matches, a default structure is returned: PatchOK False, B Nothing and
            ' an empty Color.
            If rowsName = 0 Or rowsName = 0 Then
                tNCSPatch.PatchOK = False
                NCSPatch = New struct_NCSPatch
                Exit Property
            End If
            tNCSPatch.PatchOK = True

            tNCSPatch.Bsc.B = sBuntton
            tNCSPatch.Bsc.s = Schwarzanteil
            tNCSPatch.Bsc.c = Buntanteil

            ' Only the exact string "CIE '31" selects columns 5–7; any other observer value,
            ' including a misspelling, reads columns 8–10.
            If sObserver = "CIE '31" Then
                ' When several rows match, only the first in view order is used.
                X = tDataView(0)(5)
                Y = tDataView(0)(6)
                Z = tDataView(0)(7)
            Else
                X = tDataView(0)(8)
                Y = tDataView(0)(9)
                Z = tDataView(0)(10)
            End If

            ' von Tristimulus in ColorSystem
            tNCSPatch.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(X, Y, Z)

            ' This repeats the observer test above, so the RGB factor always matches the column
            ' set just read.
            If sObserver = "CIE '31" Then
                tNCSPatch.RGBNCS = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", tNCSPatch.CIEColorSystems.XYZ.X, tNCSPatch.CIEColorSystems.XYZ.Y, tNCSPatch.CIEColorSystems.XYZ.Z, RGBFactor31NCS)
            Else
                tNCSPatch.RGBNCS = ColorSpace.ConvertXYZToRGBMonitor("CIE '64", tNCSPatch.CIEColorSystems.XYZ.X, tNCSPatch.CIEColorSystems.XYZ.Y, tNCSPatch.CIEColorSystems.XYZ.Z, RGBFactor64NCS)
            End If


            ' FromArgb throws when a component lies outside 0–255, so this relies on the converter
            ' returning values in that range.
            tNCSPatch.ColorNCS = Drawing.Color.FromArgb(tNCSPatch.RGBNCS.R, tNCSPatch.RGBNCS.G, tNCSPatch.RGBNCS.B)

            tNCSPatch.FakedNCS = tNCSPatch.RGBNCS.Faked
            tNCSPatch.ErrorNCS = tNCSPatch.RGBNCS.ErrorL0

            ' This clears only the local reference; the shared view keeps its new filter.
            tDataView = Nothing
            NCSPatch = tNCSPatch

        End Get
    End Property

    ''' <summary>
    ''' Returned by NCSPatch. The Faked and Error flags are copied straight from the RGB conversion
    ''' result, and the other members are filled only when PatchOK is True.
    ''' </summary>
    Structure struct_NCSPatch
        Dim Bsc As struct_Bsc
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim RGBNCS As ColorSpace.struct_RGB
        Dim ColorNCS As Drawing.Color
        Dim PatchOK As Boolean
        Dim FakedNCS As Boolean
        Dim ErrorNCS As Boolean
    End Structure

    ''' <summary>
    ''' Echoes the request that produced the patch: the hue notation and the two shares exactly as
    ''' passed in.
    ''' </summary>
    Structure struct_Bsc
        Dim B As String
        Dim s As Single
        Dim c As Single
    End Structure

End Class
