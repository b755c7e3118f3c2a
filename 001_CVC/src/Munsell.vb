''' <summary>
''' Shared atlas state loaded once from the database. InitializeMunsell must run before MunsellPatch
''' is read.
''' </summary>
Public Class Munsell

    'Munsell Atlas
    Private Shared RWMP As ReferenceWhite.struct_ReferenceWhite
    Private Shared DataSetMP As DataSet
    Private Shared DataViewMPHue() As DataView
    Private Shared ListHuePages() As String

    Public Shared RGBFactorMP As Single

    ''' <summary>
    ''' Initialize Munsell system
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub InitializeMunsell()
        ' The atlas must load first, because the hue views are built over its first table.
        Call GetDSAtlas()
        Call GetHuePages()

        'Take the white reference
        RWMP = ReferenceWhite.ReferenceWhite("CIE '31", "C")
        ' Every patch conversion uses this factor, taken from the white reference C under "CIE
        ' '31".
        RGBFactorMP = ColorSpace.RGBFactor("CIE '31", RWMP.CIEColorSystems.XYZ.X, _
                                            RWMP.CIEColorSystems.XYZ.Y, RWMP.CIEColorSystems.XYZ.Z)
    End Sub

    Private Shared Sub GetDSAtlas()
        Dim sSQL As String

        'Get the atlas
        sSQL = "SELECT [Munsell Atlas].* FROM [Munsell Atlas]"

        'Get the dataset
        DataSetMP = DoSelectQuery(sSQL)

    End Sub

    Private Shared Sub GetHuePages()
        Dim i As Integer

        'For all patch names
        Dim sSQL As String
        Dim dvPatchName As DataView
        Dim sHue As String

        'Taking the Patch Name
        sSQL = "SELECT [Munsell Atlas Patchlist].* FROM [Munsell Atlas Patchlist]"
        dvPatchName = DoSelectQueryDataView(sSQL)
        ' Each patchlist row gives one hue name and one view, kept at the same index in both
        ' arrays. An empty patchlist gives empty arrays.
        ReDim DataViewMPHue(dvPatchName.Count - 1)
        ReDim ListHuePages(dvPatchName.Count - 1)
        Dim myTable As DataTable = DataSetMP.Tables(0)
        For i = 0 To dvPatchName.Count - 1
            'Taking name
            sHue = CStr(dvPatchName(i)(1))
            ListHuePages(i) = sHue
            ' All views share the one atlas table. Each is narrowed to the rows of its own hue.
            DataViewMPHue(i) = New DataView(myTable)
            DataViewMPHue(i).RowFilter = "Hue='" & sHue & "'"
        Next
    End Sub

    Private Shared Function GetMunsellPatch(ByVal sHue As String, ByVal sPatchName As String) As struct_MunsellPatch
        '---------------------------------------------------------------------------------------------
        '           Purpose:    Return the information of the given Munsell patch
        '
        '           Input:      - A string indicating the Hue name.
        '                       - A string indicating the Patch name.
        '
        '           Output:     A structure indicating the patch information 
        '---------------------------------------------------------------------------------------------

        'For all patch names
        Dim dvPatchName As DataView

        'Taking the Patch Name
        Dim idx As Integer = CVCDatabase.FindIDinList(ListHuePages, sHue)
        ' The patch filter replaces the filter on the cached hue view. It stays there until the
        ' next call for this hue.
        dvPatchName = DataViewMPHue(idx)
        dvPatchName.RowFilter = "PatchName='" & sPatchName & "'"

        'Initialize the structure
        Dim MunsellPatchBack As struct_MunsellPatch
        MunsellPatchBack = New struct_MunsellPatch
        ' With no match, the default structure comes back with PatchOK False. With duplicates,
        ' only the first row is read.
        Select Case dvPatchName.Count
            Case 0
                MunsellPatchBack.PatchOK = False
                Return Nothing
            Case Else
                MunsellPatchBack.PatchOK = True

                ' Column 1 holds the name, 2 the hue, 3 the value, 4 the chroma and 6 to 8 hold
                ' XYZ. Column 5 is not read.
                MunsellPatchBack.PatchName = CStr(dvPatchName(0)(1))
                MunsellPatchBack.HVC.Hue = CStr(dvPatchName(0)(2))
                MunsellPatchBack.HVC.Value = CSng(dvPatchName(0)(3))
                MunsellPatchBack.HVC.Chroma = CSng(dvPatchName(0)(4))

                ' The stored XYZ is scaled by 100, so 0.1978 becomes 19.78.
                Dim X As Single = CSng(dvPatchName(0)(6) * 100)
                Dim Y As Single = CSng(dvPatchName(0)(7) * 100)
                Dim Z As Single = CSng(dvPatchName(0)(8) * 100)

                'Redo the color but to make the RGB
                MunsellPatchBack.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(X, Y, Z)
                MunsellPatchBack.RGBMP = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", X, Y, Z, RGBFactorMP)
                ' FromArgb throws if any component falls outside 0 to 255.
                MunsellPatchBack.ColorMP = Drawing.Color.FromArgb(MunsellPatchBack.RGBMP.R, _
                                                                    MunsellPatchBack.RGBMP.G, _
                                                                    MunsellPatchBack.RGBMP.B)
                ' These flags are copied from the monitor conversion result.
                MunsellPatchBack.ErrorMP = MunsellPatchBack.RGBMP.ErrorL0
                MunsellPatchBack.FakedMP = MunsellPatchBack.RGBMP.Faked
                dvPatchName = Nothing
                Return MunsellPatchBack
        End Select
    End Function

    ''' <summary>
    ''' Return the Munsell patch data
    ''' </summary>
    ''' <param name="sHue">String value indicating the Hue name.</param>
    ''' <param name="sPatchName">String value indicating the Patch name.</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property MunsellPatch(ByVal sHue As String, ByVal sPatchName As String) As struct_MunsellPatch
        Get
            MunsellPatch = GetMunsellPatch(sHue, sPatchName)
        End Get
    End Property

    ''' <summary>
    ''' Structure indicating the HVC values (Hue, value and chroma); Hue is a string value.
    ''' </summary>
    ''' <remarks></remarks>
    Structure struct_HVC
        Dim Hue As String
        Dim Value As Single
        Dim Chroma As Single
    End Structure

    ''' <summary>
    ''' Structure indicating the information of the Patch, all the differents represantation and their RGB values
    ''' </summary>
    ''' <remarks></remarks>
    Structure struct_MunsellPatch
        Dim PatchName As String
        Dim HVC As struct_HVC
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim RGBMP As ColorSpace.struct_RGB 'RGB color system adapted for the used monitor
        Dim ColorMP As System.Drawing.Color
        Dim PatchOK As Boolean
        Dim FakedMP As Boolean
        Dim ErrorMP As Boolean 'Can't find a L* = x to make the minimum error when converting the color to the system
    End Structure

    ''' <summary>
    ''' Munsell spectrum rendering
    ''' </summary>
    ''' <remarks></remarks>
    Class MunsellRender
        Inherits Munsell
        'Munsell rendering
        Private Shared DSOMPRS As DataSet

        ''' <summary>
        ''' Initialize the Munsell rendering samples.
        ''' </summary>
        ''' <remarks></remarks>
        Public Shared Sub InitializeMunsellRender()
            Call GetAllRender()
        End Sub

        Private Shared Sub GetAllRender()
            Dim sSQL As String

            'Get the atlas
            sSQL = "SELECT [Munsell Render].* FROM [Munsell Render]"

            'Get the dataset
            DSOMPRS = DoSelectQuery(sSQL)

        End Sub

        ''' <summary>
        ''' Rows are read in table order, with column 1 as the wavelength and column 3 as the
        ''' reflectance.
        ''' </summary>
        Private Shared Function GetMPRenderSpectrum(ByVal sPatchName As String) As struct_RenderSpectrumMP
            'Different source
            Dim myTable As New DataTable
            myTable = DSOMPRS.Tables(0)

            Dim i, nX As Integer

            'there are all reflectance to get
            Dim dv As New DataView(myTable)
            dv.RowFilter = "PatchName='" & sPatchName & "'"

            nX = dv.Count
            Select Case nX
                Case 0
                    MessageBox.Show(sPatchName & " is not available")
                    ' The default structure has no arrays and NRender 0.
                    Return Nothing
                Case Else
                    ' At most 421 samples are kept, and any extra rows are dropped.
                    If nX > 421 Then nX = 421
                    '-----------
                    Dim RenderAns As New struct_RenderSpectrumMP(nX)
                    ' The step is always set to 5, whatever wavelengths the rows hold.
                    RenderAns.WaveStep = 5
                    RenderAns.NRender = nX
                    ' The maximum starts at 0, so if every reflectance is negative it stays 0.
                    RenderAns.MaxRender = 0
                    For i = 0 To nX - 1
                        RenderAns.WaveLength(i) = CInt(dv(i)(1))
                        RenderAns.Render(i) = CSng(dv(i)(3))
                        If RenderAns.Render(i) > RenderAns.MaxRender Then RenderAns.MaxRender = RenderAns.Render(i)
                    Next
                    Return RenderAns
            End Select
        End Function

        ''' <summary>
        ''' Return the spectrum rendering of a given sample.
        ''' </summary>
        ''' <param name="sPatchName">String value indicating the Patch name.</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared ReadOnly Property MunsellPatchRenderSpectrum(ByVal sPatchName As String) As struct_RenderSpectrumMP
            Get
                MunsellPatchRenderSpectrum = GetMPRenderSpectrum(sPatchName)
            End Get
        End Property

        Public Structure struct_RenderSpectrumMP
            Dim WaveLength() As Integer
            Dim NRender As Integer
            Dim Render() As Single
            Dim MaxRender As Single
            Dim WaveStep As Integer
            ''' <summary>
            ''' The argument is a count, not an upper bound. New(421) gives indexes 0 to 420.
            ''' </summary>
            Public Sub New(ByVal i As Integer)
                i -= 1
                ReDim WaveLength(i)
                ReDim Render(i)
            End Sub
        End Structure

    End Class

End Class
