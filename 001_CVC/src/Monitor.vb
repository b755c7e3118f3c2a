''' <summary>
''' Keeps one shared in-memory copy of the active monitor's record and of the current display
''' settings, and writes edits of that record back to the database through CVCDatabase.
''' InitializeMonitor loads the row flagged Attuale in MonitorInfo into tMonitor, then queries the
''' screen through GDI. From the screen resolution it derives the factors that AdjustForm later
''' applies to forms, and finally reads the last-update texts from the Time table. The write methods
''' change only the active database row and a timestamp, then redraw frmC when an instance exists;
''' the cached structures are not reloaded, so callers must run GetMonitorData or InitializeMonitor
''' again to see the new values. AdjustForm and ResizeScaleFactor depend on GetMonitorData having
''' run first, because the scale factors stay zero until then.
''' </summary>
Public Class Monitor

#Region " Variables "

    '-------------------------------------------------------------------------------------------
    ' Function parameters
    '-------------------------------------------------------------------------------------------
    Private Const HORZRES = 8
    Private Const VERTRES = 10
    Private Const BITSPIXEL = 12
    Private Const VREFRESH = 116

    Private Const DESIGNHORZRES = 1366
    Private Const DESIGNVERTRES = 768
    ''' <summary>
    ''' Reference resolution that CalculateResizeRatio divides by the actual resolution; a screen of
    ''' exactly 1920 by 1080 gives a plain ratio of 1 before the fixed form scale is applied.
    ''' </summary>
    Private Const MAXHORZRES = 1920
    Private Const MAXVERTRES = 1080

    '-------------------------------------------------------------------------------------------
    ' Structures
    '-------------------------------------------------------------------------------------------
    Public Structure struct_Gain
        ''' <summary>
        ''' Gain, gamma and offset each keep one value for red, green, blue and white;
        ''' GetMonitorData fills gamma from columns 58 to 61, offset from 62 to 65 and gain from 66
        ''' to 69.
        ''' </summary>
        Dim GainR As Single
        Dim GainG As Single
        Dim GainB As Single
        Dim GainW As Single
    End Structure

    Public Structure struct_Gamma
        Dim GammaR As Single
        Dim GammaG As Single
        Dim GammaB As Single
        Dim GammaW As Single
    End Structure

    Public Structure struct_MTimeUpdate
        Dim LastMonitorUpdate As String
        Dim LastGammaUpdate As String
    End Structure

    ''' <summary>
    ''' Snapshot of the active MonitorInfo row plus live display settings; GetMonitorData fills it
    ''' by fixed column positions, so each field's meaning follows the table's column order, not the
    ''' order declared here.
    ''' </summary>
    Public Structure struct_Monitor
        Dim Gamma As struct_Gamma
        Dim Gain As struct_Gain
        Dim Offset As struct_Offset
        Dim Phosphores As struct_Phosphores
        Dim ID As Integer
        Dim Type As String
        Dim Model As String
        Dim ComboIndex As Integer
        Dim CurrentSettings As struct_Settings
    End Structure

    Public Structure struct_Offset
        Dim OffsetR As Single
        Dim OffsetG As Single
        Dim OffsetB As Single
        Dim OffsetW As Single
    End Structure

    ''' <summary>
    ''' Holds x and y pairs for red, green, blue and white under each of seven labelled sets;
    ''' GetMonitorData reads them from columns 2 to 57 in groups of eight, and
    ''' WriteMonitorPhosphores writes them back by column name.
    ''' </summary>
    Public Structure struct_Phosphores
        Dim xRCIE31 As Single
        Dim yRCIE31 As Single
        Dim xGCIE31 As Single
        Dim yGCIE31 As Single
        Dim xBCIE31 As Single
        Dim yBCIE31 As Single
        Dim xWCIE31 As Single
        Dim yWCIE31 As Single
        Dim xRCIE64 As Single
        Dim yRCIE64 As Single
        Dim xGCIE64 As Single
        Dim yGCIE64 As Single
        Dim xBCIE64 As Single
        Dim yBCIE64 As Single
        Dim xWCIE64 As Single
        Dim yWCIE64 As Single
        Dim xRCIESDO31 As Single
        Dim yRCIESDO31 As Single
        Dim xGCIESDO31 As Single
        Dim yGCIESDO31 As Single
        Dim xBCIESDO31 As Single
        Dim yBCIESDO31 As Single
        Dim xWCIESDO31 As Single
        Dim yWCIESDO31 As Single
        Dim xRCIESDO64 As Single
        Dim yRCIESDO64 As Single
        Dim xGCIESDO64 As Single
        Dim yGCIESDO64 As Single
        Dim xBCIESDO64 As Single
        Dim yBCIESDO64 As Single
        Dim xWCIESDO64 As Single
        Dim yWCIESDO64 As Single
        Dim xRVOS As Single
        Dim yRVOS As Single
        Dim xGVOS As Single
        Dim yGVOS As Single
        Dim xBVOS As Single
        Dim yBVOS As Single
        Dim xWVOS As Single
        Dim yWVOS As Single
        Dim xRSS2 As Single
        Dim yRSS2 As Single
        Dim xGSS2 As Single
        Dim yGSS2 As Single
        Dim xBSS2 As Single
        Dim yBSS2 As Single
        Dim xWSS2 As Single
        Dim yWSS2 As Single
        Dim xRSS10 As Single
        Dim yRSS10 As Single
        Dim xGSS10 As Single
        Dim yGSS10 As Single
        Dim xBSS10 As Single
        Dim yBSS10 As Single
        Dim xWSS10 As Single
        Dim yWSS10 As Single
    End Structure

    ''' <summary>
    ''' Horizontal and vertical factors that AdjustForm passes to Form.Scale; recomputed each time
    ''' GetMonitorData runs.
    ''' </summary>
    Public Structure struct_ResizeScale
        Dim ScaleResizeX As Single
        Dim ScaleResizeY As Single
    End Structure

    ''' <summary>
    ''' Filled from the live screen, not from the database, so it reflects the resolution at the
    ''' moment GetMonitorData last ran.
    ''' </summary>
    Public Structure struct_Settings
        Dim HorizontalResolution As Integer
        Dim VerticalResolution As Integer
        Dim BitsPerPixel As Integer
        Dim VerticalRefresh As Integer
    End Structure

    '-------------------------------------------------------------------------------------------
    ' User defined variables
    '-------------------------------------------------------------------------------------------
    Private Shared tResizeScale As struct_ResizeScale

    '-------------------------------------------------------------------------------------------
    ' DataSet variables
    '-------------------------------------------------------------------------------------------
    Private Shared DataSetMonitor As DataSet
    Private Shared DataSetMonitorTimeUpdate As DataSet

    '-------------------------------------------------------------------------------------------
    ' Properties variables
    '-------------------------------------------------------------------------------------------
    Private Shared tMonitor As struct_Monitor
    ''' <summary>
    ''' Last-update texts read by GetTimeMonitorUpdate; the write methods change the Time table but
    ''' not this copy.
    ''' </summary>
    Private Shared MTimeUpdate As struct_MTimeUpdate

    ''' <summary>
    ''' Used together in GetMonitorData: GetDC(0) yields the whole-screen device context, which is
    ''' handed back with ReleaseDC once the capability queries are done.
    ''' </summary>
    Private Declare Function GetDeviceCaps Lib "gdi32" (ByVal hdc As Integer, ByVal nIndex As Integer) As Integer
    Private Declare Function GetDC Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As Integer, ByVal hdc As Integer) As Integer

