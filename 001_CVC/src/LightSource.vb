' Loads light sources, object reflectance curves, daylight component tables and self-transforming
' tile curves from the database into shared arrays, then turns a chosen entry into CIE and
' fundamental color values, a monitor RGB and a .NET Color. InitializeLightSource must run before
' any lookup, because every lookup indexes the shared list and dataset arrays that it fills. For
' each lookup, the spectrum is multiplied by the observer's color matching functions, the sums are
' scaled, and the resulting XYZ is passed to ColorSpace. Object and tile lookups also weight each
' sample by a reference white spectrum. Entries named "Handplot" come from user-defined spectra
' held in shared fields.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Data.OleDb

''' <summary>
''' Every member is Shared, so one set of loaded tables and custom spectra serves the whole program.
''' </summary>
Public Class LightSource
    ''' <summary>
    ''' Holds the result of a light source lookup: the spectrum plus every color form derived from
    ''' it, so callers need no second conversion.
    ''' </summary>
    Public Structure struct_LightSource
        Dim Spectrum As Spectrum.struct_Spectrum
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim FundamentalColorSystems As ColorSpace.struct_FundamentalColorSystems
        Dim RGBLS As ColorSpace.struct_RGB               ' Farbe der Lichtquelle als RGB
        Dim ColorLS As System.Drawing.Color      ' Farbe der Lichtquelle als .Net-Color
        ''' <summary>
        ''' Copied from the Faked flag of the RGB conversion result.
        ''' </summary>
        Dim FakedLS As Boolean
        ''' <summary>
        ''' The parameter only sizes the spectrum. All color fields keep their default values until
        ''' a lookup fills them.
        ''' </summary>
        Public Sub New(ByVal i As Integer)
            Me.Spectrum = New Spectrum.struct_Spectrum(i)
        End Sub
    End Structure

    ''' <summary>
    ''' Same layout as struct_LightSource, but for a reflecting object whose color depends on a
    ''' reference white.
    ''' </summary>
    Public Structure struct_NonSelfluminousBody
        Dim Spectrum As Spectrum.struct_Spectrum
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim FundamentalColorSystems As ColorSpace.struct_FundamentalColorSystems
        Dim RGBOS As ColorSpace.struct_RGB               ' Farbe des Objekts als RGB
        Dim ColorOS As System.Drawing.Color      ' Farbe des Objekts als .Net-Color
        Dim FakedOS As Boolean
        Public Sub New(ByVal i As Integer)
            Me.Spectrum = New Spectrum.struct_Spectrum(i)
        End Sub
    End Structure

    Public Structure struct_SpectrumDayLight
        Dim WaveLength() As Integer
        Dim S0() As Single
        Dim S1() As Single
        Dim S2() As Single
        Dim WaveStep As Integer
        ''' <summary>
        ''' The count is reduced by one before ReDim, so New(421) gives four arrays indexed 0 to
        ''' 420, which is 421 entries each.
        ''' </summary>
        Public Sub New(ByVal i As Integer)
            i -= 1
            ReDim WaveLength(i), S0(i), S1(i), S2(i)
        End Sub
    End Structure

    ''' <summary>
    ''' Reflectance spectrum for a tile. It keeps its own arrays instead of
    ''' Spectrum.struct_Spectrum, so its maximum is named MaxReflection.
    ''' </summary>
    Public Structure struct_SpectrumSWT
        Dim WaveLength() As Integer            ' Wellenein
        Dim Reflection() As Single             ' Reflectionen
        Dim MaxReflection As Single           ' maximaler Reflection
        Dim WaveStep As Integer
        ''' <summary>
        ''' Like struct_SpectrumDayLight, New(81) yields arrays indexed 0 to 80.
        ''' </summary>
        Public Sub New(ByVal i As Integer)
            i -= 1
            ReDim WaveLength(i), Reflection(i)
        End Sub
    End Structure

    Public Structure struct_SWTile
        Dim Spectrum As struct_SpectrumSWT
        Dim CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Dim FundamentalColorSystems As ColorSpace.struct_FundamentalColorSystems
        Dim RGBSWT As ColorSpace.struct_RGB               ' Farbe der Kachel als RGB
        Dim ColorSWT As System.Drawing.Color      ' Farbe der Kachel als .Net-Color
        Dim FakedSWT As Boolean
        Public Sub New(ByVal i As Integer)
            ' The fully qualified name picks this class's struct_SpectrumSWT, whatever other
            ' Spectrum types are in scope.
            Me.Spectrum = New Global.CVC.LightSource.struct_SpectrumSWT(i)
        End Sub
    End Structure

    ''' <summary>
    ''' The order matters: GetSpectrumDayLight reads DSDL, which GetDayLightDS sets, and
    ''' GetSpectrumDayLight300 reads DSDL300 from GetDayLightDS300. Swapping either pair would read
    ''' an unset dataset.
    ''' </summary>
    Public Shared Sub InitializeLightSource()
        GetAllDSLS()                          ' read Lightsources from the database
        GetAllDSOS()                          ' read Objectsources from the database
        GetDayLightDS()
        GetSpectrumDayLight()
        GetDayLightDS300()
        GetSpectrumDayLight300()
        GetAllDSSWT()
        InitializeCustomLS()
        InitializeCustomOS()
    End Sub

