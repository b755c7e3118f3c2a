''' <summary>
''' Loads four families of spectral tables from the database into memory and rebuilds any one of
''' them on request as per-wavelength arrays. InitializeDaylightSimulator must run first. Each
''' loader reads a list table whose second column names a data table, selects that whole table, and
''' stores the name and the resulting DataSet at the same index of two shared arrays. The T6Metamer,
''' T7Sample, T8D and IllSD properties then find a name's position in its list and copy the matching
''' cached rows into a freshly sized structure, recording each column's maximum as they go. Every
''' property read builds a new structure from the cache.
''' </summary>
Public Class DaylightSimulator

    ' T6 Metamer Table Array Layout
    Public Structure struct_T6SpectrumMetamer
        ''' <summary>
        ''' Every array here is sized by the constructor to the same length, so index i of each
        ''' array refers to the same table row, and WaveLength(i) is the wavelength for the values
        ''' at that index.
        ''' </summary>
        Public WaveLength() As Single
        Public Std() As Single
        ''' <summary>
        ''' Largest Std value found during filling. Because it starts at the structure default of 0,
        ''' it stays 0 when no Std value is above 0.
        ''' </summary>
        Public MaxStd As Single

        Public ReflectionD50() As Single
        Public MaxReflectionD50 As Single
        Public ReflectionD55() As Single
        Public MaxReflectionD55 As Single
        Public ReflectionD65() As Single
        Public MaxReflectionD65 As Single
        Public ReflectionD75() As Single
        Public MaxReflectionD75 As Single

        ''' <summary>
        ''' Spacing between wavelengths. The getters always set it to 5, whatever WaveLength values
        ''' they actually read.
        ''' </summary>
        Public WaveStep As Integer

        Public Sub New(ByVal i As Integer)
            ' ReDim takes an upper bound, not a count, so one is subtracted: New(81) gives arrays
            ' indexed 0 to 80. A count of 0 gives bound -1, which ReDim turns into empty arrays.
            i = i - 1
            ReDim WaveLength(i)
            ReDim Std(i)
            ReDim ReflectionD50(i)
            ReDim ReflectionD55(i)
            ReDim ReflectionD65(i)
            ReDim ReflectionD75(i)
        End Sub
    End Structure

    ' T6 Metamer Table Type
    Public Structure struct_T6Metamer
        Public Spectrum As struct_T6SpectrumMetamer
        Public Sub New(ByVal i As Integer)
            Spectrum = New struct_T6SpectrumMetamer(i)
        End Sub
    End Structure

    ''' <summary>
    ''' ListT6M and DataSetT6M are parallel: index i holds a table name and the cached result of
    ''' selecting all of that table. Both are filled only by GetAllT6Metamer.
    ''' </summary>
    Private Shared ListT6M() As String                  ' List of T6 metamers in the display
    Private Shared DataSetT6M() As System.Data.DataSet  ' DataSet Array containing all T6 metamers in the display


    ' T7 Sample Table Array Layout
    Public Structure struct_T7SpectrumSample
        ''' <summary>
        ''' Same layout as the T6 spectrum: parallel arrays of one length, with Max fields set while
        ''' GetT7Sample fills them.
        ''' </summary>
        Public WaveLength() As Single
        Public Q() As Single
        Public MaxQ As Single
        Public betaR() As Single
        Public MaxbetaR As Single
        Public F() As Single
        Public MaxF As Single

        Public WaveStep As Integer

        Public Sub New(ByVal i As Integer)
            i = i - 1
            ReDim WaveLength(i)
            ReDim Q(i)
            ReDim betaR(i)
            ReDim F(i)
        End Sub
    End Structure

    ' T7 Sample Table Type
    Public Structure struct_T7Sample
        Public Spectrum As struct_T7SpectrumSample
        Public Sub New(ByVal i As Integer)
            Spectrum = New struct_T7SpectrumSample(i)
        End Sub
    End Structure

    ''' <summary>
    ''' Parallel to DataSetT7S by index; both are filled by GetAllT7Sample.
    ''' </summary>
    Private Shared ListT7S() As String
    Private Shared DataSetT7S() As System.Data.DataSet

    ' T8 Daylights Table Array Layout
    Public Structure struct_T8SpectrumD
        ''' <summary>
        ''' Parallel arrays of one length; GetT8D fills T8DR1 to T8DR3 from columns 2 to 4.
        ''' </summary>
        Public WaveLength() As Single
        Public T8DR1() As Single
        Public MaxT8DR1 As Single
        Public T8DR2() As Single
        Public MaxT8DR2 As Single
        Public T8DR3() As Single
        Public MaxT8DR3 As Single

        Public WaveStep As Integer

        Public Sub New(ByVal i As Integer)
            i = i - 1
            ReDim WaveLength(i)
            ReDim T8DR1(i)
            ReDim T8DR2(i)
            ReDim T8DR3(i)
        End Sub
    End Structure

    ' T8 Daylights Table Type
    Public Structure struct_T8D
        Public Spectrum As struct_T8SpectrumD
        Public Sub New(ByVal i As Integer)
            Spectrum = New struct_T8SpectrumD(i)
        End Sub
    End Structure

    ''' <summary>
    ''' Parallel to DataSetT8D by index; both are filled by GetAllT8D.
    ''' </summary>
    Private Shared ListT8D() As String
    Private Shared DataSetT8D() As System.Data.DataSet

    ' ISD Array Layout
    Public Structure struct_SpectrumISD
        Public WaveLength() As Single
        Public Power() As Single
        Public MaxPower As Single
        Public WaveStep As Integer

        Public Sub New(ByVal i As Integer)
            i = i - 1
            ReDim WaveLength(i)
            ReDim Power(i)
        End Sub
    End Structure

    ' ISD Type
    Public Structure struct_ISD
        Public Spectrum As struct_SpectrumISD

        Public Sub New(ByVal i As Integer)
            Spectrum = New struct_SpectrumISD(i)
        End Sub
    End Structure

    ''' <summary>
    ''' Holds the names exactly as read from ISD_LIST, without the IS prefix that GetAllISD adds to
    ''' the query, so IllSD must be given the unprefixed name.
    ''' </summary>
    Private Shared ListISD() As String
    Private Shared DataSetISD() As System.Data.DataSet

    ''' <summary>
    ''' Call this before any spectrum property. Until then the shared list and DataSet arrays are
    ''' Nothing, and the getters fail when they index them. Calling it again queries everything
    ''' again and replaces the arrays.
    ''' </summary>
    Public Shared Sub InitializeDaylightSimulator()
        GetAllT6Metamer()
        GetAllT7Sample()
        GetAllT8D()
        GetAllISD()
    End Sub

    ''' <summary>
    ''' Reads T6_Metamer_LIST and treats the second column, Item(1), of each row as the name of a
    ''' table to cache whole.
    ''' </summary>
    Private Shared Sub GetAllT6Metamer()
        Dim sQuery As String = "SELECT [T6_Metamer_LIST].* FROM [T6_Metamer_LIST]"
        Dim xTempDataSet As System.Data.DataSet = CVCDatabase.DoSelectQuery(sQuery)
        Dim xTempDataTable As New System.Data.DataTable
        Dim xTempDataView As System.Data.DataView
        Dim iLength As Integer

        xTempDataTable = xTempDataSet.Tables(0)
        xTempDataView = New System.Data.DataView(xTempDataTable)

        ' Count - 1 is the ReDim upper bound. An empty list gives -1, so both arrays become empty
        ' and the loop body never runs.
        iLength = xTempDataView.Count - 1
        ReDim ListT6M(iLength)
        ReDim DataSetT6M(iLength)
        Dim i As Integer
        Dim s As String
        For i = 0 To iLength
            s = xTempDataView.Item(i).Item(1)
            ' Doubling ] keeps the name inside its bracketed identifier: a listed name a]b is
            ' queried as [a]]b].
            sQuery = "SELECT [" + s.Replace("]", "]]") + "].* FROM [" + s.Replace("]", "]]") + "]"
            ' The name and its DataSet share index i, so the position FindIDinList returns for
            ' ListT6M also selects the matching DataSet.
            ListT6M(i) = s
            DataSetT6M(i) = CVCDatabase.DoSelectQuery(sQuery)
        Next
    End Sub

    ''' <summary>
    ''' Builds the spectrum for one named metamer from its cached table. Column 1 holds the
    ''' wavelength, and columns 2 to 6 hold Std and the D50, D55, D65 and D75 reflections, in that
    ''' order.
    ''' </summary>
    Private Shared Function GetT6Metamer(ByVal sObserver As String, ByVal sT6Metamer As String) As struct_T6Metamer
        Dim index As Integer = CVCDatabase.FindIDinList(ListT6M, sT6Metamer)

        Dim xTempDataTable As New System.Data.DataTable
        xTempDataTable = DataSetT6M(index).Tables(0)

        Dim xTempDataView As New System.Data.DataView(xTempDataTable)

        ' One array element per row, so the structure's arrays match the row count exactly.
        Dim iLength As Integer = xTempDataView.Count

        Dim i, iWv As Integer
        GetT6Metamer = New struct_T6Metamer(iLength)
        GetT6Metamer.Spectrum.WaveStep = 5

        Dim fTempS, fTempR50, fTempR55, fTempR65, fTempR75 As Single

        For i = 0 To iLength - 1
            ' The value passes through the Integer iWv, so a fractional wavelength is rounded to a
            ' whole number before it is stored as Single.
            iWv = xTempDataView.Item(i).Item(1)
            GetT6Metamer.Spectrum.WaveLength(i) = iWv

            fTempS = xTempDataView.Item(i).Item(2)                      ' std
            GetT6Metamer.Spectrum.Std(i) = fTempS
            ' Each Max field starts at 0, so it ends as the largest value above 0. With values
            ' -0.3 and -0.1 the maximum stays 0.
            If GetT6Metamer.Spectrum.Std(i) > GetT6Metamer.Spectrum.MaxStd Then
                GetT6Metamer.Spectrum.MaxStd = GetT6Metamer.Spectrum.Std(i)
            End If

            fTempR50 = xTempDataView.Item(i).Item(3)                    ' Reflection_D50
            GetT6Metamer.Spectrum.ReflectionD50(i) = fTempR50
            If GetT6Metamer.Spectrum.ReflectionD50(i) > GetT6Metamer.Spectrum.MaxReflectionD50 Then
                GetT6Metamer.Spectrum.MaxReflectionD50 = GetT6Metamer.Spectrum.ReflectionD50(i)
            End If

            fTempR55 = xTempDataView.Item(i).Item(4)                    ' Reflection_D55
            GetT6Metamer.Spectrum.ReflectionD55(i) = fTempR55
            If GetT6Metamer.Spectrum.ReflectionD55(i) > GetT6Metamer.Spectrum.MaxReflectionD55 Then
                GetT6Metamer.Spectrum.MaxReflectionD55 = GetT6Metamer.Spectrum.ReflectionD55(i)
            End If

            fTempR65 = xTempDataView.Item(i).Item(5)                    ' Reflection_D65
            GetT6Metamer.Spectrum.ReflectionD65(i) = fTempR65
            If GetT6Metamer.Spectrum.ReflectionD65(i) > GetT6Metamer.Spectrum.MaxReflectionD65 Then
                GetT6Metamer.Spectrum.MaxReflectionD65 = GetT6Metamer.Spectrum.ReflectionD65(i)
            End If

            fTempR75 = xTempDataView.Item(i).Item(6)                    ' Reflection_D75
            GetT6Metamer.Spectrum.ReflectionD75(i) = fTempR75
            If GetT6Metamer.Spectrum.ReflectionD75(i) > GetT6Metamer.Spectrum.MaxReflectionD75 Then
                GetT6Metamer.Spectrum.MaxReflectionD75 = GetT6Metamer.Spectrum.ReflectionD75(i)
            End If

        Next

    End Function

    ''' <summary>
    ''' Each read calls GetT6Metamer and returns a newly built structure, so keep the result rather
    ''' than reading the property again inside a loop.
    ''' </summary>
    Public Shared ReadOnly Property T6Metamer(ByVal sObserver As String, ByVal sT6Metamer As String) As struct_T6Metamer
        Get
            Return GetT6Metamer(sObserver, sT6Metamer)
        End Get

    End Property

    ''' <summary>
    ''' Same scheme as GetAllT6Metamer, driven by T7_Sample_LIST and filling ListT7S and DataSetT7S.
    ''' </summary>
    Private Shared Sub GetAllT7Sample()
        Dim sQuery As String = "SELECT [T7_Sample_LIST].* FROM [T7_Sample_LIST]"
        Dim xTempDataSet As System.Data.DataSet = CVCDatabase.DoSelectQuery(sQuery)
        Dim xTempDataTable As New System.Data.DataTable
        Dim xTempDataView As System.Data.DataView
        Dim iLength As Integer

        xTempDataTable = xTempDataSet.Tables(0)
        xTempDataView = New System.Data.DataView(xTempDataTable)

        iLength = xTempDataView.Count - 1
        ReDim ListT7S(iLength)
        ReDim DataSetT7S(iLength)
        Dim i As Integer
        Dim s As String
        For i = 0 To iLength
            s = xTempDataView.Item(i).Item(1)
            sQuery = "SELECT [" + s.Replace("]", "]]") + "].* FROM [" + s.Replace("]", "]]") + "]"
            ListT7S(i) = s
            DataSetT7S(i) = CVCDatabase.DoSelectQuery(sQuery)
        Next
    End Sub

    ''' <summary>
    ''' Column 1 is the wavelength, and columns 2, 3 and 4 map to Q, betaR and F. The maxima follow
    ''' the same start-at-0 rule as GetT6Metamer.
    ''' </summary>
    Private Shared Function GetT7Sample(ByVal sObserver As String, ByVal sT7Sample As String) As struct_T7Sample
        Dim index As Integer = CVCDatabase.FindIDinList(ListT7S, sT7Sample)

        Dim xTempDataTable As New System.Data.DataTable
        xTempDataTable = DataSetT7S(index).Tables(0)

        Dim xTempDataView As New System.Data.DataView(xTempDataTable)

        Dim iLength As Integer = xTempDataView.Count

        Dim i, iWv As Integer
        GetT7Sample = New struct_T7Sample(iLength)
        GetT7Sample.Spectrum.WaveStep = 5

        Dim fTempQ, fTempbetaR, fTempF As Single

        For i = 0 To iLength - 1
            iWv = xTempDataView.Item(i).Item(1)
            GetT7Sample.Spectrum.WaveLength(i) = iWv

            fTempQ = xTempDataView.Item(i).Item(2)                      ' Q
            GetT7Sample.Spectrum.Q(i) = fTempQ
            If GetT7Sample.Spectrum.Q(i) > GetT7Sample.Spectrum.MaxQ Then
                GetT7Sample.Spectrum.MaxQ = GetT7Sample.Spectrum.Q(i)
            End If

            fTempbetaR = xTempDataView.Item(i).Item(3)                    ' betaR
            GetT7Sample.Spectrum.betaR(i) = fTempbetaR
            If GetT7Sample.Spectrum.betaR(i) > GetT7Sample.Spectrum.MaxbetaR Then
                GetT7Sample.Spectrum.MaxbetaR = GetT7Sample.Spectrum.betaR(i)
            End If

            fTempF = xTempDataView.Item(i).Item(4)                    ' F
            GetT7Sample.Spectrum.F(i) = fTempF
            If GetT7Sample.Spectrum.F(i) > GetT7Sample.Spectrum.MaxF Then
                GetT7Sample.Spectrum.MaxF = GetT7Sample.Spectrum.F(i)
            End If
        Next

    End Function

    ''' <summary>
    ''' Builds a new structure from the cache on every read.
    ''' </summary>
    Public Shared ReadOnly Property T7Sample(ByVal sObserver As String, ByVal sT7Sample As String) As struct_T7Sample
        Get
            Return GetT7Sample(sObserver, sT7Sample)
        End Get

    End Property

    ''' <summary>
    ''' Same scheme as GetAllT6Metamer, driven by T8_D_LIST and filling ListT8D and DataSetT8D.
    ''' </summary>
    Private Shared Sub GetAllT8D()
        Dim sQuery As String = "SELECT [T8_D_LIST].* FROM [T8_D_LIST]"
        Dim xTempDataSet As System.Data.DataSet = CVCDatabase.DoSelectQuery(sQuery)
        Dim xTempDataTable As System.Data.DataTable
        xTempDataTable = xTempDataSet.Tables(0)
        Dim xTempDataView As System.Data.DataView
        Dim iLength As Integer

        xTempDataView = New System.Data.DataView(xTempDataTable)

        iLength = xTempDataView.Count - 1
        ReDim ListT8D(iLength)
        ReDim DataSetT8D(iLength)
        Dim i As Integer
        Dim s As String
        For i = 0 To iLength
            s = xTempDataView.Item(i).Item(1)
            sQuery = "SELECT [" + s.Replace("]", "]]") + "].* FROM [" + s.Replace("]", "]]") + "]"
            ListT8D(i) = s
            DataSetT8D(i) = CVCDatabase.DoSelectQuery(sQuery)
        Next
    End Sub

    ''' <summary>
    ''' Column 1 is the wavelength, and columns 2 to 4 map to T8DR1, T8DR2 and T8DR3, with maxima
    ''' tracked from a start of 0.
    ''' </summary>
    Private Shared Function GetT8D(ByVal sObserver As String, ByVal sT8D As String) As struct_T8D
        Dim index As Integer = CVCDatabase.FindIDinList(ListT8D, sT8D)

        Dim xTempDataTable As New System.Data.DataTable
        xTempDataTable = DataSetT8D(index).Tables(0)

        Dim xTempDataView As New System.Data.DataView(xTempDataTable)

        Dim iLength As Integer = xTempDataView.Count

        Dim i, iWv As Integer
        GetT8D = New struct_T8D(iLength)
        GetT8D.Spectrum.WaveStep = 5

        Dim fTempT8DR1, fTempT8DR2, fTempT8DR3 As Single

        For i = 0 To iLength - 1
            iWv = xTempDataView.Item(i).Item(1)
            GetT8D.Spectrum.WaveLength(i) = iWv

            fTempT8DR1 = xTempDataView.Item(i).Item(2)
            GetT8D.Spectrum.T8DR1(i) = fTempT8DR1
            If GetT8D.Spectrum.T8DR1(i) > GetT8D.Spectrum.MaxT8DR1 Then
                GetT8D.Spectrum.MaxT8DR1 = GetT8D.Spectrum.T8DR1(i)
            End If

            fTempT8DR2 = xTempDataView.Item(i).Item(3)
            GetT8D.Spectrum.T8DR2(i) = fTempT8DR2
            If GetT8D.Spectrum.T8DR2(i) > GetT8D.Spectrum.MaxT8DR2 Then
                GetT8D.Spectrum.MaxT8DR2 = GetT8D.Spectrum.T8DR2(i)
            End If

            fTempT8DR3 = xTempDataView.Item(i).Item(4)
            GetT8D.Spectrum.T8DR3(i) = fTempT8DR3
            If GetT8D.Spectrum.T8DR3(i) > GetT8D.Spectrum.MaxT8DR3 Then
                GetT8D.Spectrum.MaxT8DR3 = GetT8D.Spectrum.T8DR3(i)
            End If
        Next

    End Function

    ''' <summary>
    ''' Builds a new structure from the cache on every read.
    ''' </summary>
    Public Shared ReadOnly Property T8D(ByVal sObserver As String, ByVal sT8D As String) As struct_T8D
        Get
            Return GetT8D(sObserver, sT8D)
        End Get

    End Property

    ''' <summary>
    ''' Unlike the other loaders, this one queries a table named IS followed by the listed name, but
    ''' it stores only the listed name.
    ''' </summary>
    Private Shared Sub GetAllISD()
        Dim sQuery As String = "SELECT [ISD_LIST].* FROM [ISD_LIST]"
        Dim xTempDataSet As System.Data.DataSet = CVCDatabase.DoSelectQuery(sQuery)
        Dim xTempDataTable As New System.Data.DataTable
        Dim xTempDataView As System.Data.DataView
        Dim iLength As Integer

        xTempDataTable = xTempDataSet.Tables(0)
        xTempDataView = New System.Data.DataView(xTempDataTable)

        iLength = xTempDataView.Count - 1
        ReDim ListISD(iLength)
        ReDim DataSetISD(iLength)

        ' Generate Data Set containing all ISD illuminats
        Dim i As Integer
        Dim s As String
        For i = 0 To iLength
            s = xTempDataView.Item(i).Item(1)
            ' A listed name X is selected from table [ISX], while ListISD(i) keeps X.
            sQuery = "SELECT [IS" + s.Replace("]", "]]") + "].* FROM [IS" + s.Replace("]", "]]") + "]"
            ListISD(i) = s
            DataSetISD(i) = CVCDatabase.DoSelectQuery(sQuery)
        Next

    End Sub

    ''' <summary>
    ''' Column 1 is the wavelength and column 2 the power value. MaxPower ends as the largest power
    ''' above 0, or 0 if none is.
    ''' </summary>
    Private Shared Function GetISD(ByVal sObserver As String, ByVal sISD As String) As struct_ISD
        Dim index As Integer = CVCDatabase.FindIDinList(ListISD, sISD)

        Dim xTempDataTable As New System.Data.DataTable
        xTempDataTable = DataSetISD(index).Tables(0)

        Dim xTempDataView As New System.Data.DataView(xTempDataTable)

        Dim iLength As Integer = xTempDataView.Count

        GetISD = New struct_ISD(iLength)
        GetISD.Spectrum.WaveStep = 5

        Dim fTempP As Single
        Dim i, iWv As Integer

        For i = 0 To iLength - 1
            iWv = xTempDataView.Item(i).Item(1)
            GetISD.Spectrum.WaveLength(i) = iWv

            fTempP = xTempDataView.Item(i).Item(2)                    ' SPD
            GetISD.Spectrum.Power(i) = fTempP
            If GetISD.Spectrum.Power(i) > GetISD.Spectrum.MaxPower Then
                GetISD.Spectrum.MaxPower = GetISD.Spectrum.Power(i)
            End If
        Next

    End Function

    ''' <summary>
    ''' Looks up sISD among the unprefixed names and returns a newly built structure on every read.
    ''' </summary>
    Public Shared ReadOnly Property IllSD(ByVal sObserver As String, ByVal sISD As String) As struct_ISD
        Get
            Return GetISD(sObserver, sISD)
        End Get
    End Property

    ''' <summary>
    ''' Returns the shared array itself, not a copy, so changing its elements changes the names that
    ''' GetISD searches.
    ''' </summary>
    Public Shared ReadOnly Property ListIllSD() As String()
        Get
            Return ListISD
        End Get
    End Property

    ''' <summary>
    ''' Each call creates and shows a new frmDaylightSimulator, so repeated calls open separate
    ''' instances.
    ''' </summary>
    Public Shared Sub ShowDaylightSimulator()
        Dim xTempFormPtr As New frmDaylightSimulator
        xTempFormPtr.Show()
    End Sub

End Class