#End Region

#Region " Initialize Monitor "

    ''' <summary>
    ''' Loads the active monitor record and screen settings first, then the update times; this has
    ''' to run before AdjustForm, f or ResizeScaleFactor give meaningful values.
    ''' </summary>
    Public Shared Sub InitializeMonitor()

        GetMonitorData()
        GetTimeMonitorUpdate()

    End Sub

#End Region

#Region " Properties "
    ''' <summary>
    ''' Returns a copy of the cached structure, so changing fields on the result does not alter the
    ''' cache; values are those of the last GetMonitorData call.
    ''' </summary>
    Public Shared ReadOnly Property f() As struct_Monitor
        Get
            f = tMonitor
        End Get
    End Property
#End Region

#Region "Database Access "

#Region " Active Configuration "

    ''' <summary>
    ''' Clears the active flag on every row, then sets it on rows whose Type equals the argument;
    ''' reversing the two steps would clear the new choice. The cache is not reloaded here. If no
    ''' Type matches, no row stays active and the next GetMonitorData finds no row to read.
    ''' </summary>
    Public Shared Sub ChangeMonitor(ByVal sMonitor As String)
        'metto false all' attuale
        SettaFalso()
        'metto true al selezionato
        SettaVero(sMonitor)
    End Sub

    Private Shared Sub SettaFalso()
        ' Update record in query
        Dim SQL As String = "UPDATE MonitorInfo SET Attuale=false"
        CVCDatabase.DoUpdateQuery(SQL)
    End Sub

    Private Shared Sub SettaVero(ByVal sModel As String)
        ' Update record in query
        Dim SQL As String = "UPDATE MonitorInfo SET Attuale=true WHERE Type='" & Replace(sModel, "'", "''") & "'"
        CVCDatabase.DoUpdateQuery(SQL)
    End Sub

#End Region


#Region " Monitor Info "

    ''' <summary>
    ''' Reads the first row of the view, so if several rows are flagged active only that one is
    ''' used. An empty result fails at index 0, and a null cell fails in its conversion to Single or
    ''' Integer.
    ''' </summary>
    Public Shared Sub GetMonitorData()

        ' Definisco SELECT
        Dim SQL As String = "SELECT [MonitorInfo].* FROM [MonitorInfo] WHERE Attuale=true"
        Dim dvDatabase As DataView = CVCDatabase.DoSelectQueryDataView(SQL)
        ' Every value comes from a fixed column index; inserting or reordering a column in
        ' MonitorInfo shifts all later fields, with ID at 0, Type at 1, ComboIndex at 70 and Model
        ' last at 71.
        tMonitor.ID = CInt(dvDatabase(0)(0))
        tMonitor.Type = CStr(dvDatabase(0)(1))
        tMonitor.Phosphores.xRCIE31 = CSng(dvDatabase(0)(2))
        tMonitor.Phosphores.yRCIE31 = CSng(dvDatabase(0)(3))
        tMonitor.Phosphores.xGCIE31 = CSng(dvDatabase(0)(4))
        tMonitor.Phosphores.yGCIE31 = CSng(dvDatabase(0)(5))
        tMonitor.Phosphores.xBCIE31 = CSng(dvDatabase(0)(6))
        tMonitor.Phosphores.yBCIE31 = CSng(dvDatabase(0)(7))
        tMonitor.Phosphores.xWCIE31 = CSng(dvDatabase(0)(8))
        tMonitor.Phosphores.yWCIE31 = CSng(dvDatabase(0)(9))
        tMonitor.Phosphores.xRCIE64 = CSng(dvDatabase(0)(10))
        tMonitor.Phosphores.yRCIE64 = CSng(dvDatabase(0)(11))
        tMonitor.Phosphores.xGCIE64 = CSng(dvDatabase(0)(12))
        tMonitor.Phosphores.yGCIE64 = CSng(dvDatabase(0)(13))
        tMonitor.Phosphores.xBCIE64 = CSng(dvDatabase(0)(14))
        tMonitor.Phosphores.yBCIE64 = CSng(dvDatabase(0)(15))
        tMonitor.Phosphores.xWCIE64 = CSng(dvDatabase(0)(16))
        tMonitor.Phosphores.yWCIE64 = CSng(dvDatabase(0)(17))
        tMonitor.Phosphores.xRCIESDO31 = CSng(dvDatabase(0)(18))
        tMonitor.Phosphores.yRCIESDO31 = CSng(dvDatabase(0)(19))
        tMonitor.Phosphores.xGCIESDO31 = CSng(dvDatabase(0)(20))
        tMonitor.Phosphores.yGCIESDO31 = CSng(dvDatabase(0)(21))
        tMonitor.Phosphores.xBCIESDO31 = CSng(dvDatabase(0)(22))
        tMonitor.Phosphores.yBCIESDO31 = CSng(dvDatabase(0)(23))
        tMonitor.Phosphores.xWCIESDO31 = CSng(dvDatabase(0)(24))
        tMonitor.Phosphores.yWCIESDO31 = CSng(dvDatabase(0)(25))
        tMonitor.Phosphores.xRCIESDO64 = CSng(dvDatabase(0)(26))
        tMonitor.Phosphores.yRCIESDO64 = CSng(dvDatabase(0)(27))
        tMonitor.Phosphores.xGCIESDO64 = CSng(dvDatabase(0)(28))
        tMonitor.Phosphores.yGCIESDO64 = CSng(dvDatabase(0)(29))
        tMonitor.Phosphores.xBCIESDO64 = CSng(dvDatabase(0)(30))
        tMonitor.Phosphores.yBCIESDO64 = CSng(dvDatabase(0)(31))
        tMonitor.Phosphores.xWCIESDO64 = CSng(dvDatabase(0)(32))
        tMonitor.Phosphores.yWCIESDO64 = CSng(dvDatabase(0)(33))
        tMonitor.Phosphores.xRVOS = CSng(dvDatabase(0)(34))
        tMonitor.Phosphores.yRVOS = CSng(dvDatabase(0)(35))
        tMonitor.Phosphores.xGVOS = CSng(dvDatabase(0)(36))
        tMonitor.Phosphores.yGVOS = CSng(dvDatabase(0)(37))
        tMonitor.Phosphores.xBVOS = CSng(dvDatabase(0)(38))
        tMonitor.Phosphores.yBVOS = CSng(dvDatabase(0)(39))
        tMonitor.Phosphores.xWVOS = CSng(dvDatabase(0)(40))
        tMonitor.Phosphores.yWVOS = CSng(dvDatabase(0)(41))
        tMonitor.Phosphores.xRSS2 = CSng(dvDatabase(0)(42))
        tMonitor.Phosphores.yRSS2 = CSng(dvDatabase(0)(43))
        tMonitor.Phosphores.xGSS2 = CSng(dvDatabase(0)(44))
        tMonitor.Phosphores.yGSS2 = CSng(dvDatabase(0)(45))
        tMonitor.Phosphores.xBSS2 = CSng(dvDatabase(0)(46))
        tMonitor.Phosphores.yBSS2 = CSng(dvDatabase(0)(47))
        tMonitor.Phosphores.xWSS2 = CSng(dvDatabase(0)(48))
        tMonitor.Phosphores.yWSS2 = CSng(dvDatabase(0)(49))
        tMonitor.Phosphores.xRSS10 = CSng(dvDatabase(0)(50))
        tMonitor.Phosphores.yRSS10 = CSng(dvDatabase(0)(51))
        tMonitor.Phosphores.xGSS10 = CSng(dvDatabase(0)(52))
        tMonitor.Phosphores.yGSS10 = CSng(dvDatabase(0)(53))
        tMonitor.Phosphores.xBSS10 = CSng(dvDatabase(0)(54))
        tMonitor.Phosphores.yBSS10 = CSng(dvDatabase(0)(55))
        tMonitor.Phosphores.xWSS10 = CSng(dvDatabase(0)(56))
        tMonitor.Phosphores.yWSS10 = CSng(dvDatabase(0)(57))

        tMonitor.Gamma.GammaR = CSng(dvDatabase(0)(58))
        tMonitor.Gamma.GammaG = CSng(dvDatabase(0)(59))
        tMonitor.Gamma.GammaB = CSng(dvDatabase(0)(60))
        tMonitor.Gamma.GammaW = CSng(dvDatabase(0)(61))

        tMonitor.Offset.OffsetR = CSng(dvDatabase(0)(62))
        tMonitor.Offset.OffsetG = CSng(dvDatabase(0)(63))
        tMonitor.Offset.OffsetB = CSng(dvDatabase(0)(64))
        tMonitor.Offset.OffsetW = CSng(dvDatabase(0)(65))

        tMonitor.Gain.GainR = CSng(dvDatabase(0)(66))
        tMonitor.Gain.GainG = CSng(dvDatabase(0)(67))
        tMonitor.Gain.GainB = CSng(dvDatabase(0)(68))
        tMonitor.Gain.GainW = CSng(dvDatabase(0)(69))

        tMonitor.ComboIndex = CInt(dvDatabase(0)(70))
        tMonitor.Model = CStr(dvDatabase(0)(71))

        '-------------------------------------------------------------------------------------------
        ' Get Display Settings
        '-------------------------------------------------------------------------------------------
        Dim dc As Integer

        ' DC of Windows
        dc = GetDC(0)
        ' Each call asks the screen DC for one capability: pixels across, pixels down, bits per
        ' pixel and refresh rate in hertz.
        tMonitor.CurrentSettings.HorizontalResolution = GetDeviceCaps(dc, HORZRES)
        tMonitor.CurrentSettings.VerticalResolution = GetDeviceCaps(dc, VERTRES)
        tMonitor.CurrentSettings.BitsPerPixel = GetDeviceCaps(dc, BITSPIXEL)
        tMonitor.CurrentSettings.VerticalRefresh = GetDeviceCaps(dc, VREFRESH)
        ' Returns the screen DC obtained above; each GetDC needs this matching release.
        ReleaseDC(0, dc)
        ' Must come after the settings above, because CalculateResizeRatio reads the resolution
        ' back through f.
        CalculateResizeRatio()

    End Sub

    ''' <summary>
    ''' Writes the model text into the active row and stamps the monitor update time; tMonitor.Model
    ''' keeps its old value until GetMonitorData runs again.
    ''' </summary>
    Public Shared Sub WriteMonitorModel(ByVal MonitorModel As String)

        ' Update record in query
        Dim SQL As String = "UPDATE [MonitorInfo] SET Model = '" & Replace(MonitorModel, "'", "''") & "' WHERE Attuale=true"
        CVCDatabase.DoUpdateQuery(SQL)
        WriteTimeMonitorUpdate()

        ' frmC is redrawn only when an instance exists, so the write also works when it has not
        ' been created.
        If (Not frmC Is Nothing) Then
            frmC.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Takes all 56 values as text, eight per labelled set, and writes them into the active row in
    ''' a single UPDATE.
    ''' </summary>
    Public Shared Sub WriteMonitorPhosphores(ByVal xrCIE31 As String, ByVal yrCIE31 As String, ByVal xgCIE31 As String, ByVal ygCIE31 As String, ByVal xbCIE31 As String, ByVal ybCIE31 As String, ByVal xwCIE31 As String, ByVal ywCIE31 As String, ByVal xrCIE64 As String, ByVal yrCIE64 As String, ByVal xgCIE64 As String, ByVal ygCIE64 As String, ByVal xbCIE64 As String, ByVal ybCIE64 As String, ByVal xwCIE64 As String, ByVal ywCIE64 As String, ByVal xrCIESDO31 As String, ByVal yrCIESDO31 As String, ByVal xgCIESDO31 As String, ByVal ygCIESDO31 As String, ByVal xbCIESDO31 As String, ByVal ybCIESDO31 As String, ByVal xwCIESDO31 As String, ByVal ywCIESDO31 As String, ByVal xrCIESDO64 As String, ByVal yrCIESDO64 As String, ByVal xgCIESDO64 As String, ByVal ygCIESDO64 As String, ByVal xbCIESDO64 As String, ByVal ybCIESDO64 As String, ByVal xwCIESDO64 As String, ByVal ywCIESDO64 As String, ByVal xrVOS As String, ByVal yrVOS As String, ByVal xgVOS As String, ByVal ygVOS As String, ByVal xbVOS As String, ByVal ybVOS As String, ByVal xwVOS As String, ByVal ywVOS As String, ByVal xrSS2 As String, ByVal yrSS2 As String, ByVal xgSS2 As String, ByVal ygSS2 As String, ByVal xbSS2 As String, ByVal ybSS2 As String, ByVal xwSS2 As String, ByVal ywSS2 As String, ByVal xrSS10 As String, ByVal yrSS10 As String, ByVal xgSS10 As String, ByVal ygSS10 As String, ByVal xbSS10 As String, ByVal ybSS10 As String, ByVal xwSS10 As String, ByVal ywSS10 As String)
        ' a causa dei problemi con il . e la , su account utente inglesi ho sostituito il separatore
        Dim toBeChanged As Char = ","c
        Dim byCharReplace As Char = "."c

        ' Every value is converted before the SQL is built, so one bad value throws and nothing is
        ' written.
        xrCIE31 = SqlNumber(xrCIE31.Replace(toBeChanged, byCharReplace))
        yrCIE31 = SqlNumber(yrCIE31.Replace(toBeChanged, byCharReplace))
        xgCIE31 = SqlNumber(xgCIE31.Replace(toBeChanged, byCharReplace))
        ygCIE31 = SqlNumber(ygCIE31.Replace(toBeChanged, byCharReplace))
        xbCIE31 = SqlNumber(xbCIE31.Replace(toBeChanged, byCharReplace))
        ybCIE31 = SqlNumber(ybCIE31.Replace(toBeChanged, byCharReplace))
        xwCIE31 = SqlNumber(xwCIE31.Replace(toBeChanged, byCharReplace))
        ywCIE31 = SqlNumber(ywCIE31.Replace(toBeChanged, byCharReplace))
        xrCIE64 = SqlNumber(xrCIE64.Replace(toBeChanged, byCharReplace))
        yrCIE64 = SqlNumber(yrCIE64.Replace(toBeChanged, byCharReplace))
        xgCIE64 = SqlNumber(xgCIE64.Replace(toBeChanged, byCharReplace))
        ygCIE64 = SqlNumber(ygCIE64.Replace(toBeChanged, byCharReplace))
        xbCIE64 = SqlNumber(xbCIE64.Replace(toBeChanged, byCharReplace))
        ybCIE64 = SqlNumber(ybCIE64.Replace(toBeChanged, byCharReplace))
        xwCIE64 = SqlNumber(xwCIE64.Replace(toBeChanged, byCharReplace))
        ywCIE64 = SqlNumber(ywCIE64.Replace(toBeChanged, byCharReplace))
        xrCIESDO31 = SqlNumber(xrCIESDO31.Replace(toBeChanged, byCharReplace))
        yrCIESDO31 = SqlNumber(yrCIESDO31.Replace(toBeChanged, byCharReplace))
        xgCIESDO31 = SqlNumber(xgCIESDO31.Replace(toBeChanged, byCharReplace))
        ygCIESDO31 = SqlNumber(ygCIESDO31.Replace(toBeChanged, byCharReplace))
        xbCIESDO31 = SqlNumber(xbCIESDO31.Replace(toBeChanged, byCharReplace))
        ybCIESDO31 = SqlNumber(ybCIESDO31.Replace(toBeChanged, byCharReplace))
        xwCIESDO31 = SqlNumber(xwCIESDO31.Replace(toBeChanged, byCharReplace))
        ywCIESDO31 = SqlNumber(ywCIESDO31.Replace(toBeChanged, byCharReplace))
        xrCIESDO64 = SqlNumber(xrCIESDO64.Replace(toBeChanged, byCharReplace))
        yrCIESDO64 = SqlNumber(yrCIESDO64.Replace(toBeChanged, byCharReplace))
        xgCIESDO64 = SqlNumber(xgCIESDO64.Replace(toBeChanged, byCharReplace))
        ygCIESDO64 = SqlNumber(ygCIESDO64.Replace(toBeChanged, byCharReplace))
        xbCIESDO64 = SqlNumber(xbCIESDO64.Replace(toBeChanged, byCharReplace))
        ybCIESDO64 = SqlNumber(ybCIESDO64.Replace(toBeChanged, byCharReplace))
        xwCIESDO64 = SqlNumber(xwCIESDO64.Replace(toBeChanged, byCharReplace))
        ywCIESDO64 = SqlNumber(ywCIESDO64.Replace(toBeChanged, byCharReplace))
        xrVOS = SqlNumber(xrVOS.Replace(toBeChanged, byCharReplace))
        yrVOS = SqlNumber(yrVOS.Replace(toBeChanged, byCharReplace))
        xgVOS = SqlNumber(xgVOS.Replace(toBeChanged, byCharReplace))
        ygVOS = SqlNumber(ygVOS.Replace(toBeChanged, byCharReplace))
        xbVOS = SqlNumber(xbVOS.Replace(toBeChanged, byCharReplace))
        ybVOS = SqlNumber(ybVOS.Replace(toBeChanged, byCharReplace))
        xwVOS = SqlNumber(xwVOS.Replace(toBeChanged, byCharReplace))
        ywVOS = SqlNumber(ywVOS.Replace(toBeChanged, byCharReplace))

        xrSS2 = SqlNumber(xrSS2.Replace(toBeChanged, byCharReplace))
        yrSS2 = SqlNumber(yrSS2.Replace(toBeChanged, byCharReplace))
        xgSS2 = SqlNumber(xgSS2.Replace(toBeChanged, byCharReplace))
        ygSS2 = SqlNumber(ygSS2.Replace(toBeChanged, byCharReplace))
        xbSS2 = SqlNumber(xbSS2.Replace(toBeChanged, byCharReplace))
        ybSS2 = SqlNumber(ybSS2.Replace(toBeChanged, byCharReplace))
        xwSS2 = SqlNumber(xwSS2.Replace(toBeChanged, byCharReplace))
        ywSS2 = SqlNumber(ywSS2.Replace(toBeChanged, byCharReplace))

        xrSS10 = SqlNumber(xrSS10.Replace(toBeChanged, byCharReplace))
        yrSS10 = SqlNumber(yrSS10.Replace(toBeChanged, byCharReplace))
        xgSS10 = SqlNumber(xgSS10.Replace(toBeChanged, byCharReplace))
        ygSS10 = SqlNumber(ygSS10.Replace(toBeChanged, byCharReplace))
        xbSS10 = SqlNumber(xbSS10.Replace(toBeChanged, byCharReplace))
        ybSS10 = SqlNumber(ybSS10.Replace(toBeChanged, byCharReplace))
        xwSS10 = SqlNumber(xwSS10.Replace(toBeChanged, byCharReplace))
        ywSS10 = SqlNumber(ywSS10.Replace(toBeChanged, byCharReplace))

        ' Update record in query
        Dim SQL As String = "UPDATE [MonitorInfo] SET xRCIE31 = " & xrCIE31 & ", yRCIE31 = " & _
                            yrCIE31 & ", xGCIE31 = " & xgCIE31 & ", yGCIE31 = " & ygCIE31 & _
                            ", xBCIE31 = " & xbCIE31 & ", yBCIE31 = " & ybCIE31 & ", xWCIE31 = " & _
                            xwCIE31 & ", yWCIE31 = " & ywCIE31 & ", xRCIE64 = " & xrCIE64 & _
                            ", yRCIE64 = " & yrCIE64 & ", xGCIE64 = " & xgCIE64 & _
                            ", yGCIE64 = " & ygCIE64 & ", xBCIE64 = " & xbCIE64 & _
                            ", yBCIE64 = " & ybCIE64 & ", xWCIE64 = " & xwCIE64 & _
                            ", yWCIE64 = " & ywCIE64 & ", xRCIESDO31 = " & xrCIESDO31 & _
                            ", yRCIESDO31 = " & yrCIESDO31 & ", xGCIESDO31 = " & xgCIESDO31 & _
                            ", yGCIESDO31 = " & ygCIESDO31 & ", xBCIESDO31 = " & xbCIESDO31 & _
                            ", yBCIESDO31 = " & ybCIESDO31 & ", xWCIESDO31 = " & xwCIESDO31 & _
                            ", yWCIESDO31 = " & ywCIESDO31 & ", xRCIESDO64 = " & _
                            xrCIESDO64 & ", yRCIESDO64 = " & yrCIESDO64 & ", xGCIESDO64 = " & _
                            xgCIESDO64 & ", yGCIESDO64 = " & ygCIESDO64 & ", xBCIESDO64 = " & _
                            xbCIESDO64 & ", yBCIESDO64 = " & ybCIESDO64 & ", xWCIESDO64 = " & _
                            xwCIESDO64 & ", yWCIESDO64 = " & ywCIESDO64 & ", xRVOS = " & _
                            xrVOS & ", yRVOS = " & yrVOS & ", xGVOS = " & xgVOS & ", yGVOS = " & _
                            ygVOS & ", xBVOS = " & xbVOS & ", yBVOS = " & ybVOS & ", xWVOS = " & _
                            xwVOS & ", yWVOS = " & ywVOS & ", xRSS2 = " & xrSS2 & ", yRSS2 = " & _
                            yrSS2 & ", xGSS2 = " & xgSS2 & ", yGSS2 = " & ygSS2 & ", xBSS2 = " & _
                            xbSS2 & ", yBSS2 = " & ybSS2 & ", xWSS2 = " & xwSS2 & ", yWSS2 = " & _
                            ywSS2 & ", xRSS10 = " & xrSS10 & ", yRSS10 = " & yrSS10 & ", xGSS10 = " & _
                            xgSS10 & ", yGSS10 = " & ygSS10 & ", xBSS10 = " & xbSS10 & ", yBSS10 = " & _
                            ybSS10 & ", xWSS10 = " & xwSS10 & _
                            ", yWSS10 = " & ywSS10 & " WHERE Attuale=true"
        ' Touches only rows flagged active; the monitor update time is stamped afterwards.
        CVCDatabase.DoUpdateQuery(SQL)

        WriteTimeMonitorUpdate()

        If (Not frmC Is Nothing) Then
            frmC.Refresh()

        End If
    End Sub

    ''' <summary>
    ''' Same conversion and all-or-nothing rule as WriteMonitorPhosphores for the four gamma values,
    ''' for example "2,2" becomes "2.2", but it stamps the gamma update time instead of the monitor
    ''' one.
    ''' </summary>
    Public Shared Sub WriteMonitorGamma(ByVal GammaR As String, ByVal GammaG As String, ByVal GammaB As String, ByVal GammaW As String)
        ' a causa dei problemi con il . e la , su account utente inglesi ho sostituito il separatore
        Dim toBeChanged As Char = ","c
        Dim byCharReplace As Char = "."c

        GammaR = SqlNumber(GammaR.Replace(toBeChanged, byCharReplace))
        GammaG = SqlNumber(GammaG.Replace(toBeChanged, byCharReplace))
        GammaB = SqlNumber(GammaB.Replace(toBeChanged, byCharReplace))
        GammaW = SqlNumber(GammaW.Replace(toBeChanged, byCharReplace))

        ' Update record in query
        Dim SQL As String = "UPDATE [MonitorInfo] SET GammaR = " & GammaR & ", GammaG = " & _
                            GammaG & ", GammaB = " & GammaB & ", GammaW = " & GammaW & _
                            " WHERE Attuale=true"

        CVCDatabase.DoUpdateQuery(SQL)

        WriteTimeGammaUpdate()

        If (Not frmC Is Nothing) Then
            frmC.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Parses with the invariant culture and reformats the number, so only digits, sign, period and
    ''' exponent reach the SQL text. Float style allows surrounding spaces, a leading sign, a
    ''' decimal point and an exponent but no thousands separator; " -1e-3 " returns "-0.001", and
    ''' empty text throws FormatException.
    ''' </summary>
    Private Shared Function SqlNumber(ByVal value As String) As String
        Dim number As Double = Double.Parse(value, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture)
        ' "NaN" and "Infinity" parse under the invariant culture but would not form numeric SQL
        ' literals, so they are rejected with FormatException as well.
        If Double.IsNaN(number) OrElse Double.IsInfinity(number) Then
            Throw New FormatException()
        End If
        ' "R" gives the round-trip form, so the text stored equals the parsed Double.
        Return number.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
    End Function

#End Region

#Region " Last Update "
    ''' <summary>
    ''' Reads the first row of Time: column 0 is skipped, column 1 is the monitor update text and
    ''' column 2 the gamma one. A null cell becomes an empty string through ToString; an empty table
    ''' fails at index 0.
    ''' </summary>
    Private Shared Sub GetTimeMonitorUpdate()

        ' Definisco SELECT
        Dim SQL As String = "Select [Time].* FROM [Time]"
        Dim dvDatabase As DataView = CVCDatabase.DoSelectQueryDataView(SQL)
        MTimeUpdate.LastMonitorUpdate = dvDatabase(0)(1).ToString
        MTimeUpdate.LastGammaUpdate = dvDatabase(0)(2).ToString

    End Sub

    ''' <summary>
    ''' Copy of the texts cached by GetTimeMonitorUpdate; the write methods do not refresh it, so it
    ''' lags until InitializeMonitor runs again.
    ''' </summary>
    Public Shared ReadOnly Property MonitorTimeUpdate() As struct_MTimeUpdate
        Get
            MonitorTimeUpdate = MTimeUpdate
        End Get
    End Property

    ''' <summary>
    ''' The stamp uses the current culture's long date and short time, so its wording differs
    ''' between user accounts. The UPDATE has no WHERE clause and sets every row of Time, while
    ''' GetTimeMonitorUpdate reads only the first.
    ''' </summary>
    Private Shared Sub WriteTimeMonitorUpdate()
        ' crea timestamp attuale
        Dim timeStamp As String = Today.ToLongDateString & " " & Now.ToShortTimeString

        ' aggiorna tabella monitor
        Dim SQL As String = "UPDATE [Time] SET [Last Monitor Update] = '" & timeStamp & "'"
        CVCDatabase.DoUpdateQuery(SQL)
    End Sub

    ''' <summary>
    ''' Same as WriteTimeMonitorUpdate, but for the gamma column.
    ''' </summary>
    Private Shared Sub WriteTimeGammaUpdate()
        ' crea timestamp attuale
        Dim timeStamp As String = Today.ToLongDateString & " " & Now.ToShortTimeString

        ' aggiorna tabella monitor
        Dim SQL As String = "UPDATE [Time] SET [Last Gamma Update] = '" & timeStamp & "'"
        CVCDatabase.DoUpdateQuery(SQL)
    End Sub

