''' <summary>
''' Loads a set of named colour-matching-function tables from the database into shared per-observer
''' structures, then derives per-wavelength chromaticity coordinates and display colours from them.
''' initializeCMFCC must run before either read-only property is used, and it loads every CMF table
''' before building any diagram, because the diagram builder reads those shared CMF arrays. Each
''' observer is picked by an exact string in a Select Case, and the same seven strings recur in
''' every method. An unknown string leads to an empty query in the loader, an empty diagram that is
''' never stored, and a default structure from the properties. SaveCMF writes any CMF structure out
''' as plain text.
''' </summary>
Public Class CMFCC
#Region "Structure Define"
    ''' <summary>
    ''' One observer's table, held as four parallel arrays indexed by table row, plus the per-column
    ''' maximum and a wavelength step.
    ''' </summary>
    Public Structure struct_CMF
        Dim WaveLength() As Integer
        Dim Xcmf() As Single
        Dim Ycmf() As Single
        Dim Zcmf() As Single
        Dim WaveStep As Integer
        Dim MaxXcmf As Single
        Dim MaxYcmf As Single
        Dim MaxZcmf As Single
        ''' <summary>
        ''' Sizes every array to iLength elements, indexed 0 to iLength-1, so an argument of 0 gives
        ''' empty arrays rather than Nothing. The parameterless form, used by the CMF property for
        ''' unknown observers, leaves all arrays Nothing.
        ''' </summary>
        Public Sub New(ByVal iLength As Integer)
            iLength -= 1
            ReDim Me.WaveLength(0 To iLength)
            ReDim Me.Xcmf(0 To iLength)
            ReDim Me.Ycmf(0 To iLength)
            ReDim Me.Zcmf(0 To iLength)
        End Sub
    End Structure

    ''' <summary>
    ''' Chromaticity coordinates and a display colour for each wavelength index, all four arrays the
    ''' same length.
    ''' </summary>
    Public Structure struct_ChromaticityDiagram
        Dim xcc() As Single
        Dim ycc() As Single
        Dim zcc() As Single
        Dim Colorcc() As System.Drawing.Color
        Public Sub New(ByVal iLength As Integer)
            iLength -= 1
            ReDim Me.xcc(0 To iLength)
            ReDim Me.ycc(0 To iLength)
            ReDim Me.zcc(0 To iLength)
            ReDim Me.Colorcc(0 To iLength)
        End Sub
    End Structure
#End Region

#Region "Declare Variables"
    Private Shared DataSetXYZcmf As DataSet
    ''' <summary>
    ''' Per-observer CMF tables, filled by GetCMF. They stay default, with Nothing arrays, until
    ''' initializeCMFCC runs.
    ''' </summary>
    Private Shared CMFCIE31, CMFCIE64, CMFCIESDO31, CMFCIESDO64, CMFVOSXYZ, CMFSS2XYZ, CMFSS10XYZ As struct_CMF
    ''' <summary>
    ''' Per-observer diagrams, filled by GetChromaticityDiagram from the matching CMF field above.
    ''' </summary>
    Private Shared CDCIE31, CDCIE64, CDCIESDO31, CDCIESDO64, CDVOSXYZ, CDSS2XYZ, CDSS10XYZ As struct_ChromaticityDiagram
#End Region

    ''' <summary>
    ''' The order matters: all seven GetCMF calls come first because each GetChromaticityDiagram
    ''' call reads the CMF field that GetCMF filled for the same observer.
    ''' </summary>
    Public Shared Sub initializeCMFCC()
        GetCMF("CIE '31")
        GetCMF("CIE '64")
        GetCMF("CIE SDO '31")
        GetCMF("CIE SDO '64")
        GetCMF("VOS XYZ")
        GetCMF("SS2 XYZ")
        GetCMF("SS10 XYZ")

        GetChromaticityDiagram("CIE '31")
        GetChromaticityDiagram("CIE '64")
        GetChromaticityDiagram("CIE SDO '31")
        GetChromaticityDiagram("CIE SDO '64")
        GetChromaticityDiagram("VOS XYZ")
        GetChromaticityDiagram("SS2 XYZ")
        GetChromaticityDiagram("SS10 XYZ")
    End Sub

