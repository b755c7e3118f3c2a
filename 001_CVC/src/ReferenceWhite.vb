' Supplies reference whites, either named illuminant spectra loaded from the database or a
' spectrum given by the caller. Each is integrated with an observer's color matching functions
' into XYZ normalized to Y = 100, then into CIE, fundamental and monitor RGB values.
' InitializeReferenceWhite loads the illuminant list, loads one DataSet per listed name into an
' array indexed like that list, and creates the editable custom white. Name lookups go through
' FindIDinList on the name list, so the two arrays must stay aligned. The name 'Handplot' has no
' table and resolves to the custom white held in shared state.
Option Strict On

Public Class ReferenceWhite

   Public Structure struct_ReferenceWhite
      Public Spectrum As Spectrum.struct_Spectrum
      Public CIEColorSystems As ColorSpace.struct_CIEColorSystems
      Public FundamentalColorSystems As ColorSpace.struct_FundamentalColorSystems
      Public RGBRW As ColorSpace.struct_RGB
      Public ColorRW As System.Drawing.Color
      Public FakedRW As Boolean
      Public Sub New(ByVal iLength As Integer)
         Spectrum = New Spectrum.struct_Spectrum(iLength)
      End Sub
   End Structure

   ''' <summary>
   ''' Parallel arrays: NameRW(i) is an illuminant name and DayLightRW(i) records whether its list
   ''' type was 'Daylight'. The constructor subtracts one because VB arrays are sized by upper
   ''' bound.
   ''' </summary>
   Friend Structure struct_ListRW
      Friend NameRW() As String
      Public DayLightRW() As Boolean
      Friend Sub New(ByVal iLength As Integer)
         iLength -= 1
         ReDim NameRW(iLength)
         ReDim DayLightRW(iLength)
      End Sub
   End Structure

   ''' <summary>
   ''' ListRW and DataSetRW share indices; tCRW is the custom white returned for 'Handplot'.
   ''' </summary>
   Friend Shared ListRW As struct_ListRW
   Private Shared DataSetRW() As System.Data.DataSet
   Private Shared tCRW As struct_ReferenceWhite

   Public Shared Sub InitializeReferenceWhite()
      GetAllDataSetRW()
      InitializeCustomRW()
   End Sub

   'Data Initialization Routines
   Private Shared Sub GetAllDataSetRW()
      Dim L As Integer
      Dim Nome As String
      Dim DayLight As String
      ' Column 1 of each ILL_List row is read as the illuminant name and column 2 as its type.
      Dim sQueryStatement As String = "SELECT [ILL_List].* FROM [ILL_List]"
      Dim DataViewILLList As System.Data.DataView
      DataViewILLList = CVCDatabase.DoSelectQueryDataView(sQueryStatement)
      Dim iNumberOfRows As Integer
      iNumberOfRows = DataViewILLList.Count
      ListRW = New struct_ListRW(iNumberOfRows)
      ReDim DataSetRW(iNumberOfRows - 1)

      For L = 0 To iNumberOfRows - 1
         Nome = CType(DataViewILLList.Item(L).Item(1), String)
         ' Handplot has no ILL_ table, so its query is skipped and its DataSetRW slot stays
         ' Nothing; the lookups route that name to the custom white before indexing.
         If Not (Nome = "Handplot") Then
            sQueryStatement = "SELECT [ILL_" & Nome & "].* FROM [ILL_" & Nome & "]"
         End If
         ListRW.NameRW(L) = Nome
         If Not (Nome = "Handplot") Then
            DataSetRW(L) = CVCDatabase.DoSelectQuery(sQueryStatement)
         End If
         DayLight = CType(DataViewILLList.Item(L).Item(2), String)
         ' Only the text 'Daylight' sets the flag; any other value leaves it False.
         If DayLight = "Daylight" Then
            ListRW.DayLightRW(L) = True
         Else
            ListRW.DayLightRW(L) = False
         End If
      Next L
   End Sub
   ''' <summary>
   ''' The custom white starts with 421 samples at a 1 nm step, matching the 421-sample cap used
   ''' when spectra are integrated; its color fields stay at their defaults until a value is
   ''' assigned.
   ''' </summary>
   Private Shared Sub InitializeCustomRW()
      Dim iLength As Integer = 421
      tCRW = New struct_ReferenceWhite(iLength)
      tCRW.Spectrum.WaveStep = 1.0F
   End Sub

   'Reference White Specific Routines
   Private Shared Function GetReferenceWhite(ByVal sObserver As String, ByVal sReferenceWhite As String) As struct_ReferenceWhite
      Dim tCMF As CMFCC.struct_CMF
      Dim DataSetNumber As Integer
      Dim TabCurve As System.Data.DataTable = New System.Data.DataTable
      Dim DataViewCurve As System.Data.DataView
      ' Handplot returns the current custom white as it stands, ignoring the observer.
      If sReferenceWhite = "Handplot" Then
         GetReferenceWhite = CustomReferenceWhite
         Exit Function
      End If
      tCMF = CMFCC.CMF(sObserver)
      ' The returned index addresses both NameRW and DataSetRW, which were filled in the same
      ' order.
      DataSetNumber = CVCDatabase.FindIDinList(ListRW.NameRW, sReferenceWhite)
      TabCurve = DataSetRW(DataSetNumber).Tables(0)
      DataViewCurve = New System.Data.DataView(TabCurve)
      Dim NumberOfRows As Integer
      NumberOfRows = DataViewCurve.Count
      ' An empty table yields Nothing, which is a default structure.
      If NumberOfRows = 0 Or NumberOfRows = 0 Then
         GetReferenceWhite = Nothing
         Exit Function
      End If
      Dim I As Integer
      Dim ELength As Integer
      ' Longer tables are cut to 421 rows; shorter tables keep their own length.
      If NumberOfRows > 421 Then
         ELength = 421
      Else
         ELength = NumberOfRows
      End If
      Dim tRW As struct_ReferenceWhite = New struct_ReferenceWhite(ELength)
      tRW.Spectrum.WaveStep = 1.0F
      Dim X100, Y100, Z100 As Single
      X100 = 0.0F
      Y100 = 0.0F
      Z100 = 0.0F
      Dim Val As Single
      For I = 0 To ELength - 1
         tRW.Spectrum.WaveLength(I) = CType(DataViewCurve.Item(I).Item(1), Single)
         Val = CType(DataViewCurve.Item(I).Item(2), Single)
         tRW.Spectrum.Value(I) = Val
         If tRW.Spectrum.Value(I) > tRW.Spectrum.MaxValue Then tRW.Spectrum.MaxValue = tRW.Spectrum.Value(I)
         X100 += tCMF.Xcmf(I) * Val
         Y100 += tCMF.Ycmf(I) * Val
         Z100 += tCMF.Zcmf(I) * Val
      Next I
      ' A zero Y sum makes these divisions infinite or NaN.
      X100 = X100 / Y100 * 100.0F
      Z100 = Z100 / Y100 * 100.0F
      Y100 = 100.0F
      tRW.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(X100, Y100, Z100)
      tRW.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, X100, Y100, Z100)
      tRW.RGBRW = ColorSpace.ConvertXYZToRGBMonitor(sObserver, X100, Y100, Z100)
      tRW.ColorRW = System.Drawing.Color.FromArgb(tRW.RGBRW.R, tRW.RGBRW.G, tRW.RGBRW.B)
      tRW.FakedRW = tRW.RGBRW.Faked
      GetReferenceWhite = tRW
   End Function
   Shared ReadOnly Property ReferenceWhite(ByVal sObserver As String, ByVal sName As String) As struct_ReferenceWhite
      Get
         ReferenceWhite = GetReferenceWhite(sObserver, sName)
      End Get
   End Property

   ''' <summary>
   ''' Runs the same integration as the two-argument overload, then scales the Y = 100 white so that
   ''' Y equals iYperc. For example, iYperc = 50 turns 95, 100, 109 into 47.5, 50, 54.5.
   ''' </summary>
   Private Shared Function GetReferenceWhite(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal iYperc As Integer) As struct_ReferenceWhite
      Dim tCMF As CMFCC.struct_CMF
      Dim DataSetNumber As Integer
      Dim TabCurve As System.Data.DataTable = New System.Data.DataTable
      Dim DataViewCurve As System.Data.DataView
      ' Handplot still returns the custom white as it stands, so iYperc has no effect on it.
      If sReferenceWhite = "Handplot" Then
         GetReferenceWhite = CustomReferenceWhite
         Exit Function
      End If
      tCMF = CMFCC.CMF(sObserver)
      DataSetNumber = CVCDatabase.FindIDinList(ListRW.NameRW, sReferenceWhite)
      TabCurve = DataSetRW(DataSetNumber).Tables(0)
      DataViewCurve = New System.Data.DataView(TabCurve)
      Dim NumberOfRows As Integer
      NumberOfRows = DataViewCurve.Count
      If NumberOfRows = 0 Or NumberOfRows = 0 Then
         GetReferenceWhite = Nothing
         Exit Function
      End If
      Dim I As Integer
      Dim ELength As Integer
      If NumberOfRows > 421 Then
         ELength = 421
      Else
         ELength = NumberOfRows
      End If
      Dim tRW As struct_ReferenceWhite = New struct_ReferenceWhite(ELength)
      tRW.Spectrum.WaveStep = 1.0F
      Dim X100, Y100, Z100 As Single
      X100 = 0.0F
      Y100 = 0.0F
      Z100 = 0.0F
      Dim Val As Single
      For I = 0 To ELength - 1
         tRW.Spectrum.WaveLength(I) = CType(DataViewCurve.Item(I).Item(1), Single)
         Val = CType(DataViewCurve.Item(I).Item(2), Single)
         tRW.Spectrum.Value(I) = Val
         If tRW.Spectrum.Value(I) > tRW.Spectrum.MaxValue Then tRW.Spectrum.MaxValue = tRW.Spectrum.Value(I)
         X100 += tCMF.Xcmf(I) * Val
         Y100 += tCMF.Ycmf(I) * Val
         Z100 += tCMF.Zcmf(I) * Val
      Next I
      X100 = X100 / Y100 * 100.0F
      Z100 = Z100 / Y100 * 100.0F
      Y100 = 100.0F
      Dim X, Y, Z As Single
      X = X100 / 100.0F * iYperc
      Y = Y100 / 100.0F * iYperc
      Z = Z100 / 100.0F * iYperc
      tRW.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(X, Y, Z)
      tRW.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, X, Y, Z)
      ' The RGB conversion receives both the Y = 100 white and the scaled triple, while the CIE
      ' and fundamental values use only the scaled triple.
      tRW.RGBRW = ColorSpace.ConvertXYZToRGBMonitor(sObserver, X100, Y100, Z100, X, Y, Z)
      tRW.ColorRW = System.Drawing.Color.FromArgb(tRW.RGBRW.R, tRW.RGBRW.G, tRW.RGBRW.B)
      tRW.FakedRW = tRW.RGBRW.Faked
      GetReferenceWhite = tRW
   End Function
   Shared ReadOnly Property ReferenceWhite(ByVal sObserver As String, ByVal sName As String, ByVal iYperc As Integer) As struct_ReferenceWhite
      Get
         ReferenceWhite = GetReferenceWhite(sObserver, sName, iYperc)
      End Get
   End Property

   ''' <summary>
   ''' Builds a reference white from a spectrum passed in rather than from a table, capped at 421
   ''' samples. There is no Handplot branch here, and an empty spectrum leaves all sums at zero
   ''' before the Y division.
   ''' </summary>
   Private Shared Function GetReferenceWhite(ByVal sObserver As String, ByVal ReferenceWhiteSpectrum As Spectrum.struct_Spectrum) As struct_ReferenceWhite
      Dim tCMF As CMFCC.struct_CMF
      tCMF = CMFCC.CMF(sObserver)
      Dim iReferenceWhiteLength As Integer
      iReferenceWhiteLength = ReferenceWhiteSpectrum.WaveLength.Length
      Dim I As Integer
      Dim ELength As Integer
      If iReferenceWhiteLength > 421 Then
         ELength = 421
      Else
         ELength = iReferenceWhiteLength
      End If
      Dim tRW As struct_ReferenceWhite = New struct_ReferenceWhite(ELength)
      tRW.Spectrum.WaveStep = 1.0F
      Dim X100, Y100, Z100 As Single
      X100 = 0.0F
      Y100 = 0.0F
      Z100 = 0.0F
      Dim Val As Single
      For I = 0 To ELength - 1
         tRW.Spectrum.WaveLength(I) = ReferenceWhiteSpectrum.WaveLength(I)
         Val = CType(ReferenceWhiteSpectrum.Value(I), Single)
         tRW.Spectrum.Value(I) = Val
         If tRW.Spectrum.Value(I) > tRW.Spectrum.MaxValue Then tRW.Spectrum.MaxValue = tRW.Spectrum.Value(I)
         X100 += tCMF.Xcmf(I) * Val
         Y100 += tCMF.Ycmf(I) * Val
         Z100 += tCMF.Zcmf(I) * Val
      Next I
      X100 = X100 / Y100 * 100.0F
      Z100 = Z100 / Y100 * 100.0F
      Y100 = 100.0F
      tRW.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(X100, Y100, Z100)
      tRW.FundamentalColorSystems = ColorSpace.GetFundamentalColorSystemsFromXYZ(sObserver, X100, Y100, Z100)
      tRW.RGBRW = ColorSpace.ConvertXYZToRGBMonitor(sObserver, X100, Y100, Z100)
      tRW.ColorRW = System.Drawing.Color.FromArgb(tRW.RGBRW.R, tRW.RGBRW.G, tRW.RGBRW.B)
      tRW.FakedRW = tRW.RGBRW.Faked
      GetReferenceWhite = tRW
   End Function
   Shared ReadOnly Property ReferenceWhite(ByVal sObserver As String, ByVal ReferenceWhiteSpectrum As Spectrum.struct_Spectrum) As struct_ReferenceWhite
      Get
         ReferenceWhite = GetReferenceWhite(sObserver, ReferenceWhiteSpectrum)
      End Get
   End Property

   'Print Routines
   Shared ReadOnly Property ListReferenceWhite() As String()
      Get
         ' Returns the list's own array rather than a copy, so a caller's changes alter the shared
         ' name list used for lookups.
         ListReferenceWhite = ListRW.NameRW
      End Get
   End Property
   Shared Sub SaveReferenceWhiteSpectrum(ByVal sSaveFilePath As String, ByVal RW As struct_ReferenceWhite)
      ' Only the spectrum is written; the derived color values are not saved.
      Spectrum.SaveSpectrum(sSaveFilePath, RW.Spectrum)
   End Sub
   Shared Property CustomReferenceWhite() As struct_ReferenceWhite
      Get
         CustomReferenceWhite = tCRW
      End Get
      Set(ByVal Value As struct_ReferenceWhite)
         tCRW = Value
      End Set
   End Property

   ''' <summary>
   ''' Replacing the spectrum leaves the custom white's CIE, fundamental and RGB fields as they
   ''' were, since nothing recalculates them here.
   ''' </summary>
   Shared Property CustomReferenceWhiteSpectrum() As Spectrum.struct_Spectrum
      Get
         CustomReferenceWhiteSpectrum = tCRW.Spectrum
      End Get
      Set(ByVal Value As Spectrum.struct_Spectrum)
         tCRW.Spectrum = Value
      End Set
   End Property

End Class