#Region "Lightsource"
    ''' <summary>
    ''' ListLS and DSLS are parallel arrays: the name at index i belongs to the dataset at index i.
    ''' GetLightSource depends on this to turn a name into a dataset.
    ''' </summary>
    Private Shared ListLS() As String
    Private Shared DSLS() As System.Data.DataSet

    ''' <summary>
    ''' Column 1 of each SORG_LIST row holds the source name. Each name Xyz has its spectrum in a
    ''' table named SORG_Xyz.
    ''' </summary>
    Private Shared Sub GetAllDSLS()
        ' read Lightsources from the database
        Dim sQuery As String = "SELECT [SORG_LIST].* FROM [SORG_LIST]"
        Dim sID As String
        Dim DV As DataView = CVCDatabase.DoSelectQueryDataView(sQuery)
        Dim iCount As Integer = DV.Count
        Dim i As Integer

        ' When the list table has no rows, the bounds 0 To -1 create empty arrays.
        ReDim ListLS(0 To iCount - 1)
        ReDim DSLS(0 To iCount - 1)
        For i = 0 To iCount - 1
            sID = DV(i)(1)
            ' "Handplot" stays in the list so it can be chosen, but no dataset is loaded for it.
            ' Its DSLS slot stays Nothing, and GetLightSource sends that name to the custom source
            ' instead.
            If sID <> "Handplot" Then
                ' The name is placed inside square brackets, so any "]" in it is doubled to keep
                ' it part of the identifier rather than closing the bracket.
                sQuery = "SELECT " & "[SORG_" & Replace(sID, "]", "]]") & "].* FROM [SORG_" & Replace(sID, "]", "]]") & "]"
            End If
            ListLS(i) = sID
            If sID <> "Handplot" Then
                DSLS(i) = CVCDatabase.DoSelectQuery(sQuery)
            End If
        Next
    End Sub

    Private Shared tCLS As struct_LightSource  ' user defined lightsource

    ''' <summary>
    ''' Gives the user-defined source an 801-point spectrum at 1 nm steps before anything reads
    ''' CustomLightSource.
    ''' </summary>
    Private Shared Sub InitializeCustomLS()

        Dim Count As Integer = 801

        tCLS = New struct_LightSource(Count)
        tCLS.Spectrum.WaveStep = 1

    End Sub

    ''' <summary>
    ''' For a database source, each of the first 421 rows is multiplied by the observer's CMF at the
    ''' same index and summed into X, Y and Z. The sums are then scaled so Y becomes 100.
    ''' </summary>
    Private Shared Function GetLightSource(ByVal sObserver As String, ByVal sLightSource As String) As struct_LightSource
        Dim CMF As CMFCC.struct_CMF

        ' The custom source is returned exactly as stored. Its color fields are whatever the
        ' caller last set, and nothing is recomputed here.
        If sLightSource = "Handplot" Then
            ' eigenen Lichtquelle
            Return CustomLightSource
        Else
            CMF = CMFCC.CMF(sObserver)
            Dim iLS As Integer = CVCDatabase.FindIDinList(ListLS, sLightSource)
            Dim DT As New System.Data.DataTable
            Dim DV As DataView
            Dim iCount As Integer
            Dim i As Integer
            Dim iWL As Integer
            Dim fLSI As Single
            Dim sngXYZ, sngY_Total As Single
            Dim sngXLS, sngYLS, sngZLS, sngY2 As Single

            DT = DSLS(iLS).Tables(0)
            DV = New DataView(DT)
            iCount = DV.Count

            'limited 380 up to 800nm
            Dim iCountMax As Integer
            ' iCountMax caps only the second loop below. The first loop always reads 421 rows.
            If iCount > 421 Then
                iCountMax = 421
            Else
                iCountMax = iCount
            End If

            ' The spectrum is sized to the full row count, so rows past 421 keep slots that only
            ' the second loop might fill.
            GetLightSource = New struct_LightSource(iCount)
            GetLightSource.Spectrum.WaveStep = 1

            ' Row index i and CMF index i are paired directly, so row i of the table must lie at
            ' the same wavelength as CMF entry i.
            For i = 0 To 421 - 1
                iWL = DV(i)(1)
                GetLightSource.Spectrum.WaveLength(i) = iWL
                fLSI = DV(i)(2)
                GetLightSource.Spectrum.Value(i) = fLSI
                ' MaxValue is tracked only over these first 421 rows.
                If GetLightSource.Spectrum.Value(i) > GetLightSource.Spectrum.MaxValue Then _
                        GetLightSource.Spectrum.MaxValue = GetLightSource.Spectrum.Value(i)


                sngXYZ = CMF.Xcmf(i) * fLSI
                sngXLS = sngXLS + sngXYZ
                sngXYZ = CMF.Ycmf(i) * fLSI
                sngYLS = sngYLS + sngXYZ
                sngXYZ = CMF.Zcmf(i) * fLSI
                sngZLS = sngZLS + sngXYZ

                sngY2 = CMF.Ycmf(i)
                sngY_Total = sngY_Total + sngY2

            Next i

            ' With 421 or more rows this runs once, for i = 420, and stores that row again. With
            ' fewer rows the start is above the end, so it does not run.
            For i = 420 To iCountMax - 1        ' in principle skipped
                iWL = DV(i)(1)
                GetLightSource.Spectrum.WaveLength(i) = iWL
                fLSI = DV(i)(2)
                GetLightSource.Spectrum.Value(i) = fLSI
            Next i


            '##########################################
            'darkest Y =1
            sngY_Total = sngYLS / 100
            ' All three sums are divided by the same factor, which keeps the chromaticity and
            ' moves Y to exactly 100. For example, sums of X = 240, Y = 250, Z = 200 give a
            ' divisor of 2.5, and the result is 96, 100, 80.
            sngXLS = sngXLS / sngY_Total
            sngYLS = sngYLS / sngY_Total
            sngZLS = sngZLS / sngY_Total
            GetLightSource.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(sngXLS, sngYLS, sngZLS)
            GetLightSource.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, sngXLS, sngYLS, sngZLS)
            GetLightSource.RGBLS = ColorSpace.ConvertXYZToRGBMonitor(sObserver, sngXLS, sngYLS, sngZLS)
            ' FromArgb receives the RGB components from ConvertXYZToRGBMonitor as they are.
            GetLightSource.ColorLS = System.Drawing.Color.FromArgb(GetLightSource.RGBLS.R, GetLightSource.RGBLS.G, GetLightSource.RGBLS.B)
            GetLightSource.FakedLS = GetLightSource.RGBLS.Faked
        End If
    End Function

    ''' <summary>
    ''' Each read runs a full lookup and calculation, so callers that need the result several times
    ''' should keep the returned copy.
    ''' </summary>
    Public Shared ReadOnly Property LightSource(ByVal sObserver As String, ByVal sLightSource As String) As struct_LightSource
        Get
            Return GetLightSource(sObserver, sLightSource)
        End Get
    End Property

    ''' <summary>
    ''' Handles a spectrum supplied by the caller instead of a database name. The spectrum is
    ''' subsampled first, so CMF index i and sample i refer to the same position.
    ''' </summary>
    Private Shared Function GetLightSource(ByVal sObserver As String, ByVal LSLI As Spectrum.struct_Spectrum) As struct_LightSource
        Dim CMF As CMFCC.struct_CMF
        CMF = CMFCC.CMF(sObserver)

        Dim SubsampledSpectrum As Spectrum.struct_Spectrum
        ' The loop below reads indices 0 to 420, so the subsampled spectrum must have at least 421
        ' entries.
        SubsampledSpectrum = Spectrum.SubsampleSpectrum(LSLI, 360, 780)

        Dim iCount As Integer
        Dim i As Integer
        Dim iWL As Integer
        Dim fLSI As Single
        Dim sngX_Total As Single
        Dim sngXYZ, sngY_Total As Single
        Dim sngXLS, sngYLS, sngZLS, sngY2 As Single

        iCount = 421
        'limited 380 up to 800nm
        'muss bereits hier gemacht werden, damit COLORIMETRYWindow
        ' bei 380-780nm ist.
        ' ES gibt aber weiterhin Spektren, die beim transferWindow
        ' nur bis 780 interpolieren !!!

        GetLightSource = New struct_LightSource(iCount)
        GetLightSource.Spectrum.WaveStep = 1

        For i = 0 To 421 - 1
            iWL = SubsampledSpectrum.WaveLength(i)
            fLSI = SubsampledSpectrum.Value(i)


            sngXYZ = CMF.Xcmf(i) * fLSI
            sngXLS = sngXLS + sngXYZ
            sngXYZ = CMF.Ycmf(i) * fLSI
            sngYLS = sngYLS + sngXYZ
            sngXYZ = CMF.Zcmf(i) * fLSI
            sngZLS = sngZLS + sngXYZ

            sngY2 = CMF.Ycmf(i)
            sngY_Total = sngY_Total + sngY2


        Next i

        ' The caller's full spectrum is stored, not the subsampled one used for the sums. The
        ' stored curve can therefore be longer than the range the color was computed from.
        GetLightSource.Spectrum = LSLI

        '##########################################
        'darkest Y =1
        sngY_Total = sngYLS / 100
        ' As in the database version, the sums are scaled so Y is exactly 100.
        sngXLS = sngXLS / sngY_Total
        sngYLS = sngYLS / sngY_Total
        sngZLS = sngZLS / sngY_Total
        GetLightSource.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(sngXLS, sngYLS, sngZLS)
        GetLightSource.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, sngXLS, sngYLS, sngZLS)
        GetLightSource.RGBLS = ColorSpace.ConvertXYZToRGBMonitor(sObserver, sngXLS, sngYLS, sngZLS)
        GetLightSource.ColorLS = System.Drawing.Color.FromArgb(GetLightSource.RGBLS.R, GetLightSource.RGBLS.G, GetLightSource.RGBLS.B)
        GetLightSource.FakedLS = GetLightSource.RGBLS.Faked
    End Function

    Public Shared ReadOnly Property LightSource(ByVal sObserver As String, ByVal LightSourceLI As Spectrum.struct_Spectrum) As struct_LightSource
        'read LightSource from a Spectrum
        Get
            Return GetLightSource(sObserver, LightSourceLI)
        End Get
    End Property

    ''' <summary>
    ''' struct_LightSource is a Structure, so the getter returns a copy. Changing a field of that
    ''' copy does not change tCLS; assign it back through the setter.
    ''' </summary>
    Public Shared Property CustomLightSource() As struct_LightSource
        Get
            Return tCLS
        End Get
        Set(ByVal value As struct_LightSource)
            tCLS = value
        End Set
    End Property

    ''' <summary>
    ''' Replaces only the spectrum. The stored color fields are left as they were and are not
    ''' recalculated from the new curve.
    ''' </summary>
    Public Shared Property CustomLightSourceSpectrum() As Spectrum.struct_Spectrum
        Get
            Return tCLS.Spectrum
        End Get
        Set(ByVal value As Spectrum.struct_Spectrum)
            tCLS.Spectrum = value
        End Set
    End Property