#Region "Get & Set CMF"
    ''' <summary>
    ''' Reads one observer's table row by row, tracks the column maxima, and stores copies of the
    ''' arrays in that observer's shared field.
    ''' </summary>
    Private Shared Sub GetCMF(ByVal sObserver As String)
        Dim sQuery As String
        Select Case sObserver
            Case "CIE '31"
                sQuery = "SELECT [CMF CIE31].* FROM [CMF CIE31]"
            Case "CIE '64"
                sQuery = "SELECT [CMF CIE64].* FROM [CMF CIE64]"
            Case "CIE SDO '31"
                sQuery = "SELECT [CMF SDO31].* FROM [CMF SDO31]"
            Case "CIE SDO '64"
                sQuery = "SELECT [CMF SDO64].* FROM [CMF SDO64]"
            Case "VOS XYZ"
                sQuery = "SELECT [CMF VOS XYZ].* FROM [CMF VOS XYZ]"
            Case "SS2 XYZ"
                sQuery = "SELECT [CMF SS2 XYZ].* FROM [CMF SS2 XYZ]"
            Case "SS10 XYZ"
                sQuery = "SELECT [CMF SS10 XYZ].* FROM [CMF SS10 XYZ]"
            Case Else
                sQuery = ""
        End Select
        ' The row count of this view sets the length of every array, so each table row becomes one
        ' array element.
        Dim dvSummary As DataView = CVCDatabase.DoSelectQueryDataView(sQuery)
        Dim i, iLength As Integer
        iLength = dvSummary.Count

        Dim CMFs As New struct_CMF(iLength)
        With CMFs
            ' WaveStep is fixed at 1 here and is not worked out from the wavelengths read.
            .WaveStep = 1
            ' The maxima start at 0, so a column whose values are all zero or negative keeps a
            ' maximum of 0.
            .MaxXcmf = 0
            .MaxYcmf = 0
            .MaxZcmf = 0
        End With
        For i = 0 To iLength - 1
            ' Columns 1 to 4 are read as wavelength, X, Y and Z, and column 0 is not read. The
            ' cells are converted to Integer and Single implicitly.
            CMFs.WaveLength(i) = dvSummary(i)(1)
            CMFs.Xcmf(i) = dvSummary(i)(2)
            CMFs.Ycmf(i) = dvSummary(i)(3)
            CMFs.Zcmf(i) = dvSummary(i)(4)
            If CMFs.Xcmf(i) > CMFs.MaxXcmf Then CMFs.MaxXcmf = CMFs.Xcmf(i)
            If CMFs.Ycmf(i) > CMFs.MaxYcmf Then CMFs.MaxYcmf = CMFs.Ycmf(i)
            If CMFs.Zcmf(i) > CMFs.MaxZcmf Then CMFs.MaxZcmf = CMFs.Zcmf(i)
        Next

        '----------------- Cap nhat gia tri bien toan cuc-------------------
        Select Case sObserver
            Case "CIE '31"
                With CMFCIE31
                    ' Clone returns Object, so these assignments depend on implicit conversion
                    ' back to the array type. The shared field gets its own arrays, separate from
                    ' the local ones.
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
            Case "CIE '64"
                With CMFCIE64
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
            Case "CIE SDO '31"
                With CMFCIESDO31
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
            Case "CIE SDO '64"
                With CMFCIESDO64
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
            Case "VOS XYZ"
                With CMFVOSXYZ
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
            Case "SS2 XYZ"
                With CMFSS2XYZ
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
            Case "SS10 XYZ"
                With CMFSS10XYZ
                    .WaveLength = CMFs.WaveLength.Clone
                    .Xcmf = CMFs.Xcmf.Clone
                    .Ycmf = CMFs.Ycmf.Clone
                    .Zcmf = CMFs.Zcmf.Clone
                    .MaxXcmf = CMFs.MaxXcmf
                    .MaxYcmf = CMFs.MaxYcmf
                    .MaxZcmf = CMFs.MaxZcmf
                    .WaveStep = CMFs.WaveStep
                End With
        End Select
        dvSummary = Nothing
    End Sub

    ''' <summary>
    ''' Returns a copy of the stored structure, but the copy's array fields point to the same arrays
    ''' as the shared field, so changing an element changes the stored table. An unknown observer
    ''' gets a structure whose arrays are Nothing and whose maxima are 0.
    ''' </summary>
    Public Shared ReadOnly Property CMF(ByVal sObserver As String) As struct_CMF
        Get
            Select Case sObserver
                Case "CIE '31"
                    CMF = CMFCIE31
                Case "CIE '64"
                    CMF = CMFCIE64
                Case "CIE SDO '31"
                    CMF = CMFCIESDO31
                Case "CIE SDO '64"
                    CMF = CMFCIESDO64
                Case "VOS XYZ"
                    CMF = CMFVOSXYZ
                Case "SS2 XYZ"
                    CMF = CMFSS2XYZ
                Case "SS10 XYZ"
                    CMF = CMFSS10XYZ
                Case Else
                    CMF = New struct_CMF()
            End Select
        End Get
    End Property

#End Region

#Region "Get ChromaticityDiagram"
    ''' <summary>
    ''' Turns the observer's X, Y and Z values into chromaticity coordinates and a screen colour for
    ''' each wavelength, then stores the result in the observer's shared diagram field. GetCMF must
    ''' already have run for that observer.
    ''' </summary>
    Private Shared Sub GetChromaticityDiagram(ByVal sObserver As String)
        Dim xcmf(), ycmf(), zcmf() As Single
        Dim WLStart, WLEnd As Integer
        Select Case sObserver
            Case "CIE '31"
                xcmf = CMFCIE31.Xcmf.Clone
                ycmf = CMFCIE31.Ycmf.Clone
                zcmf = CMFCIE31.Zcmf.Clone
                WLStart = 360
                WLEnd = 780
            Case "CIE '64"
                xcmf = CMFCIE64.Xcmf.Clone
                ycmf = CMFCIE64.Ycmf.Clone
                zcmf = CMFCIE64.Zcmf.Clone
                WLStart = 360
                WLEnd = 780
            Case "CIE SDO '31"
                xcmf = CMFCIESDO31.Xcmf.Clone
                ycmf = CMFCIESDO31.Ycmf.Clone
                zcmf = CMFCIESDO31.Zcmf.Clone
                WLStart = 360
                WLEnd = 830
            Case "CIE SDO '64"
                xcmf = CMFCIESDO64.Xcmf.Clone
                ycmf = CMFCIESDO64.Ycmf.Clone
                zcmf = CMFCIESDO64.Zcmf.Clone
                WLStart = 360
                WLEnd = 830
            Case "VOS XYZ"
                xcmf = CMFVOSXYZ.Xcmf.Clone
                ycmf = CMFVOSXYZ.Ycmf.Clone
                zcmf = CMFVOSXYZ.Zcmf.Clone
                WLStart = 390
                WLEnd = 830
            Case "SS2 XYZ"
                xcmf = CMFSS2XYZ.Xcmf.Clone
                ycmf = CMFSS2XYZ.Ycmf.Clone
                zcmf = CMFSS2XYZ.Zcmf.Clone
                WLStart = 390
                WLEnd = 830
            Case "SS10 XYZ"
                xcmf = CMFSS10XYZ.Xcmf.Clone
                ycmf = CMFSS10XYZ.Ycmf.Clone
                zcmf = CMFSS10XYZ.Zcmf.Clone
                WLStart = 390
                WLEnd = 830
            Case Else
                xcmf = Nothing
                ycmf = Nothing
                zcmf = Nothing
        End Select
        Dim idx1, idx2, idx3 As Integer
        ' Array index i is treated as wavelength 360+i, so the CMF arrays must start at 360 with a
        ' step of 1. A start of 390 therefore begins the loop at index 30.
        If WLStart = 360 Then
            idx1 = 0
        ElseIf WLStart = 390 Then
            idx1 = 30
        End If
        ' Unknown observers leave WLStart and WLEnd at 0, so both indices stay 0. The diagram is
        ' then built with empty arrays, the loop body never runs, and the Nothing arrays are never
        ' read.
        If WLEnd = 780 Then
            idx2 = 421
        ElseIf WLEnd = 830 Then
            idx2 = 471
        End If
        ' Count of wavelengths from 360 to the end inclusive, e.g. an end of 780 gives 421 and an
        ' end of 830 gives 471.
        idx3 = idx2
        ' The arrays cover indices 0 to idx3-1 even when the loop starts at 30, so for the 390
        ' observers entries 0 to 29 keep 0 and a default Color.
        Dim ChromaticityDiagram As New struct_ChromaticityDiagram(idx3)
        Dim sColorPoint As System.Drawing.Color
        Dim RGBColorPoint As ColorSpace.struct_RGB
        ' The CMF arrays must hold at least idx3 elements; for example, an end of 830 reads
        ' indices up to 470.
        For idx = idx1 To idx3 - 1
            ' Each coordinate is that component divided by X+Y+Z, so the three always add up to 1.
            ' For example, X=1, Y=2, Z=1 gives 0.25, 0.5 and 0.25. With Single values a zero sum
            ' gives NaN rather than an exception.
            ChromaticityDiagram.xcc(idx) = xcmf(idx) / (xcmf(idx) + ycmf(idx) + zcmf(idx))
            ChromaticityDiagram.ycc(idx) = ycmf(idx) / (xcmf(idx) + ycmf(idx) + zcmf(idx))
            ChromaticityDiagram.zcc(idx) = zcmf(idx) / (xcmf(idx) + ycmf(idx) + zcmf(idx))
            ' The colour comes from the unscaled X, Y and Z, not from the normalised coordinates,
            ' and the observer name is passed on to the conversion.
            RGBColorPoint = ColorSpace.ConvertXYZToRGBMonitor(sObserver, xcmf(idx), ycmf(idx), zcmf(idx))
            ' CInt rounds each channel to the nearest integer, with halves going to the even
            ' value. FromArgb throws if any channel falls outside 0 to 255.
            sColorPoint = Color.FromArgb(CInt(RGBColorPoint.R), CInt(RGBColorPoint.G), CInt(RGBColorPoint.B))
            ChromaticityDiagram.Colorcc(idx) = sColorPoint
        Next

        '----------------- Cap nhat gia tri bien toan cuc---------------------
        Select Case sObserver
            Case "CIE '31"
                With CDCIE31
                    ' Copies are stored, so the shared diagram does not share arrays with the
                    ' local ChromaticityDiagram.
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
            Case "CIE '64"
                With CDCIE64
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
            Case "CIE SDO '31"
                With CDCIESDO31
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
            Case "CIE SDO '64"
                With CDCIESDO64
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
            Case "VOS XYZ"
                With CDVOSXYZ
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
            Case "SS2 XYZ"
                With CDSS2XYZ
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
            Case "SS10 XYZ"
                With CDSS10XYZ
                    .xcc = ChromaticityDiagram.xcc.Clone
                    .ycc = ChromaticityDiagram.ycc.Clone
                    .zcc = ChromaticityDiagram.zcc.Clone
                    .Colorcc = ChromaticityDiagram.Colorcc.Clone
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Like the CMF property, this returns the stored arrays by reference inside a copied
    ''' structure. Before initialisation, or for an unknown name, the arrays are Nothing.
    ''' </summary>
    Public Shared ReadOnly Property ChromaticityDiagram(ByVal sObserver As String) As struct_ChromaticityDiagram
        Get
            Select Case sObserver
                Case "CIE '31"
                    ChromaticityDiagram = CDCIE31
                Case "CIE '64"
                    ChromaticityDiagram = CDCIE64
                Case "CIE SDO '31"
                    ChromaticityDiagram = CDCIESDO31
                Case "CIE SDO '64"
                    ChromaticityDiagram = CDCIESDO64
                Case "VOS XYZ"
                    ChromaticityDiagram = CDVOSXYZ
                Case "SS2 XYZ"
                    ChromaticityDiagram = CDSS2XYZ
                Case "SS10 XYZ"
                    ChromaticityDiagram = CDSS10XYZ
                Case Else
                    ChromaticityDiagram = New struct_ChromaticityDiagram()
            End Select
        End Get
    End Property