#End Region

#End Region

#Region " Monitor Setup "
    ''' <summary>
    ''' Opens a new non-modal setup form on each call; earlier instances stay open.
    ''' </summary>
    Public Shared Sub SetupMonitor()

        Dim fSM As frmSetupMonitor = New frmSetupMonitor
        fSM.Show()

    End Sub
#End Region

#Region " Gamma evaluation "
    ''' <summary>
    ''' Opens a new non-modal gamma evaluation form on each call, as SetupMonitor does.
    ''' </summary>
    Public Shared Sub GammaEvaluation()

        Dim fGE As frmGammaEvaluation = New frmGammaEvaluation
        fGE.Show()

    End Sub

#End Region

#Region "Monitor Size & Scale"
    ''' <summary>
    ''' Computes factor = (reference resolution / actual resolution) × fixed form scale for each
    ''' axis and stores the results for AdjustForm and ResizeScaleFactor.
    ''' </summary>
    Private Shared Sub CalculateResizeRatio()

        Dim iHorzRes As Integer ' screen horizont resol (px)
        Dim iVertRes As Integer ' screen vertic resol (px)
        Dim ResRatioX As Single
        Dim ResRatioY As Single
        Dim fFormScaleX As Single
        Dim fFormScaleY As Single

        iHorzRes = f.CurrentSettings.HorizontalResolution
        iVertRes = f.CurrentSettings.VerticalResolution

        ' These constants match 1366/1920 and 768/1080 to seven digits, so the product reduces to
        ' about 1366/width and 768/height. At 1366 by 768 both factors come out near 1.0; at 1920
        ' by 1080 both are about 0.711, which shrinks forms.
        fFormScaleX = 0.7114583
        fFormScaleY = 0.7111111

        ' The / operator on two Integers yields a floating value in Visual Basic, so a zero
        ' resolution gives an infinite factor rather than an exception.
        ResRatioX = (MAXHORZRES / iHorzRes) * fFormScaleX
        ResRatioY = (MAXVERTRES / iVertRes) * fFormScaleY

        tResizeScale.ScaleResizeX = ResRatioX
        tResizeScale.ScaleResizeY = ResRatioY

    End Sub
    ''' <summary>
    ''' Applies the stored factors to a form and its child controls through Form.Scale. Each call
    ''' scales the current size again, so calling it twice on one form at 1920 by 1080 gives about
    ''' 0.711 × 0.711 ≈ 0.506 of the original size. Before GetMonitorData has run both factors are
    ''' zero.
    ''' </summary>
    Public Shared Sub AdjustForm(ByVal FormOriginal As Form)

        FormOriginal.AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
        FormOriginal.AutoSizeMode = AutoSizeMode.GrowAndShrink
        FormOriginal.AutoSize = False

        FormOriginal.Scale(New SizeF(tResizeScale.ScaleResizeX, tResizeScale.ScaleResizeY))

    End Sub

    ''' <summary>
    ''' Copy of the factors for callers that scale things themselves; like AdjustForm, it reflects
    ''' the last GetMonitorData call.
    ''' </summary>
    Public Shared ReadOnly Property ResizeScaleFactor() As struct_ResizeScale
        Get
            ResizeScaleFactor = tResizeScale
        End Get
    End Property

#End Region

End Class