#End Region

#Region "ObjectColor"
    ''' <summary>
    ''' Parallel arrays, kept like ListLS and DSLS, for object reflectance tables named RIFLETT_
    ''' followed by the entry name.
    ''' </summary>
    Private Shared ListOS() As String
    Private Shared DSOS() As System.Data.DataSet

    ''' <summary>
    ''' Loads object reflectance tables the same way as GetAllDSLS: a "Handplot" row stays in the
    ''' list but gets no dataset.
    ''' </summary>
    Private Shared Sub GetAllDSOS()
        ' read object colors from the database
        Dim sQuery As String = "SELECT [RIFLETT_LIST].* FROM [RIFLETT_LIST]"
        Dim sID As String
        Dim DV As DataView = CVCDatabase.DoSelectQueryDataView(sQuery)
        Dim iCount As Integer = DV.Count
        Dim i As Integer

        ReDim ListOS(0 To iCount - 1)
        ReDim DSOS(0 To iCount - 1)
        For i = 0 To iCount - 1
            sID = DV(i)(1)
            If sID <> "Handplot" Then
                sQuery = "SELECT " & "[RIFLETT_" & Replace(sID, "]", "]]") & "].* FROM [RIFLETT_" & Replace(sID, "]", "]]") & "]"
            End If
            ListOS(i) = sID
            If sID <> "Handplot" Then
                DSOS(i) = CVCDatabase.DoSelectQuery(sQuery)
            End If
        Next
    End Sub

    Private Shared tCOS As struct_NonSelfluminousBody  ' user defined Object

    ''' <summary>
    ''' Pre-sizes the user-defined object spectrum to 801 points at 1 nm steps, as for the custom
    ''' light source.
    ''' </summary>
    Private Shared Sub InitializeCustomOS()

        Dim Count As Integer = 801

        tCOS = New struct_NonSelfluminousBody(Count)
        tCOS.Spectrum.WaveStep = 1
    End Sub

    ''' <summary>
    ''' The reference white is either the user-defined one ("Handplot") or the one found by name for
    ''' this observer. Its spectrum weights every reflectance sample.
    ''' </summary>
    Private Shared Function GetNonSelfluminousBody(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal sNonSelfluminousBody As String) As struct_NonSelfluminousBody
        Dim CMF As CMFCC.struct_CMF = CMFCC.CMF(sObserver)
        Dim RefWhite As ReferenceWhite.struct_ReferenceWhite
        If sReferenceWhite = "Handplot" Then
            RefWhite = ReferenceWhite.CustomReferenceWhite
        Else
            RefWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        End If
        Dim iLS As Integer = CVCDatabase.FindIDinList(ListOS, sNonSelfluminousBody)
        Dim DT As System.Data.DataTable
        Dim DV As DataView
        Dim iCount As Integer
        Dim iCountMax As Integer
        Dim i As Integer
        Dim j As Integer
        Dim iWL As Integer
        Dim fLSI As Single
        Dim sngXYZ As Single
        DT = New DataTable()
        DT = DSOS(iLS).Tables(0)
        DV = New DataView(DT)
        iCount = DV.Count
        ' iCountMax is set here, but the While loop below decides how many rows are read.
        If iCount > 421 Then
            iCountMax = 421
        Else
            iCountMax = iCount
        End If

        Dim sngX, sngY, sngZ, sngXZ, sngRIFL As Single
        Dim NonSelfluminousBody As New struct_NonSelfluminousBody(iCount)

        j = 0 : i = 0 : iWL = 0
        ' Table rows are stored 20 nm apart, so each row advances the CMF and reference white
        ' index by 20 while the row index advances by 1.
        NonSelfluminousBody.Spectrum.WaveStep = 20
        ' The test runs before the next row is read, so the first row at or above 700 is still
        ' included. For example, rows at 380, 400, ..., 700 would give 17 rows with j from 0 to
        ' 320.
        While iWL < 700
            iWL = DV(i)(1)
            NonSelfluminousBody.Spectrum.WaveLength(i) = iWL

            ' Reflectance is stored as a fraction in the table and is multiplied by 100 here, so
            ' 0.5 becomes 50.
            fLSI = DV(i)(2) * 100
            NonSelfluminousBody.Spectrum.Value(i) = fLSI
            If NonSelfluminousBody.Spectrum.Value(i) > NonSelfluminousBody.Spectrum.MaxValue Then _
                    NonSelfluminousBody.Spectrum.MaxValue = NonSelfluminousBody.Spectrum.Value(i)
            sngX = sngX + (CMF.Xcmf(j) * RefWhite.Spectrum.Value(j) * fLSI)
            sngY = sngY + (CMF.Ycmf(j) * RefWhite.Spectrum.Value(j) * fLSI)
            sngZ = sngZ + (CMF.Zcmf(j) * RefWhite.Spectrum.Value(j) * fLSI)
            ' This reference-white sum, which has no reflectance term, becomes the divisor for the
            ' normalization below.
            sngXZ = sngXZ + (CMF.Ycmf(j) * RefWhite.Spectrum.Value(j))
            j = j + 20
            i = i + 1
        End While

        ' The divisor is the reference white's weighted Y sum, so a perfect reflector comes out
        ' with Y = 100 and darker objects lower.
        sngX = sngX / sngXZ
        sngY = sngY / sngXZ
        sngZ = sngZ / sngXZ
        NonSelfluminousBody.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(sngX, sngY, sngZ)
        NonSelfluminousBody.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, sngX, sngY, sngZ)
        NonSelfluminousBody.RGBOS = ColorSpace.ConvertXYZToRGBMonitor(sObserver, sngX, sngY, sngZ)
        NonSelfluminousBody.ColorOS = System.Drawing.Color.FromArgb(NonSelfluminousBody.RGBOS.R, NonSelfluminousBody.RGBOS.G, NonSelfluminousBody.RGBOS.B)
        NonSelfluminousBody.FakedOS = NonSelfluminousBody.RGBOS.Faked
        Return NonSelfluminousBody
    End Function

    Public Shared ReadOnly Property NonSelfluminousBody(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal sNonSelfluminousBody As String) As struct_NonSelfluminousBody
        Get
            Return GetNonSelfluminousBody(sObserver, sReferenceWhite, sNonSelfluminousBody)
        End Get
    End Property

    ''' <summary>
    ''' Same calculation as the version above, but the caller supplies the reference white spectrum
    ''' directly instead of naming one. That spectrum must reach at least index j of the last row
    ''' read.
    ''' </summary>
    Private Shared Function GetNonSelfluminousBody(ByVal sObserver As String, ByVal ReferenceWhiteSpectrum As Spectrum.struct_Spectrum, ByVal sNonSelfluminousBody As String) As struct_NonSelfluminousBody
        Dim CMF As CMFCC.struct_CMF = CMFCC.CMF(sObserver)

        Dim iLS As Integer = CVCDatabase.FindIDinList(ListOS, sNonSelfluminousBody)
        Dim DT As System.Data.DataTable
        Dim DV As DataView
        Dim iCount As Integer
        Dim iCountMax As Integer
        Dim i As Integer
        Dim j As Integer
        Dim iWL As Integer
        Dim fLSI As Single
        Dim sngXYZ As Single

        DT = New DataTable()
        DT = DSOS(iLS).Tables(0)
        DV = New DataView(DT)
        iCount = DV.Count
        If iCount > 421 Then
            iCountMax = 421
        Else
            iCountMax = iCount
        End If

        Dim sngX As Single
        Dim sngY As Single
        Dim sngZ As Single
        Dim sngXZ As Single
        Dim sngRIFL As Single

        Dim NonSelfluminousBody As New struct_NonSelfluminousBody(iCount)

        ' The loop reads rows the same way as the named reference-white version: 20 nm per row,
        ' stopping after the first row at or above 700.
        j = 0 : i = 0 : iWL = 0
        NonSelfluminousBody.Spectrum.WaveStep = 20
        While iWL < 700
            iWL = DV(i)(1)
            NonSelfluminousBody.Spectrum.WaveLength(i) = iWL

            fLSI = DV(i)(2) * 100
            NonSelfluminousBody.Spectrum.Value(i) = fLSI
            If NonSelfluminousBody.Spectrum.Value(i) > NonSelfluminousBody.Spectrum.MaxValue Then _
                    NonSelfluminousBody.Spectrum.MaxValue = NonSelfluminousBody.Spectrum.Value(i)

            sngX = sngX + (CMF.Xcmf(j) * ReferenceWhiteSpectrum.Value(j) * fLSI)
            sngY = sngY + (CMF.Ycmf(j) * ReferenceWhiteSpectrum.Value(j) * fLSI)
            sngZ = sngZ + (CMF.Zcmf(j) * ReferenceWhiteSpectrum.Value(j) * fLSI)
            sngXZ = sngXZ + (CMF.Ycmf(j) * ReferenceWhiteSpectrum.Value(j))
            j = j + 20
            i = i + 1
        End While

        ' Normalized by the reference white's weighted Y sum, as in the named version.
        sngX = sngX / sngXZ
        sngY = sngY / sngXZ
        sngZ = sngZ / sngXZ
        NonSelfluminousBody.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(sngX, sngY, sngZ)
        NonSelfluminousBody.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, sngX, sngY, sngZ)
        NonSelfluminousBody.RGBOS = ColorSpace.ConvertXYZToRGBMonitor(sObserver, sngX, sngY, sngZ)
        NonSelfluminousBody.ColorOS = System.Drawing.Color.FromArgb(NonSelfluminousBody.RGBOS.R, NonSelfluminousBody.RGBOS.G, NonSelfluminousBody.RGBOS.B)
        NonSelfluminousBody.FakedOS = NonSelfluminousBody.RGBOS.Faked
        Return NonSelfluminousBody
    End Function

    Public Shared ReadOnly Property NonSelfluminousBody(ByVal sObserver As String, ByVal ReferenceWhiteSpectrum As Spectrum.struct_Spectrum, ByVal sNonSelfluminousBody As String) As struct_NonSelfluminousBody
        Get
            Return GetNonSelfluminousBody(sObserver, ReferenceWhiteSpectrum, sNonSelfluminousBody)
        End Get
    End Property

    ''' <summary>
    ''' Uses a caller-supplied reflectance curve. It is subsampled like the light source version and
    ''' summed at every index from 0 to 420 against the CMF and the reference white.
    ''' </summary>
    Private Shared Function GetNonSelfluminousBody(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal OSLI As Spectrum.struct_Spectrum) As struct_NonSelfluminousBody
        Dim CMF As CMFCC.struct_CMF
        CMF = CMFCC.CMF(sObserver)

        Dim SubsampledSpectrum As Spectrum.struct_Spectrum
        ' The curve is not multiplied by 100, so it must already be on the scale the database path
        ' produces, for example 50 for half reflectance.
        SubsampledSpectrum = Spectrum.SubsampleSpectrum(OSLI, 360, 780)
        Dim RefWhite As ReferenceWhite.struct_ReferenceWhite

        If sReferenceWhite = "Handplot" Then
            RefWhite = ReferenceWhite.CustomReferenceWhite
        Else
            RefWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        End If
        Dim iCount As Integer
        Dim i As Integer
        Dim iWL As Integer
        Dim fLSI As Single
        Dim sngX_Total As Single
        Dim sngXYZ As Single

        iCount = 421
        Dim sngX As Single
        Dim sngY As Single
        Dim sngZ As Single
        Dim sngXZ As Single
        Dim sngRIFL As Single

        ' The count of 421 only sizes a placeholder. Its spectrum is replaced by OSLI below.
        GetNonSelfluminousBody = New struct_NonSelfluminousBody(iCount)
        GetNonSelfluminousBody.Spectrum.WaveStep = 1

        For i = 0 To 421 - 1
            iWL = SubsampledSpectrum.WaveLength(i)
            fLSI = SubsampledSpectrum.Value(i)
            sngX = sngX + (CMF.Xcmf(i) * RefWhite.Spectrum.Value(i) * fLSI)
            sngY = sngY + (CMF.Ycmf(i) * RefWhite.Spectrum.Value(i) * fLSI)
            sngZ = sngZ + (CMF.Zcmf(i) * RefWhite.Spectrum.Value(i) * fLSI)
            sngXZ = sngXZ + (CMF.Ycmf(i) * RefWhite.Spectrum.Value(i))

        Next i

        ' The unsubsampled input curve is kept as the object's spectrum.
        GetNonSelfluminousBody.Spectrum = OSLI

        '##########################################
        sngX = sngX / sngXZ
        sngY = sngY / sngXZ
        sngZ = sngZ / sngXZ
        GetNonSelfluminousBody.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(sngX, sngY, sngZ)
        GetNonSelfluminousBody.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, sngX, sngY, sngZ)
        GetNonSelfluminousBody.RGBOS = ColorSpace.ConvertXYZToRGBMonitor(sObserver, sngX, sngY, sngZ)
        GetNonSelfluminousBody.ColorOS = System.Drawing.Color.FromArgb(GetNonSelfluminousBody.RGBOS.R, GetNonSelfluminousBody.RGBOS.G, GetNonSelfluminousBody.RGBOS.B)
        GetNonSelfluminousBody.FakedOS = GetNonSelfluminousBody.RGBOS.Faked
    End Function

    Public Shared ReadOnly Property NonSelfluminousBody(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal NonSelfluminousBodyLI As Spectrum.struct_Spectrum) As struct_NonSelfluminousBody
        'read NonSelfluminousBody from a Spectrum
        Get
            Return GetNonSelfluminousBody(sObserver, sReferenceWhite, NonSelfluminousBodyLI)
        End Get
    End Property

    ''' <summary>
    ''' Returns a copy of the stored Structure. Write changes back through the setter to keep them.
    ''' </summary>
    Public Shared Property CustomNonSelfluminousBody() As struct_NonSelfluminousBody
        Get
            Return tCOS
        End Get
        Set(ByVal value As struct_NonSelfluminousBody)
            tCOS = value
        End Set
    End Property

    ''' <summary>
    ''' Sets only the spectrum of the custom object. Its color fields stay as they were.
    ''' </summary>
    Public Shared Property CustomNonSelfluminousBodySpectrum() As Spectrum.struct_Spectrum
        Get
            Return tCOS.Spectrum
        End Get
        Set(ByVal value As Spectrum.struct_Spectrum)
            tCOS.Spectrum = value
        End Set
    End Property
#End Region

#Region "SpectrumDayLight5nm" ' 5nm von 380...780 -> 420values !!!! not the same than 5Nm DayLight !!! Open up the last field of DayLight5Nm-database 
    ''' <summary>
    ''' DSDL holds the raw DAYLIGHT dataset. GetSpectrumDayLight copies it into typed arrays.
    ''' </summary>
    Private Shared DSDL As System.Data.DataSet

    Private Shared Sub GetDayLightDS()
        ' read daylight components from the database
        Dim sQuery As String = "SELECT [DAYLIGHT].* FROM [DAYLIGHT]"
        DSDL = CVCDatabase.DoSelectQuery(sQuery)
    End Sub

    Private Shared tSpectrumDayLight As struct_SpectrumDayLight 'Spectrum380to780_5nm = ...5nm das zu 400Werte erhöht wurd

    ''' <summary>
    ''' Copies every row of DAYLIGHT into tSpectrumDayLight. Column 1 is the wavelength, and columns
    ''' 2 to 4 are the S0, S1 and S2 components.
    ''' </summary>
    Private Shared Sub GetSpectrumDayLight()

        Dim DT As New System.Data.DataTable
        DT = DSDL.Tables(0)
        Dim DV As New DataView(DT)
        Dim iCountAll As Integer = DV.Count
        Dim iCount As Integer
        Dim i As Integer
        Dim iWL As Integer
        Dim fS0, fS1, fS2 As Single

        If iCountAll > 421 Then
            iCount = 421
        Else
            iCount = iCountAll
        End If

        ' The arrays are sized to the full row count, so every row has a slot and the loop below
        ' never goes past them.
        tSpectrumDayLight = New struct_SpectrumDayLight(iCountAll)
        tSpectrumDayLight.WaveStep = 5

        For i = 0 To iCountAll - 1
            iWL = DV(i)(1)
            fS0 = DV(i)(2)
            fS1 = DV(i)(3)
            fS2 = DV(i)(4)
            tSpectrumDayLight.WaveLength(i) = iWL
            tSpectrumDayLight.S0(i) = fS0
            tSpectrumDayLight.S1(i) = fS1
            tSpectrumDayLight.S2(i) = fS2
        Next i
    End Sub


    ''' <summary>
    ''' The returned Structure is a copy, but its arrays are the same instances as in the shared
    ''' field.
    ''' </summary>
    Public Shared ReadOnly Property SpectrumDayLight() As struct_SpectrumDayLight
        Get
            Return tSpectrumDayLight
        End Get
    End Property
