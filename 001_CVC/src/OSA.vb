' Loads the OSA patch tables from the program database once into shared DataSets. It then turns
' one table row into a patch record with CIE coordinates and a monitor RGB color. InitializeOSA
' must run before any lookup, because every lookup reads the shared arrays it fills. A signed set
' number picks the table: zero or positive reads the 'OSA n' sets, and negative reads the 'OSA mn'
' sets by its absolute value. Rows are found either by their Campo1 and Campo2 values or by their
' id, and both paths run the same luminance and chromaticity conversion.
Option Strict On

Public Class OSA

   ''' <summary>
   ''' Filled only at indices 0 to 5, from tables 'OSA 0' to 'OSA 5', so nonnegative set numbers
   ''' must stay in that range.
   ''' </summary>
   Private Shared DataSetOSAPatch(6) As System.Data.DataSet
   ''' <summary>
   ''' Filled only at indices 1 to 7, from tables 'OSA m1' to 'OSA m7'; a set number -n reads index
   ''' n, so negative set numbers must lie between -1 and -7.
   ''' </summary>
   Private Shared DataSetOSAPatchm(8) As System.Data.DataSet

   ''' <summary>
   ''' L holds the signed set number the patch came from; j and g are its two row keys.
   ''' </summary>
   Public Structure struct_Lgj
      Public L As Integer
      Public g As Integer
      Public j As Integer
   End Structure

   Public Structure struct_OSAPatch
      Public Lgj As struct_Lgj
      Public CIEColorSystems As ColorSpace.struct_CIEColorSystems
      Public RGBOSA As ColorSpace.struct_RGB
      Public ColorOSA As System.Drawing.Color
      Public PatchOK As Boolean
      Public FakedOSA As Boolean
      Public ErrorOSA As Boolean
   End Structure

   Public Shared Sub InitializeOSA()
      GetAllOSAPatches()
   End Sub

   'Data Initialization Routines
   Private Shared Sub GetAllOSAPatches()
      Dim L As Integer
      Dim sTabName As String
      Dim sQueryStatement As String
      For L = 0 To 5
         sTabName = "OSA " & CStr(L)
         ' Brackets are needed because the table names contain a space.
         sQueryStatement = "SELECT [" & sTabName & "].* FROM [" & sTabName & "]"
         DataSetOSAPatch(L) = CVCDatabase.DoSelectQuery(sQueryStatement)
      Next L
      For L = 1 To 7
         sTabName = "OSA m" & CStr(L)
         sQueryStatement = "SELECT [" & sTabName & "].* FROM [" & sTabName & "]"
         DataSetOSAPatchm(L) = CVCDatabase.DoSelectQuery(sQueryStatement)
      Next L
   End Sub
   ''' <summary>
   ''' Finds the first row whose Campo1 equals j and whose Campo2 equals g in the chosen set; for
   ''' example, nDB = -3 searches table 'OSA m3'. Column 3 is taken as luminance Y and columns 4 and
   ''' 5 as chromaticity x and y. These are converted to XYZ and then to a monitor RGB under the
   ''' 'CIE '31' observer.
   ''' </summary>
   Private Shared Function GetOSAPatch(ByVal j As Long, ByVal g As Long, ByVal nDB As Long) As struct_OSAPatch
      Dim DataSetNumber As Integer
      Dim TabOSAPatches As System.Data.DataTable = New System.Data.DataTable
      Dim DataViewOSAPatches As System.Data.DataView
      If nDB >= 0 Then
         DataSetNumber = CType(nDB, Integer)
         TabOSAPatches = DataSetOSAPatch(DataSetNumber).Tables(0)
      Else
         DataSetNumber = CType(Math.Abs(nDB), Integer)
         TabOSAPatches = DataSetOSAPatchm(DataSetNumber).Tables(0)
      End If
      DataViewOSAPatches = New System.Data.DataView(TabOSAPatches)
      DataViewOSAPatches.RowFilter = "Campo1=" & j & " AND Campo2=" & g
      Dim tOSAPatch As struct_OSAPatch
      Dim NumberOfRows As Integer
      NumberOfRows = DataViewOSAPatches.Count
      ' With no match the function returns Nothing, which for a structure is its default value, so
      ' the caller sees PatchOK False and every other field at its default.
      If NumberOfRows = 0 Or NumberOfRows = 0 Then
         tOSAPatch.PatchOK = False
         GetOSAPatch = Nothing
         Exit Function
      End If
      tOSAPatch.PatchOK = True
      ' L keeps the sign of nDB, so a patch from the negative sets can be told apart from one in
      ' the nonnegative sets.
      tOSAPatch.Lgj.L = CType(nDB, Integer)
      tOSAPatch.Lgj.j = CType(j, Integer)
      tOSAPatch.Lgj.g = CType(g, Integer)
      Dim xOSA, yOSA, LumOSA As Single
      xOSA = CType(DataViewOSAPatches.Item(0).Item(4), Single)
      yOSA = CType(DataViewOSAPatches.Item(0).Item(5), Single)
      LumOSA = CType(DataViewOSAPatches.Item(0).Item(3), Single)
      tOSAPatch.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromxyY(xOSA, yOSA, LumOSA)
      tOSAPatch.RGBOSA = CType(ColorSpace.ConvertXYZToRGBMonitorNormalized("CIE '31", tOSAPatch.CIEColorSystems.XYZ.X, tOSAPatch.CIEColorSystems.XYZ.Y, tOSAPatch.CIEColorSystems.XYZ.Z), ColorSpace.struct_RGB)
      tOSAPatch.ColorOSA = System.Drawing.Color.FromArgb(tOSAPatch.RGBOSA.R, tOSAPatch.RGBOSA.G, tOSAPatch.RGBOSA.B)
      ' The error and faked flags are copied unchanged from the RGB conversion result.
      tOSAPatch.ErrorOSA = tOSAPatch.RGBOSA.ErrorL0
      tOSAPatch.FakedOSA = tOSAPatch.RGBOSA.Faked
      TabOSAPatches = Nothing
      DataViewOSAPatches = Nothing
      GetOSAPatch = tOSAPatch
   End Function
   ''' <summary>
   ''' Runs the same conversion as the j/g overload, but picks the row by its id column and reads j
   ''' and g from columns 1 and 2 instead of taking them as arguments.
   ''' </summary>
   Private Shared Function GetOSAPatch(ByVal DataSetNumber As Integer, ByVal RowNumber As Integer) As struct_OSAPatch
      Dim TabOSAPatches As System.Data.DataTable = New System.Data.DataTable
      Dim DataViewOSAPatches As System.Data.DataView
      Dim DSOSA As Integer
      If DataSetNumber >= 0 Then
         DSOSA = DataSetNumber
         TabOSAPatches = DataSetOSAPatch(DataSetNumber).Tables(0)
      Else
         DSOSA = CType(Math.Abs(DataSetNumber), Integer)
         TabOSAPatches = DataSetOSAPatchm(DSOSA).Tables(0)
      End If
      DataViewOSAPatches = New System.Data.DataView(TabOSAPatches)
      DataViewOSAPatches.RowFilter = "id=" & RowNumber
      Dim tOSAPatch As struct_OSAPatch
      Dim NumberOfRows As Integer
      NumberOfRows = DataViewOSAPatches.Count
      If NumberOfRows = 0 Or NumberOfRows = 0 Then
         tOSAPatch.PatchOK = False
         GetOSAPatch = Nothing
         Exit Function
      End If
      tOSAPatch.PatchOK = True
      tOSAPatch.Lgj.L = DataSetNumber
      tOSAPatch.Lgj.j = CType(DataViewOSAPatches.Item(0).Item(1), Integer)
      tOSAPatch.Lgj.g = CType(DataViewOSAPatches.Item(0).Item(2), Integer)
      Dim xOSA, yOSA, LumOSA As Single
      xOSA = CType(DataViewOSAPatches.Item(0).Item(4), Single)
      yOSA = CType(DataViewOSAPatches.Item(0).Item(5), Single)
      LumOSA = CType(DataViewOSAPatches.Item(0).Item(3), Single)
      tOSAPatch.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromxyY(xOSA, yOSA, LumOSA)
      tOSAPatch.RGBOSA = CType(ColorSpace.ConvertXYZToRGBMonitorNormalized("CIE '31", tOSAPatch.CIEColorSystems.XYZ.X, tOSAPatch.CIEColorSystems.XYZ.Y, tOSAPatch.CIEColorSystems.XYZ.Z), ColorSpace.struct_RGB)
      tOSAPatch.ColorOSA = System.Drawing.Color.FromArgb(tOSAPatch.RGBOSA.R, tOSAPatch.RGBOSA.G, tOSAPatch.RGBOSA.B)
      tOSAPatch.ErrorOSA = tOSAPatch.RGBOSA.ErrorL0
      tOSAPatch.FakedOSA = tOSAPatch.RGBOSA.Faked
      TabOSAPatches = Nothing
      DataViewOSAPatches = Nothing
      GetOSAPatch = tOSAPatch
   End Function

   'Print Routines
   Shared ReadOnly Property OSAPatch(ByVal j As Long, ByVal g As Long, ByVal nDB As Long) As struct_OSAPatch
      Get
         OSAPatch = GetOSAPatch(j, g, nDB)
      End Get
   End Property
   Shared ReadOnly Property OSAPatch(ByVal DataSetNumber As Integer, ByVal RowNumber As Integer) As struct_OSAPatch
      Get
         OSAPatch = GetOSAPatch(DataSetNumber, RowNumber)
      End Get
   End Property
   ''' <summary>
   ''' Gives the number of rows loaded for a set, using the same sign rule as the lookups; it counts
   ''' every row, whatever their id values are.
   ''' </summary>
   Shared ReadOnly Property DSOSARowNumber(ByVal DataSetNumber As Integer) As Integer
      Get
         Dim DSOSA As Integer
         If DataSetNumber >= 0 Then
            DSOSA = DataSetNumber
            DSOSARowNumber = DataSetOSAPatch(DSOSA).Tables(0).Rows.Count
         Else
            DSOSA = CType(Math.Abs(DataSetNumber), Integer)
            DSOSARowNumber = DataSetOSAPatchm(DSOSA).Tables(0).Rows.Count
         End If
      End Get
   End Property


End Class
