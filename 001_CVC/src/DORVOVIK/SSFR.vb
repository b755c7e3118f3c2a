' Loads cone spectral sensitivity tables for three observers from the database and derives
' per-wavelength cone chromaticity coordinates from each observer's XYZ color matching functions.
' InitializeSSFR runs GetSS for every observer before any GetFRF. The reason is that GetFRF clones
' the arrays GetSS stores, and cloning a Nothing array throws. Results live in shared structure
' fields keyed by the strings "VOS LMS", "SS2 LMS" and "SS10 LMS", and the two properties only
' return them. Before initialization, the properties yield default structures whose arrays are
' Nothing.
Imports CVC
Namespace Global.DORVOVIK
Public Class SSFR

#Region "Structures"
    'Structure to hold the Spectral Sensitives of the LMS cone
    Public Structure struct_SS
        Public WaveLength() As Integer
        Public Lss() As Single
        Public Mss() As Single
        Public Sss() As Single
        Public WaveStep As Integer
        Public MaxLss As Single
        Public MaxMss As Single
        Public MaxSss As Single

        ''' <summary>
        ''' ReDim takes an upper bound, not a count, so the length is decremented first: New
        ''' struct_SS(5) gives arrays indexed 0 to 4, and a length of 0 gives empty arrays.
        ''' </summary>
        Public Sub New(ByVal iLength As Integer)
            iLength -= 1
            ReDim WaveLength(iLength)
            ReDim Lss(iLength)
            ReDim Mss(iLength)
            ReDim Sss(iLength)
        End Sub
    End Structure

    'Structure to hold the Fundamental Reference Frames
    Public Structure struct_FRF
        Public lcc() As Single
        Public mcc() As Single
        Public scc() As Single
        ''' <summary>
        ''' Uses the same decrement as struct_SS, so each array holds exactly iLength elements.
        ''' </summary>
        Public Sub New(ByVal iLength As Integer)
            iLength -= 1
            ReDim lcc(iLength)
            ReDim mcc(iLength)
            ReDim scc(iLength)
        End Sub
    End Structure
#End Region

#Region "Variables and Properties"
    Private Shared DataSetSS As DataSet

    Private Shared SSVOS, SSSS2, SSSS10 As struct_SS
    Private Shared FRFVOS, FRFSS2, FRFSS10 As struct_FRF

    'Properties to hold the Spectral Sensitives of the LMS Cone
    Public Shared ReadOnly Property SpectralSensitivities(ByVal sObserver As String) As struct_SS
        Get
            ' The key match is exact and case-sensitive. An unrecognized key returns Nothing,
            ' which for a structure is a default instance with Nothing arrays and zero maxima
            ' rather than a null reference.
            Select Case sObserver
                Case "VOS LMS" : Return SSVOS
                Case "SS2 LMS" : Return SSSS2
                Case "SS10 LMS" : Return SSSS10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

    'Properties to hold the Fundamental Reference Frames of the LMS Cone
    Public Shared ReadOnly Property FundamentalReferenceFrame(ByVal sObserver As String)
        Get
            Select Case sObserver
                Case "VOS LMS" : Return FRFVOS
                Case "SS2 LMS" : Return FRFSS2
                Case "SS10 LMS" : Return FRFSS10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property
#End Region

#Region "Functions"
    'Function to initialize A spectral sensitivities
    'Reads the Spectral sensitivities of the LMS's Cone that has been included in the database.
    Public Shared Sub InitializeSSFR()
        ' All three GetSS calls must come before the GetFRF calls, because GetFRF reads the SS
        ' arrays that GetSS fills.
        GetSS("VOS LMS")
        GetSS("SS2 LMS")
        GetSS("SS10 LMS")
        GetFRF("VOS LMS")
        GetFRF("SS2 LMS")
        GetFRF("SS10 LMS")
    End Sub

    'Get the Spectral sensitivities of the Cone LMS from the database
    Private Shared Sub GetSS(ByVal sObserver As String)
        Dim sQuery As String = ""
        Dim Dataview As DataView
        Dim lLength As Integer
        Dim SpectralSensitivities As struct_SS
        Dim lPoint As Integer

        Select Case sObserver
            Case "VOS LMS"
                sQuery = "SELECT [CMF VOS LMS].* FROM [CMF VOS LMS]"
            Case "SS2 LMS"
                sQuery = "SELECT [CMF SS2 LMS].* FROM [CMF SS2 LMS]"
            Case "SS10 LMS"
                sQuery = "SELECT [CMF SS10 LMS].* FROM [CMF SS10 LMS]"
        End Select

        ' Column 0 of each row is never read. Columns 1 to 4 are taken as wavelength, L, M and S.
        Dataview = CVCDatabase.DoSelectQueryDataView(sQuery)

        lLength = Dataview.Count
        ' The arrays are sized to the row count, so the table's row order becomes the array order;
        ' rows are not sorted by wavelength here.
        SpectralSensitivities = New struct_SS(lLength)
        ' WaveStep is fixed at 1 whatever wavelengths the rows actually hold.
        SpectralSensitivities.WaveStep = 1
        ' The maxima start at 0, so a column whose values are all negative reports a maximum of 0.
        SpectralSensitivities.MaxLss = 0
        SpectralSensitivities.MaxMss = 0
        SpectralSensitivities.MaxSss = 0

        For lPoint = 0 To lLength - 1
            SpectralSensitivities.WaveLength(lPoint) = CType(Dataview.Item(lPoint).Item(1), Integer)
            SpectralSensitivities.Lss(lPoint) = CType(Dataview.Item(lPoint).Item(2), Single)
            SpectralSensitivities.Mss(lPoint) = CType(Dataview.Item(lPoint).Item(3), Single)
            SpectralSensitivities.Sss(lPoint) = CType(Dataview.Item(lPoint).Item(4), Single)

            If SpectralSensitivities.Lss(lPoint) > SpectralSensitivities.MaxLss Then SpectralSensitivities.MaxLss = SpectralSensitivities.Lss(lPoint)
            If SpectralSensitivities.Mss(lPoint) > SpectralSensitivities.MaxMss Then SpectralSensitivities.MaxMss = SpectralSensitivities.Mss(lPoint)
            If SpectralSensitivities.Sss(lPoint) > SpectralSensitivities.MaxSss Then SpectralSensitivities.MaxSss = SpectralSensitivities.Sss(lPoint)
        Next

        Select Case sObserver
            Case "VOS LMS"
                ' Cloning gives each shared field its own arrays, independent of the local
                ' structure.
                SSVOS.WaveLength = CType(SpectralSensitivities.WaveLength.Clone(), Integer())
                SSVOS.Lss = CType(SpectralSensitivities.Lss.Clone(), Single())
                SSVOS.Mss = CType(SpectralSensitivities.Mss.Clone(), Single())
                SSVOS.Sss = CType(SpectralSensitivities.Sss.Clone(), Single())
                SSVOS.WaveStep = SpectralSensitivities.WaveStep
                SSVOS.MaxLss = SpectralSensitivities.MaxLss
                SSVOS.MaxMss = SpectralSensitivities.MaxMss
                SSVOS.MaxSss = SpectralSensitivities.MaxSss
            Case "SS2 LMS"
                SSSS2.WaveLength = CType(SpectralSensitivities.WaveLength.Clone(), Integer())
                SSSS2.Lss = CType(SpectralSensitivities.Lss.Clone(), Single())
                SSSS2.Mss = CType(SpectralSensitivities.Mss.Clone(), Single())
                SSSS2.Sss = CType(SpectralSensitivities.Sss.Clone(), Single())
                SSSS2.WaveStep = SpectralSensitivities.WaveStep
                SSSS2.MaxLss = SpectralSensitivities.MaxLss
                SSSS2.MaxMss = SpectralSensitivities.MaxMss
                SSSS2.MaxSss = SpectralSensitivities.MaxSss
            Case "SS10 LMS"
                SSSS10.WaveLength = CType(SpectralSensitivities.WaveLength.Clone(), Integer())
                SSSS10.Lss = CType(SpectralSensitivities.Lss.Clone(), Single())
                SSSS10.Mss = CType(SpectralSensitivities.Mss.Clone(), Single())
                SSSS10.Sss = CType(SpectralSensitivities.Sss.Clone(), Single())
                SSSS10.WaveStep = SpectralSensitivities.WaveStep
                SSSS10.MaxLss = SpectralSensitivities.MaxLss
                SSSS10.MaxMss = SpectralSensitivities.MaxMss
                SSSS10.MaxSss = SpectralSensitivities.MaxSss
        End Select
    End Sub

    'Compute the Fundamental Reference Frames of the LMS Cone
    Private Shared Sub GetFRF(ByVal sObserver As String)
        ' Converts each observer's XYZ color matching functions into cone responses per sample
        ' point, then normalizes them to the chromaticity coordinates that
        ' FundamentalReferenceFrame serves.
        Dim CMFArray As New CMFCC.struct_CMF

        Dim SSLss(), SSMss(), SSSss() As Single
        Dim lStartWavelength, lEndWavelength As Integer
        Dim lLength As Integer
        Dim lPoint As Integer

        Dim lbb, mbb, sbb As Single
        Dim lcc, mcc, scc As Single
        Dim pp, qq, rr As Single

        Dim FRF As struct_FRF

        Select Case sObserver
            Case "VOS LMS"
                CMFArray = CMFCC.CMF("VOS XYZ")
                lStartWavelength = 390
                lEndWavelength = 780
            Case "SS2 LMS"
                CMFArray = CMFCC.CMF("SS2 XYZ")
                lStartWavelength = 390
                lEndWavelength = 780
            Case "SS10 LMS"
                CMFArray = CMFCC.CMF("SS10 XYZ")
                lStartWavelength = 390
                lEndWavelength = 780
        End Select

        ' This read of SSVOS, SSSS2 or SSSS10 requires the matching GetSS call to have run
        ' already, which InitializeSSFR guarantees.
        Select Case sObserver
            Case "VOS LMS"
                CMFArray = CMFCC.CMF("VOS XYZ")
                SSLss = CType(SSVOS.Lss.Clone, Single())
                SSMss = CType(SSVOS.Mss.Clone, Single())
                SSSss = CType(SSVOS.Sss.Clone, Single())
                lStartWavelength = 390
                lEndWavelength = 780
            Case "SS2 LMS"
                CMFArray = CMFCC.CMF("SS2 XYZ")
                SSLss = CType(SSSS2.Lss.Clone, Single())
                SSMss = CType(SSSS2.Mss.Clone, Single())
                SSSss = CType(SSSS2.Sss.Clone, Single())
                lStartWavelength = 390
                lEndWavelength = 780
            Case "SS10 LMS"
                CMFArray = CMFCC.CMF("SS10 XYZ")
                SSLss = CType(SSSS10.Lss.Clone, Single())
                SSMss = CType(SSSS10.Mss.Clone, Single())
                SSSss = CType(SSSS10.Sss.Clone, Single())
                lStartWavelength = 390
                lEndWavelength = 780
            Case Else
                SSLss = Nothing
                SSMss = Nothing
                SSSss = Nothing
        End Select

        ' The output length follows the CMF sample count from CMFCC, not the number of rows GetSS
        ' read.
        lLength = (CMFArray.Xcmf.Length)
        FRF = New struct_FRF(lLength)

        For lPoint = 0 To lLength - 1
            Select Case sObserver
                Case "VOS LMS"
                    ' VOS uses a single linear map from X, Y and Z to L, M and S responses. The S
                    ' response depends only on Z.
                    lbb = 0.15516 * (CMFArray.Xcmf(lPoint)) + 0.54308 * (CMFArray.Ycmf(lPoint)) - 0.03287 * (CMFArray.Zcmf(lPoint))
                    mbb = -0.15516 * (CMFArray.Xcmf(lPoint)) + 0.45692 * (CMFArray.Ycmf(lPoint)) + 0.03287 * (CMFArray.Zcmf(lPoint))
                    sbb = 0.01608 * (CMFArray.Zcmf(lPoint))
                Case "SS2 LMS"
                    ' SS2 and SS10 take two stages: a linear map from XYZ to pp, qq and rr, then a
                    ' separate scale factor per cone.
                    pp = 0.21057582 * CMFArray.Xcmf(lPoint) + 0.85509764 * CMFArray.Ycmf(lPoint) - 0.03969827 * CMFArray.Zcmf(lPoint)
                    qq = -0.41707637 * CMFArray.Xcmf(lPoint) + 1.1772611 * CMFArray.Ycmf(lPoint) + 0.07862825 * CMFArray.Zcmf(lPoint)
                    rr = 0.51683501 * CMFArray.Zcmf(lPoint)

                    lbb = 0.68990272 * pp
                    mbb = 0.34832189 * qq
                    sbb = 0.03710971 * rr
                Case "SS10 LMS"
                    ' CSng narrows each Double-precision expression back to Single before it is
                    ' stored.
                    pp = CSng(0.21701045 * CMFArray.Xcmf(lPoint) + 0.83573367 * CMFArray.Ycmf(lPoint) - 0.0435106 * CMFArray.Zcmf(lPoint))
                    qq = CSng(-0.42997951 * CMFArray.Xcmf(lPoint) + 1.20388946 * CMFArray.Ycmf(lPoint) + 0.0862109 * CMFArray.Zcmf(lPoint))
                    rr = CSng(0.46579234 * CMFArray.Zcmf(lPoint))

                    lbb = CSng(0.69283932 * pp)
                    mbb = CSng(0.34967567 * qq)
                    sbb = CSng(0.0554786 * rr)
            End Select

            ' Both L and S are divided by L+M, so lcc+mcc is exactly 1 and scc is relative to L+M.
            ' For example, lbb=0.3, mbb=0.1 and sbb=0.02 give a sum of 0.4, so lcc=0.75, mcc=0.25
            ' and scc=0.05. If lbb+mbb is zero, Single division produces NaN or infinity instead
            ' of throwing.
            lcc = lbb / (lbb + mbb)
            scc = sbb / (lbb + mbb)
            ' mcc is derived from lcc rather than from mbb, so the pair always sums to 1 even
            ' after rounding.
            mcc = (1 - lcc)

            FRF.lcc(lPoint) = lcc
            FRF.mcc(lPoint) = mcc
            FRF.scc(lPoint) = scc
        Next

        Select Case sObserver
            Case "VOS LMS"
                ' Clones are stored so that each observer's shared FRF arrays are separate from
                ' the local working structure.
                FRFVOS.lcc = CType(FRF.lcc.Clone, Single())
                FRFVOS.mcc = CType(FRF.mcc.Clone, Single())
                FRFVOS.scc = CType(FRF.scc.Clone, Single())
            Case "SS2 LMS"
                FRFSS2.lcc = CType(FRF.lcc.Clone, Single())
                FRFSS2.mcc = CType(FRF.mcc.Clone, Single())
                FRFSS2.scc = CType(FRF.scc.Clone, Single())
            Case "SS10 LMS"
                FRFSS10.lcc = CType(FRF.lcc.Clone, Single())
                FRFSS10.mcc = CType(FRF.mcc.Clone, Single())
                FRFSS10.scc = CType(FRF.scc.Clone, Single())
        End Select
    End Sub
#End Region

End Class
End Namespace