#End Region

#Region "SpectrumDayLight1nm" ' 1nm von 300nnm...830nm -> 531values !!!! not the same than 5Nm DayLight !!! Open up the last field of DayLight-database 
    Private Shared DSDL300 As System.Data.DataSet

    ''' <summary>
    ''' Same loading steps as GetDayLightDS, from the DAYLIGHT300 table.
    ''' </summary>
    Private Shared Sub GetDayLightDS300()
        ' read daylight components from the database
        Dim sQuery As String = "SELECT [DAYLIGHT300].* FROM [DAYLIGHT300]"
        DSDL300 = CVCDatabase.DoSelectQuery(sQuery)
    End Sub

    Private Shared tSpectrumDayLight300 As struct_SpectrumDayLight

    ''' <summary>
    ''' Copies DAYLIGHT300 with the same column layout and sizing as GetSpectrumDayLight, including
    ''' the stored WaveStep of 5.
    ''' </summary>
    Private Shared Sub GetSpectrumDayLight300()

        Dim DT As New System.Data.DataTable
        DT = DSDL300.Tables(0)
        Dim DV As New DataView(DT)
        Dim iCountAll As Integer = DV.Count
        Dim iCount As Integer
        Dim i As Integer
        Dim iWL As Integer
        Dim fS0, fS1, fS2 As Single

        If iCountAll > 421 Then
            iCount = 421
        Else
            iCount = iCountAll
        End If

        tSpectrumDayLight300 = New struct_SpectrumDayLight(iCountAll)
        tSpectrumDayLight300.WaveStep = 5

        For i = 0 To iCountAll - 1
            iWL = DV(i)(1)
            fS0 = DV(i)(2)
            fS1 = DV(i)(3)
            fS2 = DV(i)(4)
            tSpectrumDayLight300.WaveLength(i) = iWL
            tSpectrumDayLight300.S0(i) = fS0
            tSpectrumDayLight300.S1(i) = fS1
            tSpectrumDayLight300.S2(i) = fS2
        Next i
    End Sub

    Public Shared ReadOnly Property SpectrumDayLight300() As struct_SpectrumDayLight
        Get
            Return tSpectrumDayLight300
        End Get
    End Property
#End Region


    ''' <summary>
    ''' Opens the form without waiting. Show returns at once and the form keeps running beside the
    ''' caller.
    ''' </summary>
    Public Shared Sub ShowBlackBodyDaylight()
        Dim sFrm As New frmBlackbodyDaylight
        sFrm.Show()
    End Sub

#Region "SelfTransformingTiles"
    Private Shared ListSWT() As String
    Private Shared DSSWT() As System.Data.DataSet

    ''' <summary>
    ''' Unlike the light and object lists, no name is skipped here: every SWTILE_LIST row gets a
    ''' dataset from a table named SWTILE_ followed by the name.
    ''' </summary>
    Private Shared Sub GetAllDSSWT()
        ' read tiles from the database
        Dim sQuery As String = "SELECT [SWTILE_LIST].* FROM [SWTILE_LIST]"
        Dim sID As String
        Dim DV As DataView = CVCDatabase.DoSelectQueryDataView(sQuery)
        Dim iCount As Integer = DV.Count
        Dim i As Integer

        ReDim ListSWT(0 To iCount - 1)
        ReDim DSSWT(0 To iCount - 1)
        For i = 0 To iCount - 1
            sID = DV(i)(1)
            sQuery = "SELECT " & "[SWTILE_" & Replace(sID, "]", "]]") & "].* FROM [SWTILE_" & Replace(sID, "]", "]]") & "]"
            ListSWT(i) = sID
            DSSWT(i) = CVCDatabase.DoSelectQuery(sQuery)
        Next
    End Sub

    ''' <summary>
    ''' Tile colors always use a reference white looked up by name. No "Handplot" branch exists
    ''' here.
    ''' </summary>
    Private Shared Function GetSWTile(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal sSWTile As String) As struct_SWTile
        Dim CMF As CMFCC.struct_CMF = CMFCC.CMF(sObserver)
        Dim RefWhite As ReferenceWhite.struct_ReferenceWhite
        RefWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)

        Dim iLS As Integer = CVCDatabase.FindIDinList(ListSWT, sSWTile)
        Dim DT As System.Data.DataTable
        Dim DV As DataView
        Dim iCount As Integer
        Dim iCountMax As Integer
        Dim i As Integer
        Dim j As Integer
        Dim iWL As Integer
        Dim fSWT As Single
        Dim sngXYZ As Single
        DT = New DataTable()
        DT = DSSWT(iLS).Tables(0)
        DV = New DataView(DT)
        iCount = DV.Count
        If iCount > 421 Then
            iCountMax = 421
        Else
            iCountMax = iCount
        End If

        ' The spectrum arrays match the row count. The table needs at least 81 rows, because the
        ' loop reads indices 0 to 80.
        Dim SWTile As New struct_SWTile(iCount)

        SWTile.Spectrum.WaveStep = 5

        Dim sngX, sngY, sngZ, sngXZ As Single

        ' Tile rows are 5 nm apart. The CMF and reference white index starts at 20 and grows by 5
        ' per row, so the 81 rows use indices 20, 25, ..., 420.
        j = 20 : i = 0
        While i <= 80
            iWL = DV(i)(1)
            SWTile.Spectrum.WaveLength(i) = iWL
            ' Reflectance is multiplied by 100, as for object colors, so a perfect reflector gives
            ' Y = 100 after normalization.
            fSWT = DV(i)(2) * 100
            SWTile.Spectrum.Reflection(i) = fSWT
            If SWTile.Spectrum.Reflection(i) > SWTile.Spectrum.MaxReflection Then _
                    SWTile.Spectrum.MaxReflection = SWTile.Spectrum.Reflection(i)

            sngX = sngX + (CMF.Xcmf(j) * RefWhite.Spectrum.Value(j) * fSWT)
            sngY = sngY + (CMF.Ycmf(j) * RefWhite.Spectrum.Value(j) * fSWT)
            sngZ = sngZ + (CMF.Zcmf(j) * RefWhite.Spectrum.Value(j) * fSWT)
            sngXZ = sngXZ + (CMF.Ycmf(j) * RefWhite.Spectrum.Value(j))
            j = j + 5
            i = i + 1
        End While

        ' Normalized by the reference white's weighted Y sum, as for non-self-luminous bodies.
        sngX = sngX / sngXZ
        sngY = sngY / sngXZ
        sngZ = sngZ / sngXZ

        SWTile.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(sngX, sngY, sngZ)
        SWTile.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, sngX, sngY, sngZ)
        SWTile.RGBSWT = ColorSpace.ConvertXYZToRGBMonitor(sObserver, sngX, sngY, sngZ)
        SWTile.ColorSWT = System.Drawing.Color.FromArgb(SWTile.RGBSWT.R, SWTile.RGBSWT.G, SWTile.RGBSWT.B)
        SWTile.FakedSWT = SWTile.RGBSWT.Faked
        Return SWTile
    End Function

    Public Shared ReadOnly Property SWTile(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal sSWTile As String) As struct_SWTile
        Get
            Return GetSWTile(sObserver, sReferenceWhite, sSWTile)
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Returns the shared array itself, not a copy. Changing an element changes the names that
    ''' lookups search.
    ''' </summary>
    Public Shared ReadOnly Property ListLightSource() As String()
        Get
            Return ListLS
        End Get
    End Property

    ''' <summary>
    ''' Returns the shared object name array itself, including any "Handplot" entry.
    ''' </summary>
    Public Shared ReadOnly Property ListNonSelfluminousBody() As String()
        Get
            Return ListOS
        End Get
    End Property

    ''' <summary>
    ''' Returns the shared tile name array. Every entry in it has a loaded dataset.
    ''' </summary>
    Public Shared ReadOnly Property ListSWTile() As String()
        Get
            Return ListSWT
        End Get
    End Property
End Class