#End Region

#Region "Save CMF To File"
    ''' <summary>
    ''' Writes the row count on the first line, then one line per row in the form wavelength , X , Y
    ''' , Z. Numbers are turned into text with the current culture's format.
    ''' </summary>
    Public Shared Sub SaveCMF(ByVal sSaveFilePath As String, ByVal CMFs As struct_CMF)
        ' File number 2 is fixed, so it must not already be open elsewhere, or FileOpen throws.
        ' OpenMode.Output replaces any existing file.
        FileOpen(2, sSaveFilePath, OpenMode.Output)
        Dim sTempData As String
        Dim idx, iLength As Integer
        ' The count comes from WaveLength alone, so Xcmf, Ycmf and Zcmf must be at least as long.
        ' If WaveLength is Nothing, reading its Length throws before anything is written.
        iLength = CMFs.WaveLength.Length
        ' Trim converts the count to a string with no padding, so the first line holds just the
        ' number.
        PrintLine(2, Trim(iLength))
        For idx = 0 To iLength - 1
            sTempData = CMFs.WaveLength(idx) & " , " & CMFs.Xcmf(idx) & " , " & CMFs.Ycmf(idx) & " , " & CMFs.Zcmf(idx)
            PrintLine(2, sTempData)
        Next
        FileClose(2)
    End Sub

#End Region

End Class
