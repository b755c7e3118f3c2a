''' <summary>
''' Converts colour values between CIE spaces: XYZ, chromaticities, L*a*b*, L*u*v*, their polar
''' forms, u'v' and cone-type LMS spaces. It also computes colour differences (CIE76, CIE94, CMC,
''' CIEDE2000 and an OSA-type measure), whiteness and tint indices, and monitor RGB values. All
''' members are Shared, and most conversions are pure functions that return small structures of
''' Single values. Each overload that takes an observer name and a reference-white name looks up the
''' white's XYZ through ReferenceWhite.ReferenceWhite and forwards to the overload taking Xn, Yn,
''' Zn, while compound conversions chain through XYZ or L*a*b*. The only shared state is the cached
''' colour-difference weights and their update time: InitializeColorSpace must load them from the
''' database before DESetting or DESettingTimeUpdate return anything but defaults, and
''' WriteDESetting stores new weights without reloading that cache.
''' </summary>
Public Class ColorSpace
    ''' <summary>
    ''' Result of the last DESetting select; GetDESetting copies its first row into tDESetting.
    ''' </summary>
    Private Shared DataSetDE As DataSet
    ''' <summary>
    ''' Cached weighting factors exposed through DESetting; every field stays 0 until GetDESetting
    ''' has run.
    ''' </summary>
    Private Shared tDESetting As struct_DESetting
    ''' <summary>
    ''' Result of the last select on the Time table, read by GetTimeDESettingUpdate.
    ''' </summary>
    Private Shared DatasetDETimeUpdate As DataSet
    ''' <summary>
    ''' Text of the last DE-setting update time; Nothing until GetTimeDESettingUpdate has run.
    ''' </summary>
    Private Shared DESTimeUpdate As String

#Region "ColorSpace"
    'Standard-Definitionen
    Public Structure struct_XYZ
        Public X As Single
        Public Y As Single
        Public Z As Single
    End Structure

    ''' <summary>
    ''' Ybig holds the luminance Y, because Visual Basic names are case-insensitive and a field
    ''' named Y would clash with y.
    ''' </summary>
    Public Structure struct_xyY
        Public x As Single
        Public y As Single
        Public Ybig As Single
    End Structure

    ''' <summary>
    ''' Chromaticity coordinates of X, Y and Z; as produced by ConvertXYZToxyzcc they sum to 1.
    ''' </summary>
    Public Structure struct_xyzcc
        Public xcc As Single
        Public ycc As Single
        Public zcc As Single
    End Structure

    ''' <summary>
    ''' Bundles the three XYZ-based forms that GetCIEColorSystemsFromXYZ and
    ''' GetCIEColorSystemsFromxyY fill together.
    ''' </summary>
    Public Structure struct_CIEColorSystems
        Public XYZ As struct_XYZ
        Public xyzcc As struct_xyzcc
        Public xyY As struct_xyY
    End Structure

    Public Structure struct_Labstar
        Public Lstar As Single
        Public astar As Single
        Public bstar As Single
    End Structure

    ''' <summary>
    ''' Polar form of L*a*b*: Hab is a hue angle in degrees from 0 up to below 360, and Cabstar is
    ''' the length of (a*, b*).
    ''' </summary>
    Public Structure struct_LHabCabstar
        Public Lstar As Single
        Public Hab As Single
        Public Cabstar As Single
    End Structure

    Public Structure struct_Luvstar
        Public Lstar As Single
        Public ustar As Single
        Public vstar As Single
    End Structure

    ''' <summary>
    ''' Polar form of L*u*v*, with the hue in degrees as ConvertLuvstarToLHuvCuvstar computes it.
    ''' </summary>
    Public Structure struct_LHuvCuvstar
        Public Lstar As Single
        Public Huv As Single
        Public Cuvstar As Single
    End Structure

    ''' <summary>
    ''' u' and v' chromaticities as computed by ConvertXYZTouvapostr.
    ''' </summary>
    Public Structure struct_uvapostr
        Public uapostr As Single
        Public vapostr As Single
    End Structure

    ''' <summary>
    ''' Cone-type values from ConvertXYZToLMS; for each observer case there, L + M equals Y up to
    ''' rounding.
    ''' </summary>
    Public Structure struct_LMS
        Public L As Single
        Public M As Single
        Public S As Single
    End Structure

    ''' <summary>
    ''' L, M and S each divided by L + M, so lcc + mcc is 1 and scc is S relative to L + M.
    ''' </summary>
    Public Structure struct_lmscc
        Public lcc As Single
        Public mcc As Single
        Public scc As Single
    End Structure

    ''' <summary>
    ''' l = L/(L+M), s = S/(L+M) and Ybig = L + M, as built by ConvertLMSTolsY.
    ''' </summary>
    Public Structure struct_lsY
        Public l As Single
        Public s As Single
        Public Ybig As Single
    End Structure

    Public Structure struct_ColorPlus
        Dim Color As Drawing.Color                'Gefaktes Büntefarbe
        Dim Faked As Boolean                'Gibt an ob die Farbe in den Farbraum gefaked wurde
    End Structure


#Region "Allgemeine Farbraumberechnungen"

    ''' <summary>
    ''' Loads both cached values; run it before reading DESetting or DESettingTimeUpdate, and again
    ''' after a write so the cache matches the table.
    ''' </summary>
    Public Shared Sub InitializeColorSpace()
        Call ColorSpace.GetDESetting()
        Call ColorSpace.GetTimeDESettingUpdate()
    End Sub

    ''' <summary>
    ''' Show opens the form non-modally and returns at once, so nothing after this call waits for
    ''' the user's input.
    ''' </summary>
    Public Shared Sub SetupDESetting()
        Dim frmDES As New frmDESetting
        frmDES.Show()
    End Sub

    ''' <summary>
    ''' Weighting parameters for the difference formulas: CMC l and c, CIE94 kL, kC and kH, and
    ''' CIEDE2000 kL, kC and kH. They match the eight weighting arguments of ConvertXYZToDE in the
    ''' same order.
    ''' </summary>
    Public Structure struct_DESetting
        Public CMCl As Single
        Public CMCc As Single
        Public CIE94kL As Single
        Public CIE94kC As Single
        Public CIE94kH As Single
        Public CIEDE00kL As Single
        Public CIEDE00kC As Single
        Public CIEDE00kH As Single
    End Structure

    ''' <summary>
    ''' Reads the first row of the DESetting table; columns 1 to 8 map in order to CMCl through
    ''' CIEDE00kH, and column 0 is skipped. An empty table makes Item(0) throw, and a cell that
    ''' cannot convert to Single throws at its implicit conversion.
    ''' </summary>
    Public Shared Sub GetDESetting()
        Dim StrSqlString As String = "SELECT [DESetting].* FROM [DESetting]"
        DataSetDE = CVCDatabase.DoSelectQuery(StrSqlString)

        ' The new DataTable is replaced at once by the query's first table.
        Dim dtDESetting As New DataTable
        dtDESetting = DataSetDE.Tables(0)

        Dim dvDESetting As New DataView(dtDESetting)
        tDESetting.CMCl = dvDESetting.Item(0)(1)
        tDESetting.CMCc = dvDESetting.Item(0)(2)
        tDESetting.CIE94kL = dvDESetting.Item(0)(3)
        tDESetting.CIE94kC = dvDESetting.Item(0)(4)
        tDESetting.CIE94kH = dvDESetting.Item(0)(5)
        tDESetting.CIEDE00kL = dvDESetting.Item(0)(6)
        tDESetting.CIEDE00kC = dvDESetting.Item(0)(7)
        tDESetting.CIEDE00kH = dvDESetting.Item(0)(8)
    End Sub

    ''' <summary>
    ''' Returns a copy of the cached structure, because it is a value type; changing the copy does
    ''' not alter the cache.
    ''' </summary>
    Public Shared ReadOnly Property DESetting() As struct_DESetting
        Get
            DESetting = tDESetting
        End Get
    End Property

    ''' <summary>
    ''' Stores eight weighting factors given as text. Commas become dots, so "1,5" and "1.5" both
    ''' parse to 1.5, and ToSqlNumber then rewrites each value as invariant number text, or Nothing
    ''' if it does not parse. tDESetting is not reloaded here; ResetDESetting calls
    ''' InitializeColorSpace afterwards for that purpose.
    ''' </summary>
    Public Shared Sub WriteDESetting(ByVal CMCl As String, ByVal CMCc As String, ByVal CIE94kL As String, ByVal CIE94kC As String, ByVal CIE94kH As String, ByVal CIEDE00kL As String, ByVal CIEDE00kC As String, ByVal CIEDE00kH As String)

        Dim cFrom As Char = ","
        Dim cTo As Char = "."
        CMCl = ToSqlNumber(CMCl.Replace(cFrom, cTo))
        CMCc = ToSqlNumber(CMCc.Replace(cFrom, cTo))
        CIE94kL = ToSqlNumber(CIE94kL.Replace(cFrom, cTo))
        CIE94kC = ToSqlNumber(CIE94kC.Replace(cFrom, cTo))
        CIE94kH = ToSqlNumber(CIE94kH.Replace(cFrom, cTo))
        CIEDE00kL = ToSqlNumber(CIEDE00kL.Replace(cFrom, cTo))
        CIEDE00kC = ToSqlNumber(CIEDE00kC.Replace(cFrom, cTo))
        CIEDE00kH = ToSqlNumber(CIEDE00kH.Replace(cFrom, cTo))

        'Append to DB
        Dim StrSqlString As String = "UPDATE [DESetting] SET CMCl = " & CMCl & ", CMCc = " & CMCc & ", CIE94kl = " & CIE94kL & ", CIE94kc = " & CIE94kC & ", CIE94kh = " & CIE94kH & ", CIEDE00kl = " & CIEDE00kL & ", CIEDE00kc = " & CIEDE00kC & ", CIEDE00kh = " & CIEDE00kH

        ' Contains(Nothing) finds any value that ToSqlNumber rejected; a single bad value blocks
        ' the whole update, not just its own column.
        Dim AllNumbers As Boolean = Not {CMCl, CMCc, CIE94kL, CIE94kC, CIE94kH, CIEDE00kL, CIEDE00kC, CIEDE00kH}.Contains(Nothing)
        If AllNumbers Then Call CVCDatabase.DoUpdateQuery(StrSqlString)

        ' The time stamp is written and frmC refreshed even when AllNumbers is False and nothing
        ' was updated.
        Call ColorSpace.WriteTimeDESettingUpdate()
        If Not IsNothing(CVC.frmC) Then frmC.Refresh()
    End Sub

    'Only plain numbers go into the SQL text
    Private Shared Function ToSqlNumber(ByVal Value As String) As String
        Dim Number As Single
        ' Parsing with the invariant culture makes the dot the only decimal mark, and
        ' NumberStyles.Float also accepts signs and exponents, so "1e3" becomes "1000". The "R"
        ' format writes text that parses back to the same Single, e.g. "2.50" becomes "2.5"; text
        ' that does not parse returns Nothing.
        If Single.TryParse(Value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Number) Then
            Return Number.ToString("R", Globalization.CultureInfo.InvariantCulture)
        End If
        Return Nothing
    End Function

    Public Shared Sub ResetDESetting()
        'When resetting all DE to 1
        Dim one As Single = 1
        ' The same text is passed for all eight factors, and WriteDESetting normalizes it like any
        ' user input.
        Dim DefaultSettingString As String = one.ToString
        Call ColorSpace.WriteDESetting(DefaultSettingString, DefaultSettingString, DefaultSettingString, DefaultSettingString, DefaultSettingString, DefaultSettingString, DefaultSettingString, DefaultSettingString)

        ' Reloads the cache and the time stamp so that DESetting reflects the reset values.
        Call ColorSpace.InitializeColorSpace()
    End Sub

    Private Shared Sub WriteTimeDESettingUpdate()
        'Some obsessed soul wants to know when the setup has been made
        Dim TimeNowString As String = Today.ToLongDateString & " " & Now.ToShortTimeString
        Dim StrSqlString As String
        ' The time text is the current-culture long date plus the short time, so its format
        ' follows the machine's regional settings. It is stored as text and read back unparsed,
        ' and the UPDATE has no WHERE clause, so every row of [Time] receives it.
        StrSqlString = "UPDATE [Time] SET [Last DE Setting Update] = '" & TimeNowString & "'"
        Call CVCDatabase.DoUpdateQuery(StrSqlString)
    End Sub

    ''' <summary>
    ''' Keeps column 3 of the first row of [Time] as text; the position is fixed, so reordering the
    ''' table's columns changes what is read, and an empty table makes Item(0) throw.
    ''' </summary>
    Private Shared Sub GetTimeDESettingUpdate()
        Dim StrSqlString As String
        StrSqlString = "Select [Time].* FROM [Time]"
        DatasetDETimeUpdate = CVCDatabase.DoSelectQuery(StrSqlString)

        Dim dtTime As New DataTable
        dtTime = DatasetDETimeUpdate.Tables(0)

        Dim dvTime As New DataView(dtTime)
        DESTimeUpdate = dvTime.Item(0)(3).ToString
    End Sub

    ''' <summary>
    ''' Nothing until InitializeColorSpace, through GetTimeDESettingUpdate, has run.
    ''' </summary>
    Public Shared ReadOnly Property DESettingTimeUpdate() As String
        Get
            DESettingTimeUpdate = DESTimeUpdate
        End Get
    End Property

#End Region


#Region "Converting Functions"

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' Die Funktionen zum Rechnen von den einzelnen Farbräumen untereinander
    '*******************************************************************************************************
    '*******************************************************************************************************

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' CIE Compound Tristumulus
    ' Function can even be used for fake calculations
    ' Doesn't need WhitePoint

    'CIE XYZ to CIE xcc,ycc,zcc
    Public Shared Function ConvertXYZToxyzcc(ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_xyzcc
        ' Divides each component by X + Y + Z, so the results sum to 1; X 20, Y 30, Z 50 gives
        ' 0.2, 0.3 and 0.5. When all three are zero, each division is 0/0 and yields NaN for
        ' Single.
        Dim xyzcc As New struct_xyzcc
        With xyzcc
            .xcc = X / (X + Y + Z)
            .ycc = Y / (X + Y + Z)
            .zcc = Z / (X + Y + Z)
        End With
        Return xyzcc
    End Function

    'CIE XYZ to CIE xyY
    Public Shared Function ConvertXYZToxyY(ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_xyY
        ' Uses the same sums as ConvertXYZToxyzcc but keeps Y itself in Ybig; X 20, Y 30, Z 50
        ' gives x 0.2, y 0.3 and Ybig 30.
        Dim tEmpty As struct_xyY
        With tEmpty
            .x = X / (X + Y + Z)
            .y = Y / (X + Y + Z)
            .Ybig = Y
        End With
        Return tEmpty
    End Function

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' CIE 76 Color Systems
    ' Needs WhitePoint, use XYZ-WhitePoint-Function with Standard Observer
    ' But Faking is possible

    'CIE XYZ to CIE Lab* 
    Public Shared Function ConvertXYZToLabstar(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_Labstar
        'Get Referencewhite for Observer and Type
        Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        ' Only the XYZ of the white looked up for this observer and white name is used; the
        ' conversion itself is done by the overload that takes Xn, Yn and Zn.
        Dim Xn As Single = RW.CIEColorSystems.XYZ.X
        Dim Yn As Single = RW.CIEColorSystems.XYZ.Y
        Dim Zn As Single = RW.CIEColorSystems.XYZ.Z

        'Convert
        Dim Labstar As struct_Labstar
        Labstar = ConvertXYZToLabstar(sObserver, X, Y, Z, Xn, Yn, Zn)
        Return Labstar
    End Function

    ''' <summary>
    ''' Computes L*a*b* from the ratios to the white. A ratio below 0.008856 goes through the linear
    ''' form 7.787·t + 16/116, otherwise through the cube root. Example: all three ratios 0.125 give
    ''' f = 0.5, so L* = 116·0.5 − 16 = 42 and a* = b* = 0. A zero white component makes its ratio
    ''' infinite or NaN.
    ''' </summary>
    Public Shared Function ConvertXYZToLabstar(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_Labstar
        Dim Exp As Single = 1 / 3

        'If Not white then convert it
        Dim X_Xn As Single = X / Xn
        Dim Y_Yn As Single = Y / Yn
        Dim Z_Zn As Single = Z / Zn

        Dim fX As Single
        If X_Xn < 0.008856 Then
            fX = 7.787 * X_Xn + 16 / 116
        Else
            fX = X_Xn ^ Exp
        End If

        Dim fY As Single
        If Y_Yn < 0.008856 Then
            fY = 7.787 * Y_Yn + 16 / 116
        Else
            fY = Y_Yn ^ Exp
        End If

        Dim fZ As Single
        If Z_Zn < 0.008856 Then
            fZ = 7.787 * Z_Zn + 16 / 116
        Else
            fZ = Z_Zn ^ Exp
        End If

        ' Lstar is declared without a type, so it is an Object holding a Double until it is stored
        ' in the Single field. L* uses 903.3·t at or below 0.008856, regardless of which branch fY
        ' took.
        Dim Lstar
        If Y_Yn > 0.008856 Then
            Lstar = 116 * fY - 16
        Else
            Lstar = 903.3 * Y_Yn
        End If

        Dim astar = 500 * (fX - fY)
        Dim bstar = 200 * (fY - fZ)

        Dim Labstar As New struct_Labstar
        With Labstar
            .Lstar = Lstar
            .astar = astar
            .bstar = bstar
        End With

        Return Labstar
    End Function

    'CIE XYZ to CIE L*h*Cab*
    Public Shared Function ConvertXYZToLHabCabstar(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_LHabCabstar
        ' Builds L*a*b* through the reference-white lookup and then converts it to polar form.
        Dim Labstar As struct_Labstar = ConvertXYZToLabstar(sObserver, sReferenceWhite, X, Y, Z)
        Dim Lstar As Single = Labstar.Lstar
        Dim astar As Single = Labstar.astar
        Dim bstar As Single = Labstar.bstar

        Dim LHabCabstar As New struct_LHabCabstar
        LHabCabstar = ConvertLabstarToLHabCabstar(Lstar, astar, bstar)
        Return LHabCabstar
    End Function

    ''' <summary>
    ''' The same chain as the overload above, with the white passed in directly.
    ''' </summary>
    Public Shared Function ConvertXYZToLHabCabstar(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_LHabCabstar
        Dim Labstar As struct_Labstar = ConvertXYZToLabstar(sObserver, X, Y, Z, Xn, Yn, Zn)
        Dim Lstar As Single = Labstar.Lstar
        Dim astar As Single = Labstar.astar
        Dim bstar As Single = Labstar.bstar

        Dim LHabCabstar As New struct_LHabCabstar
        LHabCabstar = ConvertLabstarToLHabCabstar(Lstar, astar, bstar)
        Return LHabCabstar
    End Function

    'CIE XYZ to CIE u'v'
    Public Shared Function ConvertXYZTouvapostr(ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_uvapostr
        ' u' = 4X/(X + 15Y + 3Z) and v' = 9Y/(X + 15Y + 3Z), with no white point. X = Y = Z = 1
        ' gives a denominator of 19, u' ≈ 0.2105 and v' ≈ 0.4737; a zero denominator gives NaN.
        Dim uvapostr As New struct_uvapostr With {
                .uapostr = 4 * X / (X + 15 * Y + 3 * Z),
                .vapostr = 9 * Y / (X + 15 * Y + 3 * Z)
        }

        Return uvapostr
    End Function

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' CIE Uniform Color Systems
    ' Needs WhitePoint, use XYZ-WhitePoint-Function with Standard Observer
    ' But Faking is possible

    'CIE XYZ to CIE L*u*v* (only possible to Standard Observer)
    Public Shared Function ConvertXYZToLuvstar(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_Luvstar
        ' Looks up the white and forwards to the overload taking Xn, Yn and Zn.
        Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        Dim Xn As Single = RW.CIEColorSystems.XYZ.X
        Dim Yn As Single = RW.CIEColorSystems.XYZ.Y
        Dim Zn As Single = RW.CIEColorSystems.XYZ.Z

        Dim Luvstar As struct_Luvstar
        Luvstar = ConvertXYZToLuvstar(sObserver, X, Y, Z, Xn, Yn, Zn)
        Return Luvstar
    End Function

    ''' <summary>
    ''' Computes L*u*v* from chromaticities. x and y from ConvertXYZToxyzcc map to u' and v' through
    ''' d = −2x + 12y + 3, which gives the same values as ConvertXYZTouvapostr gives from XYZ, and
    ''' the white's u'n and v'n are found the same way. L* is found as in the L*a*b* conversion,
    ''' then u* = 13·L*·(u' − u'n) and v* = 13·L*·(v' − v'n).
    ''' </summary>
    Public Shared Function ConvertXYZToLuvstar(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_Luvstar
        'Auf Chromizitäten umrechnen
        Dim xccluvstar As Single
        Dim yccluvstar As Single
        Dim d As Single
        Dim xucluvstar As Single
        Dim yucluvstar As Single
        Dim y_yn As Single
        Dim ExpForL As Single = 1 / 3

        Dim xyzccValue As struct_xyzcc = ConvertXYZToxyzcc(X, Y, Z)
        Dim xc As Single = xyzccValue.xcc
        Dim yc As Single = xyzccValue.ycc
        ' Example: x = y = 1/3 gives d ≈ 6.333, u' ≈ 0.2105 and v' ≈ 0.4737, matching X = Y = Z in
        ' ConvertXYZTouvapostr.
        d = -2 * xc + 12 * yc + 3

        xccluvstar = 4 * xc / d
        yccluvstar = 9 * yc / d

        Dim xnc As Single = Xn / (Xn + Yn + Zn)
        Dim ync As Single = Yn / (Xn + Yn + Zn)
        d = -2 * xnc + 12 * ync + 3
        xucluvstar = 4 * xnc / d
        yucluvstar = 9 * ync / d


        'Calculate CIE L*
        Dim Lstar As Single
        ' Lstar first holds f(Y/Yn) and is then turned into L*, so these two steps must stay in
        ' this order; Y/Yn = 0.125 gives 0.5 and then 42.
        y_yn = Y / Yn
        If y_yn < 0.008856 Then
            Lstar = 7.787 * y_yn + 16 / 116
        Else
            Lstar = y_yn ^ ExpForL
        End If

        If y_yn > 0.008856 Then
            Lstar = 116 * Lstar - 16
        Else
            Lstar = 903.3 * y_yn
        End If

        'Calculate CIE u*v*
        Dim ustar As Single
        Dim vstar As Single
        ' A colour with the white's chromaticity gets u* = v* = 0, whatever its L*.
        ustar = 13 * Lstar * (xccluvstar - xucluvstar)
        vstar = 13 * Lstar * (yccluvstar - yucluvstar)

        Dim Luvstar As New struct_Luvstar
        With Luvstar
            .Lstar = Lstar
            .ustar = ustar
            .vstar = vstar
        End With
        Return Luvstar
    End Function

    'CIE XYZ to CIE L*hu*v*Cu*v*
    Public Shared Function ConvertXYZToLHuvCuvstar(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_LHuvCuvstar
        ' Builds L*u*v* through the reference-white lookup and then converts it to polar form.
        Dim Luvstar As struct_Luvstar = ConvertXYZToLuvstar(sObserver, sReferenceWhite, X, Y, Z)
        Dim Lstar As Single = Luvstar.Lstar
        Dim ustar As Single = Luvstar.ustar
        Dim vstar As Single = Luvstar.vstar

        Dim LHuvCuvstar As New struct_LHuvCuvstar
        LHuvCuvstar = ConvertLuvstarToLHuvCuvstar(Lstar, ustar, vstar)
        Return LHuvCuvstar
    End Function

    Public Shared Function ConvertXYZToLHuvCuvstar(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_LHuvCuvstar
        ' The same chain with the white passed in directly.
        Dim Luvstar As struct_Luvstar = ConvertXYZToLuvstar(sObserver, X, Y, Z, Xn, Yn, Zn)
        Dim Lstar As Single = Luvstar.Lstar
        Dim ustar As Single = Luvstar.ustar
        Dim vstar As Single = Luvstar.vstar

        Dim LHuvCuvstar As New struct_LHuvCuvstar
        LHuvCuvstar = ConvertLuvstarToLHuvCuvstar(Lstar, ustar, vstar)
        Return LHuvCuvstar
    End Function

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' CIE 248 Color Systems
    ' Requires no white point
    ' But faking is possible

    'CIE XYZ to CIE LMS (CIE 248)
    Public Shared Function ConvertXYZToLMS(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_LMS
        ' A linear XYZ-to-LMS transform whose matrix is chosen by observer name; each "… LMS" and
        ' "… XYZ" pair selects the same coefficients. For SS2 and SS10, intermediate values mL, mM
        ' and mS are scaled per channel. Any other name matches no Case, so L, M and S stay 0. In
        ' each case L + M equals Y up to rounding (for VOS, 0.54308 + 0.45692 = 1 and the X and Z
        ' terms cancel), so Ybig in ConvertLMSTolsY reproduces Y.
        Dim L, M, S As Single
        Dim mL, mM, mS As Single
        Select Case sObserver
            Case Is = "VOS LMS", "VOS XYZ"
                L = 0.15516 * X + 0.54308 * Y - 0.03287 * Z
                M = -0.15516 * X + 0.45692 * Y + 0.03287 * Z
                S = 0.01608 * Z

            Case Is = "SS2 LMS", "SS2 XYZ"
                mL = 0.21057582 * X + 0.85509764 * Y - 0.03969827 * Z
                mM = -0.41707637 * X + 1.1772611 * Y + 0.07862825 * Z
                mS = 0.51683501 * Z

                L = 0.68990272 * mL
                M = 0.34832189 * mM
                S = 0.03710971 * mS

            Case Is = "SS10 LMS", "SS10 XYZ"
                mL = 0.21701045 * X + 0.83573367 * Y - 0.0435106 * Z
                mM = -0.42997951 * X + 1.20388946 * Y + 0.0862109 * Z
                mS = 0.46579234 * Z

                L = 0.69283932 * mL
                M = 0.34967567 * mM
                S = 0.0554786 * mS

        End Select

        Dim LMS As New struct_LMS With {
            .L = L,
            .M = M,
            .S = S
        }
        Return LMS
    End Function

    'CIE XYZ to CIE Lcc,Mcc,Scc
    Public Shared Function ConvertXYZTolmscc(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_lmscc
        ' ConvertLMSTolmscc divides by L + M without a zero check, so an unknown observer name
        ' yields 0/0 = NaN.
        Dim L, M, S As Single
        Dim LMS As struct_LMS = ConvertXYZToLMS(sObserver, X, Y, Z)
        L = LMS.L
        M = LMS.M
        S = LMS.S

        Dim lmscc As New struct_lmscc
        lmscc = ConvertLMSTolmscc(L, M, S)

        Return lmscc
    End Function

    'CIE XYZ to CIE lscYscorototo
    Public Shared Function ConvertXYZTolsY(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_lsY
        ' Builds lsY from the LMS values; for the known observers, Ybig equals Y up to rounding.
        Dim L, M, S As Single
        Dim LMS As struct_LMS = ConvertXYZToLMS(sObserver, X, Y, Z)
        L = LMS.L
        M = LMS.M
        S = LMS.S

        Dim lsY As New struct_lsY
        lsY = ConvertLMSTolsY(L, M, S)

        Return lsY
    End Function

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' reverse
    '*******************************************************************************************************
    '*******************************************************************************************************

    'CIE xyY to CIE XYZ
    Public Shared Function ConvertxyYToXYZ(ByVal x As Single, ByVal y As Single, ByVal Ybig As Single) As struct_XYZ
        ' X = x·Y/y and Z = (1 − x − y)·Y/y; x 0.2, y 0.4 and Y 40 give X 20 and Z 40. A y of 0
        ' divides by zero and gives Infinity or NaN.
        Dim Xout As Single
        Dim Yout As Single
        Dim Zout As Single

        Xout = x * Ybig / y
        Yout = Ybig
        Zout = (1 - x - y) * Ybig / y

        Dim XYZ As New struct_XYZ
        With XYZ
            .X = Xout
            .Y = Yout
            .Z = Zout
        End With
        Return XYZ
    End Function

    'CIE xyY to CIE xcc,ycc,zcc
    Public Shared Function ConvertxyYToxyzcc(ByVal x As Single, ByVal y As Single, ByVal Ybig As Single) As struct_xyzcc
        ' z is taken as 1 − x − y, so the three values sum to 1 for any x and y.
        Dim xyzcc As New struct_xyzcc
        With xyzcc
            .xcc = x
            .ycc = y
            .zcc = 1 - x - y
        End With
        Return xyzcc
    End Function

    'CIE L*a*b* to CIE XYZ
    Public Shared Function ConvertLabstarToXYZ(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal Lstar As Single, ByVal astar As Single, ByVal bstar As Single) As struct_XYZ
        'Get Referencewhite for Observer and Type
        Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        ' Looks up the white and forwards to the overload taking Xn, Yn and Zn.
        Dim Xn As Single = RW.CIEColorSystems.XYZ.X
        Dim Yn As Single = RW.CIEColorSystems.XYZ.Y
        Dim Zn As Single = RW.CIEColorSystems.XYZ.Z

        'Convert
        Dim XYZ As struct_XYZ
        XYZ = ConvertLabstarToXYZ(sObserver, Lstar, astar, bstar, Xn, Yn, Zn)
        Return XYZ
    End Function

    Public Shared Function ConvertLabstarToXYZ(ByVal sObserver As String, ByVal Lstar As Single, ByVal astar As Single, ByVal bstar As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_XYZ
        Dim X As Single
        Dim Y As Single
        Dim Z As Single

        If Lstar = 0 Then
            X = 0
            Y = 0
            Z = 0
        Else
            ' epsilonK^(1/3) is 6/29 ≈ 0.2069, the f value at which the cube and the linear form
            ' meet; L* > 7.999554 is the matching test for Y, since 116·0.2069 − 16 ≈ 8.
            Dim epsilonK As Single = (6 / 29) ^ 3
            Dim value As Single
            Dim value1 As Single

            Dim fY As Single
            fY = (Lstar + 16) / 116

            If Lstar > 7.999554 Then
                Y = fY ^ 3 * Yn
            Else
                Y = Yn * (fY - 16 / 116) / 7.787
            End If

            value = astar / 500 + fY
            value1 = -bstar / 200 + fY

            If value > epsilonK ^ (1 / 3) Then
                X = value ^ 3 * Xn
            Else
                X = Xn * (value - 16 / 116) / 7.787
            End If

            If value1 > epsilonK ^ (1 / 3) Then
                Z = value1 ^ 3 * Zn
            Else
                Z = Zn * (value1 - 16 / 116) / 7.787
            End If
        End If

        Dim XYZ As New struct_XYZ
        With XYZ
            .X = X
            .Y = Y
            .Z = Z
        End With

        Return XYZ
    End Function

    'CIE L*u*v* to CIE XYZ
    Public Shared Function ConvertLuvstarToXYZ(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal Lstar As Single, ByVal ustar As Single, ByVal vstar As Single) As struct_XYZ
        'Get Referencewhite for Observer and Type
        Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        ' Looks up the white and forwards to the overload taking Xn, Yn and Zn.
        Dim Xn As Single = RW.CIEColorSystems.XYZ.X
        Dim Yn As Single = RW.CIEColorSystems.XYZ.Y
        Dim Zn As Single = RW.CIEColorSystems.XYZ.Z

        'Convert
        Dim XYZ As struct_XYZ
        XYZ = ConvertLuvstarToXYZ(sObserver, Lstar, ustar, vstar, Xn, Yn, Zn)
        Return XYZ
    End Function

    Public Shared Function ConvertLuvstarToXYZ(ByVal sObserver As String, ByVal Lstar As Single, ByVal ustar As Single, ByVal vstar As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_XYZ
        Dim X As Single
        Dim Y As Single
        Dim Z As Single

        If Lstar = 0 Then
            X = 0
            Y = 0
            Z = 0
        Else
            Dim xWhite As Single
            Dim yWhite As Single
            Dim uWhite As Single
            Dim vWhite As Single

            xWhite = 4 * Xn / (Xn + 15 * Yn + 3 * Zn)
            yWhite = 1.5 * (6 * Yn / (Xn + 15 * Yn + 3 * Zn))
            uWhite = xWhite + ustar / (13 * Lstar)
            vWhite = yWhite + vstar / (13 * Lstar)

            Dim fY As Single
            Dim xWhitefin As Single
            Dim yWhitefin As Single
            Dim zWhitefin As Single

            Dim ufin As Single
            Dim vfin As Single

            fY = (Lstar + 16) / 116

            If Lstar > 7.999554 Then
                Y = fY ^ 3 * Yn
            Else
                Y = Yn * (fY - 16 / 116) / 7.787
            End If

            ' Example: u' ≈ 0.2105 and v' ≈ 0.4737 give a denominator of about 5.684 and x = y ≈
            ' 0.3333, which is the chromaticity of X = Y = Z.
            ufin = 9 * uWhite / (6 * uWhite - 16 * vWhite + 12)
            vfin = 4 * vWhite / (6 * uWhite - 16 * vWhite + 12)

            xWhitefin = ufin
            yWhitefin = vfin
            zWhitefin = 1 - xWhitefin - yWhitefin

            X = xWhitefin * (Y / vfin)
            Z = zWhitefin * (Y / vfin)
        End If

        Dim XYZ As New struct_XYZ
        With XYZ
            .X = X
            .Y = Y
            .Z = Z
        End With

        Return XYZ
    End Function

    'CIE LMS to CIE XYZ
    Public Shared Function ConvertLMSToXYZ(ByVal sObserver As String, ByVal L As Single, ByVal M As Single, ByVal S As Single) As struct_XYZ
        ' Inverse of ConvertXYZToLMS for the same observer names; for SS2 and SS10 the per-channel
        ' scaling is undone first, and in every case Y = L + M. Unknown names return zeros.
        Dim X As Single
        Dim Y As Single
        Dim Z As Single

        Select Case sObserver

            Case Is = "VOS XYZ", "VOS LMS"
                X = 2.94483 * L - 3.50013 * M + 13.17449 * S
                Y = L + M
                Z = 62.18906 * S

            Case Is = "SS2 XYZ", "SS2 LMS"
                Dim mL As Single = 1 / 0.68990272 * L
                Dim mM As Single = 1 / 0.34832189 * M
                Dim mS As Single = 1 / 0.03710971 * S
                X = 1.94735469 * mL - 1.41445123 * mM + 0.36476327 * mS
                Y = 0.68990272 * mL + 0.34832189 * mM
                Z = 1.93485343 * mS

            Case Is = "SS10 XYZ", "SS10 LMS"
                Dim mL As Single = 1 / 0.69283932 * L
                Dim mM As Single = 1 / 0.34967567 * M
                Dim mS As Single = 1 / 0.0554786 * S
                X = 1.93986443 * mL - 1.34664359 * mM + 0.43044935 * mS
                Y = 0.69283932 * mL + 0.34967567 * mM
                Z = 2.14687945 * mS
        End Select

        Dim XYZ As New struct_XYZ
        With XYZ
            .X = X
            .Y = Y
            .Z = Z
        End With

        Return XYZ
    End Function

    'CIE L*huv*Cstaruvstar to CIE Luvstar
    Public Shared Function ConvertLHuvCuvstarToLuvstar(ByVal Lstar As Single, ByVal Huv As Single, ByVal Cuvstar As Single) As struct_Luvstar
        ' Polar to rectangular with the hue in degrees; Huv 90 and chroma 10 give u* ≈ 0 and v* =
        ' 10.
        Dim L As Single
        Dim ustar As Single
        Dim vstar As Single

        L = Lstar
        ustar = Cuvstar * Math.Cos(Huv * Math.PI / 180)
        vstar = Cuvstar * Math.Sin(Huv * Math.PI / 180)

        Dim Luvstar As New struct_Luvstar
        With Luvstar
            .Lstar = L
            .ustar = ustar
            .vstar = vstar
        End With
        Return Luvstar
    End Function

    'CIE L*a*b* to CIE L*u*v*
    Public Shared Function ConvertLabstarToLuvstar(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal Lstar As Single, ByVal astar As Single, ByVal bstar As Single) As struct_Luvstar

        ' Goes through XYZ, with the same observer and white used for both steps.
        Dim XYZ As struct_XYZ = ConvertLabstarToXYZ(sObserver, sReferenceWhite, Lstar, astar, bstar)
        Dim X As Single = XYZ.X
        Dim Y As Single = XYZ.Y
        Dim Z As Single = XYZ.Z

        Dim Luvstar As struct_Luvstar
        Luvstar = ConvertXYZToLuvstar(sObserver, sReferenceWhite, X, Y, Z)
        Return Luvstar
    End Function

    Public Shared Function ConvertLabstarToLuvstar(ByVal sObserver As String, ByVal Lstar As Single, ByVal astar As Single, ByVal bstar As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_Luvstar
        ' The same chain with the white passed in directly.
        Dim XYZ As struct_XYZ = ConvertLabstarToXYZ(sObserver, Lstar, astar, bstar, Xn, Yn, Zn)
        Dim X As Single = XYZ.X
        Dim Y As Single = XYZ.Y
        Dim Z As Single = XYZ.Z

        Dim Luvstar As struct_Luvstar
        Luvstar = ConvertXYZToLuvstar(sObserver, X, Y, Z, Xn, Yn, Zn)
        Return Luvstar
    End Function

    'CIE LhabCabstar to CIE Labstar
    Public Shared Function ConvertLHabCabstarToLabstar(ByVal Lstar As Single, ByVal Hab As Single, ByVal Cabstar As Single) As struct_Labstar
        ' Polar to rectangular; Hab 90 and Cabstar 10 give a* ≈ 0 and b* = 10.
        Dim L As Single
        Dim astar As Single
        Dim bstar As Single

        L = Lstar
        astar = Cabstar * Math.Cos(Hab * Math.PI / 180)
        bstar = Cabstar * Math.Sin(Hab * Math.PI / 180)

        Dim Labstar As New struct_Labstar
        With Labstar
            .Lstar = L
            .astar = astar
            .bstar = bstar
        End With
        Return Labstar
    End Function

    'CIE L*u*v* to CIE L*a*b*
    Public Shared Function ConvertLuvstarToLabstar(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal Lstar As Single, ByVal ustar As Single, ByVal vstar As Single) As struct_Labstar
        Dim XYZ As New struct_XYZ
        ' Goes through XYZ, with the same observer and white used for both steps.
        XYZ = ConvertLuvstarToXYZ(sObserver, sReferenceWhite, Lstar, ustar, vstar)
        Dim X As Single = XYZ.X
        Dim Y As Single = XYZ.Y
        Dim Z As Single = XYZ.Z

        Dim Labstar As struct_Labstar
        Labstar = ConvertXYZToLabstar(sObserver, sReferenceWhite, X, Y, Z)
        Return Labstar
    End Function

    Public Shared Function ConvertLuvstarToLabstar(ByVal sObserver As String, ByVal Lstar As Single, ByVal ustar As Single, ByVal vstar As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_Labstar
        ' The same chain with the white passed in directly.
        Dim XYZ As struct_XYZ = ConvertLuvstarToXYZ(sObserver, Lstar, ustar, vstar, Xn, Yn, Zn)
        Dim X As Single = XYZ.X
        Dim Y As Single = XYZ.Y
        Dim Z As Single = XYZ.Z

        Dim Labstar As struct_Labstar
        Labstar = ConvertXYZToLabstar(sObserver, X, Y, Z, Xn, Yn, Zn)
        Return Labstar
    End Function

    'CIE L*a*b* to CIE Lhc
    Public Shared Function ConvertLabstarToLHabCabstar(ByVal Lstar As Single, ByVal astar As Single, ByVal bstar As Single) As struct_LHabCabstar
        Dim Hab As Single
        Dim Cabstar As Single
        Dim Habprime As Single

        Cabstar = Math.Sqrt(astar ^ 2 + bstar ^ 2)
        If astar = 0 Then
            Habprime = 0
        Else
            Habprime = 180 / Math.PI * Math.Atan(bstar / astar)
        End If

        ' The eight tests cover the nine sign combinations of a* and b* without overlap, so
        ' exactly one assignment runs.
        If astar >= 0 And bstar = 0 Then Hab = 0
        If astar > 0 And bstar > 0 Then Hab = Habprime
        If astar = 0 And bstar > 0 Then Hab = 90
        If astar < 0 And bstar > 0 Then Hab = Habprime + 180
        If astar < 0 And bstar = 0 Then Hab = 180
        If astar < 0 And bstar < 0 Then Hab = Habprime + 180
        If astar = 0 And bstar < 0 Then Hab = 270
        If astar > 0 And bstar < 0 Then Hab = Habprime + 360

        Dim LHabCabstar As New struct_LHabCabstar
        With LHabCabstar
            .Lstar = Lstar
            .Cabstar = Cabstar
            .Hab = Hab
        End With
        Return LHabCabstar
    End Function

    'CIE L*u*v* to CIE Lhuvc
    Public Shared Function ConvertLuvstarToLHuvCuvstar(ByVal Lstar As Single, ByVal ustar As Single, ByVal vstar As Single) As struct_LHuvCuvstar
        ' Uses the same quadrant logic as the L*a*b* version but converts to degrees after the
        ' Atan. u* ≥ 0 with v* = 0 has no test, so Huv keeps its initial 0, the same result the
        ' L*a*b* version sets explicitly.
        Dim Huvprime As Single
        Dim Huv As Single
        Dim Cuvstar As Single
        Dim L As Single
        Dim u As Single
        Dim v As Single
        L = Lstar
        u = ustar
        v = vstar

        Cuvstar = Math.Sqrt(u ^ 2 + v ^ 2)
        If u = 0 Then
            Huvprime = 0
        Else
            Huvprime = Math.Atan(v / u)
        End If

        Huvprime = Huvprime / Math.PI * 180

        If u > 0 And v > 0 Then Huv = Huvprime
        If u = 0 And v > 0 Then Huv = 90
        If u < 0 And v > 0 Then Huv = Huvprime + 180
        If u < 0 And v = 0 Then Huv = 180
        If u < 0 And v < 0 Then Huv = Huvprime + 180
        If u = 0 And v < 0 Then Huv = 270
        If u > 0 And v < 0 Then Huv = Huvprime + 360

        Dim LHuvCuvstar As New struct_LHuvCuvstar
        With LHuvCuvstar
            .Lstar = L
            .Huv = Huv
            .Cuvstar = Cuvstar
        End With
        Return LHuvCuvstar
    End Function

    'CIE LMS to CIE Lcc,Mcc,Scc
    Public Shared Function ConvertLMSTolmscc(ByVal L As Single, ByVal M As Single, ByVal S As Single) As struct_lmscc
        ' Divides by L + M only, not by the sum of all three, so lcc + mcc = 1. L + M = 0 gives
        ' NaN or Infinity.
        Dim Lc As Single
        Dim Mc As Single
        Dim Sc As Single

        Lc = L / (L + M)
        Mc = M / (L + M)
        Sc = S / (L + M)

        Dim lmscc As New struct_lmscc
        With lmscc
            .lcc = Lc
            .mcc = Mc
            .scc = Sc
        End With
        Return lmscc
    End Function

    'CIE LMS to CIE lscYscorototo
    Public Shared Function ConvertLMSTolsY(ByVal L As Single, ByVal M As Single, ByVal S As Single) As struct_lsY
        ' Example: L 6, M 4 and S 1 give Ybig 10, l 0.6 and s 0.1, and ConvertlsYToLMS turns these
        ' back into 6, 4 and 1.
        Dim lRatio, sRatio, Ybig As Single
        Dim Y As Single
        Y = L + M
        lRatio = L / Y
        sRatio = S / Y
        Ybig = Y

        Dim lsY As New struct_lsY
        With lsY
            .l = lRatio
            .s = sRatio
            .Ybig = Ybig
        End With
        Return lsY
    End Function

    'CIE L_s_ to CIE LMS
    Public Shared Function ConvertlsYToLMS(ByVal l As Single, ByVal s As Single, ByVal Ybig As Single) As struct_LMS
        Dim LValue As Single
        Dim MValue As Single
        Dim SValue As Single

        ' M comes from 1 − l, which holds because l is L/(L+M) and Ybig is L + M.
        LValue = l * Ybig
        MValue = (1 - l) * Ybig
        SValue = s * Ybig

        Dim LMS As New struct_LMS
        With LMS
            .L = LValue
            .M = MValue
            .S = SValue
        End With
        Return LMS
    End Function

    'ReverseCIE xcc,ycc,zcc to CIE LMS
    Public Shared Function ConvertxyzccTolmscc(ByVal sObserver As String, ByVal xcc As Single, ByVal ycc As Single, ByVal zcc As Single) As struct_lmscc
        ' Feeds the chromaticities in place of XYZ. Because the transform is linear, scaling XYZ
        ' scales L, M and S alike, so the ratios equal those that ConvertXYZTolmscc gives for the
        ' full XYZ. When L + M is 0, which includes an unknown observer, it returns zeros instead
        ' of dividing.
        Dim L, M, S As Single
        Dim lcc, mcc, scc As Single

        Dim LMS As struct_LMS = ConvertXYZToLMS(sObserver, xcc, ycc, zcc)
        L = LMS.L
        M = LMS.M
        S = LMS.S

        If L + M = 0 Then
            lcc = 0
            mcc = 0
            scc = 0
        Else
            lcc = L / (L + M)
            mcc = M / (L + M)
            scc = S / (L + M)
        End If

        Dim lmscc As New struct_lmscc
        With lmscc
            .lcc = lcc
            .mcc = mcc
            .scc = scc
        End With
        Return lmscc
    End Function

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' Function to calculate Colore Difference (Standard-Batch)
    ' Needs WhitePoint, use XYZ-WhitePoint-Function with Standard Observer
    ' XYZ Values are standard transformed usiing Standard-Function
    ' But Faking is possible
    Public Structure struct_DE
        ''' <summary>
        ''' The four difference values filled by both ConvertXYZToDE overloads and by
        ''' ConvertLabHabCabstarToDE.
        ''' </summary>
        Dim CIE76 As Single
        Dim CIE94 As Single
        Dim CMC As Single
        Dim CIEDE00 As Single
    End Structure

    Public Shared Function ConvertXYZToDE(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal XStandard As Single, ByVal YStandard As Single, ByVal ZStandard As Single, ByVal XBatch As Single, ByVal YBatch As Single, ByVal ZBatch As Single, ByVal CMCl As Single, ByVal CMCc As Single, ByVal CIE94kL As Single, ByVal CIE94kC As Single, ByVal CIE94kH As Single, ByVal CIEDE00kL As Single, ByVal CIEDE00kC As Single, ByVal CIEDE00kH As Single) As struct_DE
        'Get Referencewhite for Observer and Type
        Dim RW As ReferenceWhite.struct_ReferenceWhite = ReferenceWhite.ReferenceWhite(sObserver, sReferenceWhite)
        Dim Xn As Single = RW.CIEColorSystems.XYZ.X
        Dim Yn As Single = RW.CIEColorSystems.XYZ.Y
        Dim Zn As Single = RW.CIEColorSystems.XYZ.Z

        'convert
        Dim DE As struct_DE
        DE = ConvertXYZToDE(sObserver, XStandard, YStandard, ZStandard, XBatch, YBatch, ZBatch, Xn, Yn, Zn, CMCl, CMCc, CIE94kL, CIE94kC, CIE94kH, CIEDE00kL, CIEDE00kC, CIEDE00kH)
        Return DE
    End Function

    Public Shared Function ConvertXYZToDE(ByVal sObserver As String, ByVal XStandard As Single, ByVal YStandard As Single, ByVal ZStandard As Single, ByVal XBatch As Single, ByVal YBatch As Single, ByVal ZBatch As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal CMCl As Single, ByVal CMCc As Single, ByVal CIE94kL As Single, ByVal CIE94kC As Single, ByVal CIE94kH As Single, ByVal CIEDE00kL As Single, ByVal CIEDE00kC As Single, ByVal CIEDE00kH As Single) As struct_DE
        ' Converts standard and batch to L*a*b* and polar form with the same white, then computes
        ' the four differences in turn. CIE94 and CMC weight by the standard's chroma, hue and
        ' lightness only, so swapping standard and batch can change those two results, while CIE76
        ' stays the same.
        Dim Labstarstandard As struct_Labstar = ConvertXYZToLabstar(sObserver, XStandard, YStandard, ZStandard, Xn, Yn, Zn)
        Dim Labstarbatch As struct_Labstar = ConvertXYZToLabstar(sObserver, XBatch, YBatch, ZBatch, Xn, Yn, Zn)
        Dim LHabCabstarStandard As struct_LHabCabstar = ConvertLabstarToLHabCabstar(Labstarstandard.Lstar, Labstarstandard.astar, Labstarstandard.bstar)
        Dim LHabCabstarBatch As struct_LHabCabstar = ConvertLabstarToLHabCabstar(Labstarbatch.Lstar, Labstarbatch.astar, Labstarbatch.bstar)

        Dim DE As struct_DE

        'Hier setzen der Werte
        Dim l As Single = CMCl
        Dim c As Single = CMCc
        Dim kL As Single = CIE94kL
        Dim kC As Single = CIE94kC
        Dim kH As Single = CIE94kH

        Dim kLde As Single = CIEDE00kL
        Dim kCde As Single = CIEDE00kC
        Dim kHde As Single = CIEDE00kH

        Dim L1 As Single = Labstarstandard.Lstar
        Dim a1 As Single = Labstarstandard.astar
        Dim b1 As Single = Labstarstandard.bstar
        Dim Hab1 As Single = LHabCabstarStandard.Hab
        Dim Cab1 As Single = LHabCabstarStandard.Cabstar

        Dim L2 As Single = Labstarbatch.Lstar
        Dim a2 As Single = Labstarbatch.astar
        Dim b2 As Single = Labstarbatch.bstar
        Dim Hab2 As Single = LHabCabstarBatch.Hab
        Dim Cab2 As Single = LHabCabstarBatch.Cabstar

        'Umrechnungen 
        Dim ToRad As Single = Math.PI / 180
        Dim ToDeg As Single = 180 / Math.PI

        'CIE76
        Dim Differenz As Single = Math.Sqrt((L1 - L2) ^ 2 + (a1 - a2) ^ 2 + (b2 - b1) ^ 2)
        DE.CIE76 = Differenz

        'CIE94
        Dim DL As Single = (L1 - L2) ^ 2
        Dim DC As Single = (Cab1 - Cab2) ^ 2
        Dim DH As Single = Differenz ^ 2 - DL - DC
        Dim DE94 As Single = Math.Sqrt(DL / kL ^ 2 + DC / (kC * (1 + 0.045 * Cab1)) ^ 2 + DH / (kH * (1 + 0.015 * Cab1)) ^ 2)
        DE.CIE94 = DE94

        'CMC
        Dim SC As Single = 0.638 + 0.0638 * Cab1 / (1 + 0.0131 * Cab1)
        Dim FCMC As Single = Math.Sqrt(Cab1 ^ 4 / (Cab1 ^ 4 + 1900))
        Dim TCMC As Single
        ' Hues from 164 to 345 inclusive use the 0.56 and 168 form, and all other hues use the
        ' 0.36 and 35 form.
        If Hab1 < 164 Or Hab1 > 345 Then
            TCMC = 0.36 + Math.Abs(0.4 * Math.Cos((Hab1 + 35) / ToDeg))
        Else
            TCMC = 0.56 + Math.Abs(0.2 * Math.Cos((Hab1 + 168) / ToDeg))
        End If
        Dim SH As Single = SC * (TCMC * FCMC + 1 - FCMC)
        Dim SL As Single
        If L1 < 16 Then
            SL = 0.511
        Else
            SL = 0.040975 * L1 / (1 + 0.01765 * L1)
        End If
        Dim DECMC As Single = Math.Sqrt(DL / (l * SL) ^ 2 + DC / (c * SC) ^ 2 + DH / (SH * SH))
        DE.CMC = DECMC

        'CIEDE00
        Dim L1DE As Single = L1
        Dim a1DE As Single = a1
        Dim b1DE As Single = b1
        Dim C1DE As Single = Cab1

        Dim L2DE As Single = L2
        Dim a2DE As Single = a2
        Dim b2DE As Single = b2
        Dim C2DE As Single = Cab2

        Dim LBar As Single = (L2DE + L1DE) / 2
        Dim CBar As Single = (C2DE + C1DE) / 2
        ' G stretches a* for both colours depending on the mean chroma. A large mean chroma drives
        ' G toward 0, and a mean chroma of 0 gives 25/0 = Infinity and G = 0.5.
        Dim GFactor As Single = 0.5 * (1 - Math.Sqrt(1 / (1 + (25 / CBar) ^ 7)))

        Dim aPrime, bPrime, CPrime, hPrime, hPrimeAtan As Single

        'Batch
        aPrime = a2DE * (1 + GFactor)
        bPrime = b2DE
        CPrime = Math.Sqrt(aPrime ^ 2 + bPrime ^ 2)
        If aPrime = 0 Then
            hPrimeAtan = 0
        Else
            hPrimeAtan = 180 / Math.PI * Math.Atan(bPrime / aPrime)
        End If
        ' The same quadrant table as ConvertLabstarToLHabCabstar, applied to the G-adjusted a'.
        If aPrime >= 0 And bPrime = 0 Then hPrime = 0
        If aPrime > 0 And bPrime > 0 Then hPrime = hPrimeAtan
        If aPrime = 0 And bPrime > 0 Then hPrime = 90
        If aPrime < 0 And bPrime > 0 Then hPrime = hPrimeAtan + 180
        If aPrime < 0 And bPrime = 0 Then hPrime = 180
        If aPrime < 0 And bPrime < 0 Then hPrime = hPrimeAtan + 180
        If aPrime = 0 And bPrime < 0 Then hPrime = 270
        If aPrime > 0 And bPrime < 0 Then hPrime = hPrimeAtan + 360
        Dim a2Prime As Single = aPrime
        Dim b2Prime As Single = bPrime
        Dim C2Prime As Single = CPrime
        Dim h2Prime As Single = hPrime

        'Standard
        aPrime = a1DE * (1 + GFactor)
        bPrime = b1DE
        CPrime = Math.Sqrt(aPrime ^ 2 + bPrime ^ 2)
        If aPrime = 0 Then
            hPrimeAtan = 0
        Else
            hPrimeAtan = 180 / Math.PI * Math.Atan(bPrime / aPrime)
        End If
        If aPrime >= 0 And bPrime = 0 Then hPrime = 0
        If aPrime > 0 And bPrime > 0 Then hPrime = hPrimeAtan
        If aPrime = 0 And bPrime > 0 Then hPrime = 90
        If aPrime < 0 And bPrime > 0 Then hPrime = hPrimeAtan + 180
        If aPrime < 0 And bPrime = 0 Then hPrime = 180
        If aPrime < 0 And bPrime < 0 Then hPrime = hPrimeAtan + 180
        If aPrime = 0 And bPrime < 0 Then hPrime = 270
        If aPrime > 0 And bPrime < 0 Then hPrime = hPrimeAtan + 360
        Dim a1Prime As Single = aPrime
        Dim b1Prime As Single = bPrime
        Dim C1Prime As Single = CPrime
        Dim h1Prime As Single = hPrime

        Dim L2Prime As Single = L2DE
        Dim L1Prime As Single = L1DE

        Dim LPrimeBar As Single = (L2Prime + L1Prime) / 2
        Dim CPrimeBar As Single = (C2Prime + C1Prime) / 2
        Dim hPrimeBar As Single
        ' When the two hues are more than 180° apart, 360 is added (sum below 360) or taken off
        ' before averaging, so the mean lies on the short arc. Example: h1 = 350, h2 = 10 gives 0.
        If Math.Abs(h2Prime - h1Prime) <= 180 Then
            hPrimeBar = (h2Prime + h1Prime) / 2
        ElseIf h1Prime + h2Prime < 360 Then
            hPrimeBar = (h1Prime + 360 + h2Prime) / 2
        Else
            hPrimeBar = (h1Prime - 360 + h2Prime) / 2
        End If

        ' T and DeltaTheta depend only on the mean hue. DeltaTheta peaks at 30 for a mean hue of
        ' 275 and falls off with a width of 25 degrees; a hue of 300 gives 30·e^−1 ≈ 11.04.
        Dim T As Single = 1 - 0.17 * Math.Cos((hPrimeBar - 30) * ToRad) + 0.24 * Math.Cos(2 * hPrimeBar * ToRad)
        T = T + 0.32 * Math.Cos((3 * hPrimeBar + 6) * ToRad) - 0.2 * Math.Cos((4 * hPrimeBar - 63) * ToRad)
        Dim DeltaTheta As Single = 30 * Math.Exp(-((hPrimeBar - 275) / 25) ^ 2)

        ' The CIEDE2000 weights reuse the SL, SC and SH variables from CMC, whose values are no
        ' longer needed. SL is 1 at a mean L' of 50 and grows away from it: at L' 70 it is 1 +
        ' 0.015·400/√420 ≈ 1.293.
        SL = 1 + 0.015 * (LPrimeBar - 50) ^ 2 / Math.Sqrt(20 + (LPrimeBar - 50) ^ 2)
        SC = 1 + 0.045 * CPrimeBar
        SH = 1 + 0.015 * CPrimeBar * T

        'Der Rotterm RT
        Dim RC As Single = 2 * Math.Sqrt(1 / (1 + (25 / CPrimeBar) ^ 7))
        Dim RT As Single = -Math.Sin(2 * DeltaTheta * ToRad) * RC

        ' The hue difference is wrapped into −180 to 180: h1 = 10 and h2 = 350 give −340, and
        ' adding 360 gives 20. deltaHPrime then scales the half-angle sine by the chromas and is 0
        ' whenever either chroma is 0.
        Dim deltaHueAngle As Single = h1Prime - h2Prime
        If deltaHueAngle > 180 Then deltaHueAngle = deltaHueAngle - 360
        If deltaHueAngle < -180 Then deltaHueAngle = deltaHueAngle + 360
        Dim deltaLPrime As Single = L1Prime - L2Prime
        Dim deltaCPrime As Single = C1Prime - C2Prime
        Dim deltaHPrime As Single = 2 * Math.Sqrt(C2Prime * C1Prime) * Math.Sin(deltaHueAngle / 2 * ToRad)

        ' Each term is divided by its k and S weight, and the RT cross term couples the chroma and
        ' hue differences.
        Dim DE00Sum As Single = (deltaLPrime / (kLde * SL)) ^ 2 + (deltaCPrime / (kCde * SC)) ^ 2 + (deltaHPrime / (kHde * SH)) ^ 2 + RT * (deltaCPrime / (kCde * SC)) * (deltaHPrime / (kHde * SH))
        Dim DE00 As Single = Math.Sqrt(DE00Sum)
        DE.CIEDE00 = DE00

        Return DE
    End Function

    'CIE LHabCabstar to CIE DE
    Public Shared Function ConvertLabHabCabstarToDE(ByVal LstarStandard As Single, ByVal astarStandard As Single, ByVal bstarStandard As Single, ByVal habStandard As Single, ByVal CabstarStandard As Single, ByVal LstarBatch As Single, ByVal astarBatch As Single, ByVal bstarBatch As Single, ByVal habBatch As Single, ByVal CabstarBatch As Single, ByVal CMCl As Single, ByVal CMCc As Single, ByVal CIE94kL As Single, ByVal CIE94kC As Single, ByVal CIE94kH As Single, ByVal CIEDE00kL As Single, ByVal CIEDE00kC As Single, ByVal CIEDE00kH As Single) As struct_DE
        ' Applies the same four formulas as ConvertXYZToDE, starting from L*a*b* values plus hue
        ' and chroma supplied by the caller. habStandard and the chroma values must match the a*
        ' and b* values given, as produced by ConvertLabstarToLHabCabstar, because CIE94, CMC and
        ' the CIEDE2000 mean chroma use them while the other terms use a* and b*.
        Dim DE As struct_DE

        Dim L1 As Single = LstarStandard
        Dim a1 As Single = astarStandard
        Dim b1 As Single = bstarStandard
        Dim Hab1 As Single = habStandard
        Dim Cab1 As Single = CabstarStandard

        Dim L2 As Single = LstarBatch
        Dim a2 As Single = astarBatch
        Dim b2 As Single = bstarBatch
        Dim Hab2 As Single = habBatch
        Dim Cab2 As Single = CabstarBatch

        'Hier setzen der Werte
        Dim l As Single = CMCl
        Dim c As Single = CMCc
        Dim kL As Single = CIE94kL
        Dim kC As Single = CIE94kC
        Dim kH As Single = CIE94kH

        Dim kLde As Single = CIEDE00kL
        Dim kCde As Single = CIEDE00kC
        Dim kHde As Single = CIEDE00kH

        'Umrechnungen 
        Dim ToRad As Single = Math.PI / 180
        Dim ToDeg As Single = 180 / Math.PI

        'CIE76
        Dim Differenz As Single = Math.Sqrt((L1 - L2) ^ 2 + (a1 - a2) ^ 2 + (b2 - b1) ^ 2)
        DE.CIE76 = Differenz

        'CIE94
        Dim DL As Single = (L1 - L2) ^ 2
        Dim DC As Single = (Cab1 - Cab2) ^ 2
        Dim DH As Single = Differenz ^ 2 - DL - DC
        Dim DE94 As Single = Math.Sqrt(DL / kL ^ 2 + DC / (kC * (1 + 0.045 * Cab1)) ^ 2 + DH / (kH * (1 + 0.015 * Cab1)) ^ 2)
        DE.CIE94 = DE94

        'CMC
        Dim SC As Single = 0.638 + 0.0638 * Cab1 / (1 + 0.0131 * Cab1)
        Dim FCMC As Single = Math.Sqrt(Cab1 ^ 4 / (Cab1 ^ 4 + 1900))
        Dim TCMC As Single
        If Hab1 < 164 Or Hab1 > 345 Then
            TCMC = 0.36 + Math.Abs(0.4 * Math.Cos((Hab1 + 35) / ToDeg))
        Else
            TCMC = 0.56 + Math.Abs(0.2 * Math.Cos((Hab1 + 168) / ToDeg))
        End If
        Dim SH As Single = SC * (TCMC * FCMC + 1 - FCMC)
        Dim SL As Single
        If L1 < 16 Then
            SL = 0.511
        Else
            SL = 0.040975 * L1 / (1 + 0.01765 * L1)
        End If
        Dim DECMC As Single = Math.Sqrt(DL / (l * SL) ^ 2 + DC / (c * SC) ^ 2 + DH / (SH * SH))
        DE.CMC = DECMC

        'CIEDE00 
        Dim L1DE As Single = L1
        Dim a1DE As Single = a1
        Dim b1DE As Single = b1
        Dim C1DE As Single = Cab1

        Dim L2DE As Single = L2
        Dim a2DE As Single = a2
        Dim b2DE As Single = b2
        Dim C2DE As Single = Cab2

        Dim LBar As Single = (L2DE + L1DE) / 2
        Dim CBar As Single = (C2DE + C1DE) / 2
        Dim GFactor As Single = 0.5 * (1 - Math.Sqrt(1 / (1 + (25 / CBar) ^ 7)))

        Dim aPrime, bPrime, CPrime, hPrime, hPrimeAtan As Single

        'Batch
        aPrime = a2DE * (1 + GFactor)
        bPrime = b2DE
        CPrime = Math.Sqrt(aPrime ^ 2 + bPrime ^ 2)
        If aPrime = 0 Then
            hPrimeAtan = 0
        Else
            hPrimeAtan = 180 / Math.PI * Math.Atan(bPrime / aPrime)
        End If
        If aPrime >= 0 And bPrime = 0 Then hPrime = 0
        If aPrime > 0 And bPrime > 0 Then hPrime = hPrimeAtan
        If aPrime = 0 And bPrime > 0 Then hPrime = 90
        If aPrime < 0 And bPrime > 0 Then hPrime = hPrimeAtan + 180
        If aPrime < 0 And bPrime = 0 Then hPrime = 180
        If aPrime < 0 And bPrime < 0 Then hPrime = hPrimeAtan + 180
        If aPrime = 0 And bPrime < 0 Then hPrime = 270
        If aPrime > 0 And bPrime < 0 Then hPrime = hPrimeAtan + 360
        Dim a2Prime As Single = aPrime
        Dim b2Prime As Single = bPrime
        Dim C2Prime As Single = CPrime
        Dim h2Prime As Single = hPrime

        'Standard
        aPrime = a1DE * (1 + GFactor)
        bPrime = b1DE
        CPrime = Math.Sqrt(aPrime ^ 2 + bPrime ^ 2)
        If aPrime = 0 Then
            hPrimeAtan = 0
        Else
            hPrimeAtan = 180 / Math.PI * Math.Atan(bPrime / aPrime)
        End If
        If aPrime >= 0 And bPrime = 0 Then hPrime = 0
        If aPrime > 0 And bPrime > 0 Then hPrime = hPrimeAtan
        If aPrime = 0 And bPrime > 0 Then hPrime = 90
        If aPrime < 0 And bPrime > 0 Then hPrime = hPrimeAtan + 180
        If aPrime < 0 And bPrime = 0 Then hPrime = 180
        If aPrime < 0 And bPrime < 0 Then hPrime = hPrimeAtan + 180
        If aPrime = 0 And bPrime < 0 Then hPrime = 270
        If aPrime > 0 And bPrime < 0 Then hPrime = hPrimeAtan + 360
        Dim a1Prime As Single = aPrime
        Dim b1Prime As Single = bPrime
        Dim C1Prime As Single = CPrime
        Dim h1Prime As Single = hPrime

        Dim L2Prime As Single = L2DE
        Dim L1Prime As Single = L1DE

        Dim LPrimeBar As Single = (L2Prime + L1Prime) / 2
        Dim CPrimeBar As Single = (C2Prime + C1Prime) / 2
        Dim hPrimeBar As Single
        ' The mean hue follows the short arc between the two hues, exactly as in ConvertXYZToDE.
        If Math.Abs(h2Prime - h1Prime) <= 180 Then
            hPrimeBar = (h2Prime + h1Prime) / 2
        ElseIf h1Prime + h2Prime < 360 Then
            hPrimeBar = (h1Prime + 360 + h2Prime) / 2
        Else
            hPrimeBar = (h1Prime - 360 + h2Prime) / 2
        End If

        Dim T As Single = 1 - 0.17 * Math.Cos((hPrimeBar - 30) * ToRad) + 0.24 * Math.Cos(2 * hPrimeBar * ToRad)
        T = T + 0.32 * Math.Cos((3 * hPrimeBar + 6) * ToRad) - 0.2 * Math.Cos((4 * hPrimeBar - 63) * ToRad)
        Dim DeltaTheta As Single = 30 * Math.Exp(-((hPrimeBar - 275) / 25) ^ 2)

        SL = 1 + 0.015 * (LPrimeBar - 50) ^ 2 / Math.Sqrt(20 + (LPrimeBar - 50) ^ 2)
        SC = 1 + 0.045 * CPrimeBar
        SH = 1 + 0.015 * CPrimeBar * T

        'Der Rotterm RT
        Dim RC As Single = 2 * Math.Sqrt(1 / (1 + (25 / CPrimeBar) ^ 7))
        Dim RT As Single = -Math.Sin(2 * DeltaTheta * ToRad) * RC

        Dim deltaHueAngle As Single = h1Prime - h2Prime
        If deltaHueAngle > 180 Then deltaHueAngle = deltaHueAngle - 360
        If deltaHueAngle < -180 Then deltaHueAngle = deltaHueAngle + 360
        Dim deltaLPrime As Single = L1Prime - L2Prime
        Dim deltaCPrime As Single = C1Prime - C2Prime
        Dim deltaHPrime As Single = 2 * Math.Sqrt(C2Prime * C1Prime) * Math.Sin(deltaHueAngle / 2 * ToRad)

        Dim DE00Sum As Single = (deltaLPrime / (kLde * SL)) ^ 2 + (deltaCPrime / (kCde * SC)) ^ 2 + (deltaHPrime / (kHde * SH)) ^ 2 + RT * (deltaCPrime / (kCde * SC)) * (deltaHPrime / (kHde * SH))
        Dim DE00 As Single = Math.Sqrt(DE00Sum)
        DE.CIEDE00 = DE00

        Return DE
    End Function

#End Region

#Region "OSAImplimentation"
    '*******************************************************************************************************
    '*******************************************************************************************************
    ' Function to calculate Colore Difference according to OSA (only Standard to Batch)
    ' Needs no WhitePoint; uses XYZ Standard converted by Y
    ' But Faking good possible
    Public Structure struct_OSAlog
        ''' <summary>
        ''' Losa is the lightness from CIEtoOSAlog, LE its logarithmically compressed form, and g
        ''' and j the compressed chroma components.
        ''' </summary>
        Dim Losa As Single
        Dim LE As Single
        Dim g As Single
        Dim j As Single
    End Structure

    ''' <summary>
    ''' Computes an OSA-type difference between two XYZ colours, with no white point involved. Each
    ''' colour is reduced to chromaticities plus its own Y, with everything set to 0 when X + Y + Z
    ''' = 0, and passed to CIEtoOSAlog. The result is the Euclidean distance over LE, g and j. g is
    ''' negated for both colours, which does not change the distance.
    ''' </summary>
    Public Shared Function ConvertXYZToDEEOSA(ByVal XStandard As Single, ByVal YStandard As Single, ByVal ZStandard As Single, ByVal XBatch As Single, ByVal YBatch As Single, ByVal ZBatch As Single) As Single
        Dim Xs As Single = XStandard
        Dim Ys As Single = YStandard
        Dim Zs As Single = ZStandard
        Dim Xb As Single = XBatch
        Dim Yb As Single = YBatch
        Dim Zb As Single = ZBatch

        'Standard
        Dim Sum As Single = Xs + Ys + Zs
        Dim xcc, ycc, zcc, YStd As Single
        If Sum = 0 Then
            xcc = 0
            ycc = 0
            zcc = 0
            YStd = 0
        Else
            YStd = Ys
            Xs = Xs / Sum
            Ys = Ys / Sum
            xcc = Xs
            ycc = Ys
            zcc = 1 - xcc - ycc
        End If

        Dim YBtc, DE2, DEOSA As Single
        Dim OSAlog As struct_OSAlog
        Dim YY As Single = YStd
        OSAlog = CIEtoOSAlog(xcc, ycc, zcc, YY)
        Dim gStd As Single = -OSAlog.g
        Dim jStd As Single = OSAlog.j
        Dim LStd As Single = 10 * OSAlog.Losa
        Dim LEStd As Single = OSAlog.LE

        'Batch
        Sum = Xb + Yb + Zb
        If Sum = 0 Then
            xcc = 0
            ycc = 0
            zcc = 0
            YBtc = 0
        Else
            YBtc = Yb
            Xb = Xb / Sum
            Yb = Yb / Sum
            xcc = Xb
            ycc = Yb
            zcc = 1 - xcc - ycc
        End If

        YY = YBtc
        OSAlog = CIEtoOSAlog(xcc, ycc, zcc, YY)
        Dim gBtc As Single = -OSAlog.g
        Dim jBtc As Single = OSAlog.j
        Dim LBtc As Single = 10 * OSAlog.Losa
        Dim LEBtc As Single = OSAlog.LE

        DE2 = (LEBtc - LEStd) ^ 2 + (gBtc - gStd) ^ 2 + (jBtc - jStd) ^ 2
        DEOSA = Math.Sqrt(DE2)
        Return DEOSA
    End Function

    ''' <summary>
    ''' Turns chromaticities x, y, z and luminance YY into OSA-type lightness and compressed chroma;
    ''' the parameters are Object, so the arithmetic runs late-bound on whatever numbers are passed.
    ''' A polynomial in x and y scales YY to Y0, which gives LOSA through a cube root and a signed
    ''' cube root of Y0 − 30. Three linear combinations of x, y and z form cone-like responses whose
    ''' log ratios give aOSA and bOSA, and the chroma is then log-compressed while its direction is
    ''' kept.
    ''' </summary>
    Private Shared Function CIEtoOSAlog(ByVal x As Object, ByVal y As Object, ByVal z As Object, ByVal YY As Object) As struct_OSAlog
        Dim OSAlog As struct_OSAlog

        Dim kG1 As Single = -0.1792
        Dim kG2 As Single = 0.9837
        Dim kJ1 As Single = 0.9482
        Dim kJ2 As Single = 0.3175
        Dim RGNorm As Single = 0.9366
        Dim GBNorm As Single = 0.9807
        Dim LEScale As Single = 2.89
        Dim LEFactor As Single = 0.015
        Dim ChromaScale As Single = 1.256
        Dim ChromaFactor As Single = 0.05
        Dim k1 As Single = 4.4934
        Dim k2 As Single = 4.3034
        Dim k3 As Single = -4.276
        Dim k4 As Single = -1.3744
        Dim k5 As Single = -2.5643
        Dim k6 As Single = 1.8103
        Dim Exp13 As Single = 1 / 3

        Dim KFactor As Single = k1 * x ^ 2 + k2 * y ^ 2 + k3 * x * y + k4 * x + k5 * y + k6
        Dim Y0 As Single = YY * KFactor

        ' Y0 − 30 can be negative, and ^ (1/3) of a negative number is NaN, so the cube root is
        ' taken of the absolute value and the sign restored afterwards: Y0 = 3 gives −3.
        Dim Y0Term As Single = Math.Abs(Y0 - 30)
        Y0Term = Y0Term ^ Exp13
        If Y0 < 30 Then Y0Term = -Y0Term

        Dim LOSAPre As Single = 5.9 * (Y0 ^ Exp13 - 2 / 3 + 0.042 * Y0Term)
        Dim LOSA As Single = (LOSAPre - 14.4) / Math.Sqrt(2)
        Dim CCoeff As Single = -2 * (0.764 * LOSA + 9.2521)
        Dim DCoeff As Single = 2 * (0.5735 * LOSA + 7.0892)

        Dim RCone As Single = 0.6597 * x + 0.4492 * y - 0.1089 * z
        Dim GCone As Single = -0.3053 * x + 1.2126 * y + 0.0927 * z
        Dim BCone As Single = -0.0374 * x + 0.4795 * y + 0.5579 * z

        ' Math.Log of a negative or NaN ratio gives NaN, which the checks below replace with 0.
        Dim aOSA As Single = 10 * CCoeff * (kJ1 * Math.Log(RCone / GCone / RGNorm) - kJ2 * Math.Log(GCone / BCone / GBNorm))
        Dim bOSA As Single = 10 * DCoeff * (-kG1 * Math.Log(RCone / GCone / RGNorm) + kG2 * Math.Log(GCone / BCone / GBNorm))

        If Single.IsNaN(aOSA) Then aOSA = 0
        If Single.IsNaN(bOSA) Then bOSA = 0

        Dim ChromaOSA As Single = Math.Sqrt(aOSA ^ 2 + bOSA ^ 2)
        ' ChromaLog = ln(1 + 0.0398·C)/0.05, so a chroma of 0 gives 0 and larger chromas grow more
        ' slowly.
        Dim ChromaLog As Single = Math.Log(1 + ChromaFactor / ChromaScale * ChromaOSA) / ChromaFactor
        If Single.IsNaN(ChromaLog) Then ChromaLog = 0

        ' Ratio = a/b gives SinSq = a²/(a² + b²), so SinPart = |a|/C and CosPart = |b|/C. Once the
        ' signs are restored, the new a and b are the old ones scaled by ChromaLog/C. Example: a 3
        ' and b 4 give Ratio 0.75, SinSq 0.36, SinPart 0.6 and CosPart 0.8. a = b = 0 gives a NaN
        ' ratio that is replaced by 0, and both results are 0.
        Dim Ratio As Single = aOSA / bOSA
        If Single.IsNaN(Ratio) Then Ratio = 0

        Dim SignA As Single
        If aOSA >= 0 Then
            SignA = 1
        Else
            SignA = -1
        End If

        Dim SignB As Single
        If bOSA >= 0 Then
            SignB = 1
        Else
            SignB = -1
        End If

        Dim RatioSq As Single = Ratio ^ 2
        Dim SinSq As Single = RatioSq / (1 + RatioSq)
        Dim SinPart As Single
        Dim CosPart As Single = Math.Sqrt(1 - SinSq)
        SinPart = Math.Sqrt(SinSq)

        aOSA = ChromaLog * SinPart * SignA
        bOSA = ChromaLog * CosPart * SignB

        ' LE = ln(1 + 0.015/2.89 · 10·LOSA)/0.015, a logarithmic compression of ten times the
        ' lightness.
        Dim LE As Single = Math.Log(1 + LEFactor / LEScale * LOSA * 10) / LEFactor

        OSAlog.Losa = LOSA
        OSAlog.LE = LE
        OSAlog.g = aOSA
        OSAlog.j = bOSA
        Return OSAlog
    End Function

#End Region


#Region "Color Conversion to RGB"
    Public Structure struct_RGB
        ''' <summary>
        ''' ErrorL0 marks that at least one channel was negative after the matrix and was set to 0;
        ''' Faked is set by that and by any cut to 255.
        ''' </summary>
        Dim R As Integer
        Dim G As Integer
        Dim B As Integer
        Dim ErrorL0 As Boolean
        Dim Faked As Boolean
    End Structure

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' This section will calculate between XYZ to RGB
    ' It needs both a matrix a gamma value and full g
    '*******************************************************************************************************
    '*******************************************************************************************************

    'Consider using reference white
#Disable Warning IDE0060 ' Nicht verwendete Parameter entfernen
    ''' <summary>
    ''' Maps XYZ to monitor values from 0 to 255. The Matrix.MatrixXYZToRGB matrix gives R, G and B
    ''' row by row, and channels are cut to 0 and 255. All three are then divided by the largest so
    ''' the brightest becomes 1, which discards absolute brightness. Finally the gain, offset and
    ''' gamma model of ConvertRGBToXYZ is inverted. Example: 50, 100 and 25 become 0.5, 1 and 0.25,
    ''' and with gamma 2, offset 0 and gain 1 that gives 180, 255 and 128.
    ''' </summary>
    Public Shared Function ConvertXYZToRGBMonitor(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_RGB
#Enable Warning IDE0060 ' Nicht verwendete Parameter entfernen
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)

        Dim Red As Single = dXYZToRGB(0, 0) * X + dXYZToRGB(0, 1) * Y + dXYZToRGB(0, 2) * Z
        Dim Green As Single = dXYZToRGB(1, 0) * X + dXYZToRGB(1, 1) * Y + dXYZToRGB(1, 2) * Z
        Dim Blue As Single = dXYZToRGB(2, 0) * X + dXYZToRGB(2, 1) * Y + dXYZToRGB(2, 2) * Z

        If Red < 0 Then Red = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Green < 0 Then Green = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Blue < 0 Then Blue = 0 : RGB.ErrorL0 = True : RGB.Faked = True

        ' The 255 cut comes before the division by the maximum, so channels of 510 and 255 both
        ' end up at 1.
        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        'Delete Maximum
        Dim Maximum As Single = 0
        ' If no channel is positive, FaktorForMaximum keeps its default 0 and the result is black.
        Dim FaktorForMaximum As Single

        If Red > Maximum Then Maximum = Red : FaktorForMaximum = 1 / Red
        If Green > Maximum Then Maximum = Green : FaktorForMaximum = 1 / Green
        If Blue > Maximum Then Maximum = Blue : FaktorForMaximum = 1 / Blue

        Red = Red * FaktorForMaximum
        Green = Green * FaktorForMaximum
        Blue = Blue * FaktorForMaximum

        'Unamplify 
        Dim dGammaR As Single = Monitor.f.Gamma.GammaR
        Dim dGammaG As Single = Monitor.f.Gamma.GammaG
        Dim dGammaB As Single = Monitor.f.Gamma.GammaB
        Dim dOffsetR As Single = Monitor.f.Offset.OffsetR
        Dim dOffsetG As Single = Monitor.f.Offset.OffsetG
        Dim dOffsetB As Single = Monitor.f.Offset.OffsetB
        Dim dGainR As Single = Monitor.f.Gain.GainR
        Dim dGainG As Single = Monitor.f.Gain.GainG
        Dim dGainB As Single = Monitor.f.Gain.GainB

        ' Inverts v = (gain·c + offset)^gamma from ConvertRGBToXYZ as c = (v^(1/gamma) −
        ' offset)/gain, then scales the result to 255.
        Red = 255 * ((Red ^ (1 / dGammaR)) - dOffsetR) / dGainR
        Green = 255 * ((Green ^ (1 / dGammaG)) - dOffsetG) / dGainG
        Blue = 255 * ((Blue ^ (1 / dGammaB)) - dOffsetB) / dGainB

        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        ' Assigning a Single to an Integer rounds to the nearest whole number, with halves going
        ' to the even neighbour, so 127.5 becomes 128.
        RGB.R = Red
        RGB.G = Green
        RGB.B = Blue

        Return RGB
    End Function

    'Consider using reference white
#Disable Warning IDE0060 ' Nicht verwendete Parameter entfernen
    ''' <summary>
    ''' Works like the first overload, but multiplies the channels by the given RGBfct instead of
    ''' 1/maximum. Colours scaled with one shared factor, for example RGBFactor of a reference
    ''' colour, therefore keep their relative brightness.
    ''' </summary>
    Public Shared Function ConvertXYZToRGBMonitor(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal RGBfct As Single) As struct_RGB
#Enable Warning IDE0060 ' Nicht verwendete Parameter entfernen
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)

        Dim Red As Single = dXYZToRGB(0, 0) * X + dXYZToRGB(0, 1) * Y + dXYZToRGB(0, 2) * Z
        Dim Green As Single = dXYZToRGB(1, 0) * X + dXYZToRGB(1, 1) * Y + dXYZToRGB(1, 2) * Z
        Dim Blue As Single = dXYZToRGB(2, 0) * X + dXYZToRGB(2, 1) * Y + dXYZToRGB(2, 2) * Z

        If Red < 0 Then Red = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Green < 0 Then Green = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Blue < 0 Then Blue = 0 : RGB.ErrorL0 = True : RGB.Faked = True

        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        'Not delete maximum
        Dim FaktorForMaximum As Single = RGBfct

        Red = Red * FaktorForMaximum
        Green = Green * FaktorForMaximum
        Blue = Blue * FaktorForMaximum

        'Unamplify 
        Dim dGammaR As Single = Monitor.f.Gamma.GammaR
        Dim dGammaG As Single = Monitor.f.Gamma.GammaG
        Dim dGammaB As Single = Monitor.f.Gamma.GammaB
        Dim dOffsetR As Single = Monitor.f.Offset.OffsetR
        Dim dOffsetG As Single = Monitor.f.Offset.OffsetG
        Dim dOffsetB As Single = Monitor.f.Offset.OffsetB
        Dim dGainR As Single = Monitor.f.Gain.GainR
        Dim dGainG As Single = Monitor.f.Gain.GainG
        Dim dGainB As Single = Monitor.f.Gain.GainB

        Red = 255 * ((Red ^ (1 / dGammaR)) - dOffsetR) / dGainR
        Green = 255 * ((Green ^ (1 / dGammaG)) - dOffsetG) / dGainG
        Blue = 255 * ((Blue ^ (1 / dGammaB)) - dOffsetB) / dGainB

        'Unamplify
        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        RGB.R = Red
        RGB.G = Green
        RGB.B = Blue

        Return RGB
    End Function

    'Consider using reference white 
#Disable Warning IDE0060 ' Nicht verwendete Parameter entfernen
    ''' <summary>
    ''' The channels come from Xperc, Yperc and Zperc, but the scale factor is RGBFactor of X, Y and
    ''' Z. A colour that is a fraction of the reference XYZ therefore comes out proportionally
    ''' darker.
    ''' </summary>
    Public Shared Function ConvertXYZToRGBMonitor(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xperc As Single, ByVal Yperc As Single, ByVal Zperc As Single) As struct_RGB
#Enable Warning IDE0060 ' Nicht verwendete Parameter entfernen
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)

        Dim RGBfct As Single = RGBFactor(sObserver, X, Y, Z)

        Dim Red As Single = dXYZToRGB(0, 0) * Xperc + dXYZToRGB(0, 1) * Yperc + dXYZToRGB(0, 2) * Zperc
        Dim Green As Single = dXYZToRGB(1, 0) * Xperc + dXYZToRGB(1, 1) * Yperc + dXYZToRGB(1, 2) * Zperc
        Dim Blue As Single = dXYZToRGB(2, 0) * Xperc + dXYZToRGB(2, 1) * Yperc + dXYZToRGB(2, 2) * Zperc

        If Red < 0 Then Red = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Green < 0 Then Green = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Blue < 0 Then Blue = 0 : RGB.ErrorL0 = True : RGB.Faked = True

        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        'Not delete maximum
        Dim FaktorForMaximum As Single = RGBfct

        Red = Red * FaktorForMaximum
        Green = Green * FaktorForMaximum
        Blue = Blue * FaktorForMaximum

        'Unamplify
        Dim dGammaR As Single = Monitor.f.Gamma.GammaR
        Dim dGammaG As Single = Monitor.f.Gamma.GammaG
        Dim dGammaB As Single = Monitor.f.Gamma.GammaB
        Dim dOffsetR As Single = Monitor.f.Offset.OffsetR
        Dim dOffsetG As Single = Monitor.f.Offset.OffsetG
        Dim dOffsetB As Single = Monitor.f.Offset.OffsetB
        Dim dGainR As Single = Monitor.f.Gain.GainR
        Dim dGainG As Single = Monitor.f.Gain.GainG
        Dim dGainB As Single = Monitor.f.Gain.GainB

        Red = 255 * ((Red ^ (1 / dGammaR)) - dOffsetR) / dGainR
        Green = 255 * ((Green ^ (1 / dGammaG)) - dOffsetG) / dGainG
        Blue = 255 * ((Blue ^ (1 / dGammaB)) - dOffsetB) / dGainB

        'Unamplify Max
        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        RGB.R = Red
        RGB.G = Green
        RGB.B = Blue

        Return RGB
    End Function

    'Consider using reference white
#Disable Warning IDE0060 ' Nicht verwendete Parameter entfernen
    ''' <summary>
    ''' Builds the dimmed colour as iYperc percent of X, Y and Z and scales it by the factor of the
    ''' full colour. Example: full channels of 50, 100 and 25 give a factor of 0.01, and at iYperc
    ''' 50 the channels 25, 50 and 12.5 become 0.25, 0.5 and 0.125 before the gamma step.
    ''' </summary>
    Public Shared Function ConvertXYZToRGBMonitor(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal iYperc As Integer) As struct_RGB
#Enable Warning IDE0060 ' Nicht verwendete Parameter entfernen
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)

        Dim RGBfct As Single = RGBFactor(sObserver, X, Y, Z)

        Dim fXperc As Single = X / 100 * iYperc
        Dim fYperc As Single = Y / 100 * iYperc
        Dim fZperc As Single = Z / 100 * iYperc

        Dim Red As Single = dXYZToRGB(0, 0) * fXperc + dXYZToRGB(0, 1) * fYperc + dXYZToRGB(0, 2) * fZperc
        Dim Green As Single = dXYZToRGB(1, 0) * fXperc + dXYZToRGB(1, 1) * fYperc + dXYZToRGB(1, 2) * fZperc
        Dim Blue As Single = dXYZToRGB(2, 0) * fXperc + dXYZToRGB(2, 1) * fYperc + dXYZToRGB(2, 2) * fZperc

        If Red < 0 Then Red = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Green < 0 Then Green = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Blue < 0 Then Blue = 0 : RGB.ErrorL0 = True : RGB.Faked = True

        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        'Not delete maximum
        Dim FaktorForMaximum As Single = RGBfct

        Red = Red * FaktorForMaximum
        Green = Green * FaktorForMaximum
        Blue = Blue * FaktorForMaximum

        'Unamplify 
        Dim dGammaR As Single = Monitor.f.Gamma.GammaR
        Dim dGammaG As Single = Monitor.f.Gamma.GammaG
        Dim dGammaB As Single = Monitor.f.Gamma.GammaB
        Dim dOffsetR As Single = Monitor.f.Offset.OffsetR
        Dim dOffsetG As Single = Monitor.f.Offset.OffsetG
        Dim dOffsetB As Single = Monitor.f.Offset.OffsetB
        Dim dGainR As Single = Monitor.f.Gain.GainR
        Dim dGainG As Single = Monitor.f.Gain.GainG
        Dim dGainB As Single = Monitor.f.Gain.GainB

        Red = 255 * ((Red ^ (1 / dGammaR)) - dOffsetR) / dGainR
        Green = 255 * ((Green ^ (1 / dGammaG)) - dOffsetG) / dGainG
        Blue = 255 * ((Blue ^ (1 / dGammaB)) - dOffsetB) / dGainB

        'Unamplify Max
        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        RGB.R = Red
        RGB.G = Green
        RGB.B = Blue

        Return RGB
    End Function

    ''' <summary>
    ''' Returns 1 divided by the largest channel after negatives are set to 0. There is no cut at
    ''' 255 here, so a channel of 400 gives 0.0025; when no channel is positive, the result is 0.
    ''' </summary>
    Private Shared Function GetRGBFactor(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As Single
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)

        Dim Red As Single = dXYZToRGB(0, 0) * X + dXYZToRGB(0, 1) * Y + dXYZToRGB(0, 2) * Z
        Dim Green As Single = dXYZToRGB(1, 0) * X + dXYZToRGB(1, 1) * Y + dXYZToRGB(1, 2) * Z
        Dim Blue As Single = dXYZToRGB(2, 0) * X + dXYZToRGB(2, 1) * Y + dXYZToRGB(2, 2) * Z

        'Delete Maximum
        If Red < 0 Then Red = 0
        If Green < 0 Then Green = 0
        If Blue < 0 Then Blue = 0

        Dim Maximum As Single = 0
        Dim FaktorForMax As Single

        If Red > Maximum Then Maximum = Red : FaktorForMax = 1 / Red
        If Green > Maximum Then Maximum = Green : FaktorForMax = 1 / Green
        If Blue > Maximum Then Maximum = Blue : FaktorForMax = 1 / Blue

        GetRGBFactor = FaktorForMax
    End Function
    ''' <summary>
    ''' A parameterized read-only property that recomputes the factor on every read.
    ''' </summary>
    Public Shared ReadOnly Property RGBFactor(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As Single
        Get
            RGBFactor = GetRGBFactor(sObserver, X, Y, Z)
        End Get
    End Property

    ''' <summary>
    ''' Normalizes the three channels to sum to 1 and sets negatives to 0. It then scales them by
    ''' LvMax = 1/(Lr·r + Lg·g + Lb·b), using the weights from Matrix.Luminance, so that the
    ''' weighted sum becomes 1, and applies only the inverse gamma, without gain or offset. There is
    ''' no As clause, so the function returns an Object holding a struct_RGB. Example: r = g = b =
    ''' 1/3 with weights summing to 1 gives LvMax 3 and each channel 1, that is 255.
    ''' </summary>
    Public Shared Function ConvertXYZToRGBMonitorNormalized(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single)
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)
        Dim dLuminance As Matrix.struct_Luminance = Matrix.Luminance(sObserver)

        Dim Lr As Single = dLuminance.Lr
        Dim Lg As Single = dLuminance.Lg
        Dim Lb As Single = dLuminance.Lb

        Dim Red As Single = dXYZToRGB(0, 0) * X + dXYZToRGB(0, 1) * Y + dXYZToRGB(0, 2) * Z
        Dim Green As Single = dXYZToRGB(1, 0) * X + dXYZToRGB(1, 1) * Y + dXYZToRGB(1, 2) * Z
        Dim Blue As Single = dXYZToRGB(2, 0) * X + dXYZToRGB(2, 1) * Y + dXYZToRGB(2, 2) * Z

        Dim rgbsum As Single = Red + Green + Blue

        'Normalize Red, Green, Blue
        Red = Red / rgbsum
        Green = Green / rgbsum
        Blue = Blue / rgbsum

        'Delete Negatives
        If Red < 0 Then Red = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Green < 0 Then Green = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Blue < 0 Then Blue = 0 : RGB.ErrorL0 = True : RGB.Faked = True

        Dim Lv0 As Single = Y / 100

        'Just because formula 6b is different
        Dim LvMax As Single = 1 / (Lr * Red + Lg * Green + Lb * Blue)

        ' A negative LvMax sets all channels to 0, so the result is black and marked Faked.
        If LvMax < 0 Then Red = 0 : Green = 0 : Blue = 0 : RGB.Faked = True

        Dim Gamma_r As Single = Monitor.f.Gamma.GammaR
        Dim Gamma_g As Single = Monitor.f.Gamma.GammaG
        Dim Gamma_b As Single = Monitor.f.Gamma.GammaB

        Red = 255 * ((Red * LvMax) ^ (1 / Gamma_r))
        Green = 255 * ((Green * LvMax) ^ (1 / Gamma_g))
        Blue = 255 * ((Blue * LvMax) ^ (1 / Gamma_b))

        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        RGB.R = Red
        RGB.G = Green
        RGB.B = Blue

        Return RGB
    End Function

    Public Shared Function ConvertXYZToRGBMonitorNormalized(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal LvMax As Single) As struct_RGB
        ' Applies the same normalization and luminance scaling as the overload above, with the
        ' scale computed into LvMaxCalc.
        Dim RGB As New struct_RGB

        Dim dXYZToRGB(,) As Single = Matrix.MatrixXYZToRGB(sObserver)
        Dim dLuminance As Matrix.struct_Luminance = Matrix.Luminance(sObserver)

        Dim Lr As Single = dLuminance.Lr
        Dim Lg As Single = dLuminance.Lg
        Dim Lb As Single = dLuminance.Lb

        Dim Red As Single = dXYZToRGB(0, 0) * X + dXYZToRGB(0, 1) * Y + dXYZToRGB(0, 2) * Z
        Dim Green As Single = dXYZToRGB(1, 0) * X + dXYZToRGB(1, 1) * Y + dXYZToRGB(1, 2) * Z
        Dim Blue As Single = dXYZToRGB(2, 0) * X + dXYZToRGB(2, 1) * Y + dXYZToRGB(2, 2) * Z

        Dim rgbsum As Single = Red + Green + Blue

        'Normalize Red, Green, Blue
        Red = Red / rgbsum
        Green = Green / rgbsum
        Blue = Blue / rgbsum

        'Delete Negatives
        If Red < 0 Then Red = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Green < 0 Then Green = 0 : RGB.ErrorL0 = True : RGB.Faked = True
        If Blue < 0 Then Blue = 0 : RGB.ErrorL0 = True : RGB.Faked = True

        Dim Lv0 As Single = Y / LvMax

        'Just because formula 6b is different
        Dim LvMaxCalc As Single = 1 / (Lr * Red + Lg * Green + Lb * Blue)

        If LvMaxCalc < 0 Then Red = 0 : Green = 0 : Blue = 0 : RGB.Faked = True

        Dim Gamma_r As Single = Monitor.f.Gamma.GammaR
        Dim Gamma_g As Single = Monitor.f.Gamma.GammaG
        Dim Gamma_b As Single = Monitor.f.Gamma.GammaB

        Red = 255 * ((Red * LvMaxCalc) ^ (1 / Gamma_r))
        Green = 255 * ((Green * LvMaxCalc) ^ (1 / Gamma_g))
        Blue = 255 * ((Blue * LvMaxCalc) ^ (1 / Gamma_b))

        If Red > 255 Then Red = 255 : RGB.Faked = True
        If Green > 255 Then Green = 255 : RGB.Faked = True
        If Blue > 255 Then Blue = 255 : RGB.Faked = True

        RGB.R = Red
        RGB.G = Green
        RGB.B = Blue

        Return RGB
    End Function

    '*******************************************************************************************************
    '*******************************************************************************************************
    ' This section will calculate between RGB to XYZ
    ' It needs both a matrix a gamma value and full g
    '*******************************************************************************************************
    '*******************************************************************************************************
    'Es braucht eine Matrix, einen Gammawert und den Gesamt-g
    'Consider using reference white
    Public Shared Function ConvertRGBToXYZ(ByVal sObserver As String, ByVal R As Integer, ByVal G As Integer, ByVal B As Integer) As struct_XYZ
        ' Inverts the monitor model: each value from 0 to 255 becomes (gain·v/255 + offset)^gamma,
        ' the RGB-to-XYZ matrix is applied, and the result is divided by X + Y + Z. The returned
        ' XYZ are therefore chromaticities summing to 1, not absolute values. Black with offset 0
        ' gives a zero sum and NaN.
        Dim XYZ As New struct_XYZ

        'Gleicher Wert wie oben
        Dim XYZToRGB(,) As Single
        ' Despite its name, XYZToRGB holds the matrix from Matrix.MatrixRGBToXYZ here.
        XYZToRGB = Matrix.MatrixRGBToXYZ(sObserver)

        Dim dGammaR As Single
        Dim dGammaG As Single
        Dim dGammaB As Single
        Dim dOffsetR As Single
        Dim dOffsetG As Single
        Dim dOffsetB As Single
        Dim dGainR As Single
        Dim dGainG As Single
        Dim dGainB As Single

        dGammaR = Monitor.f.Gamma.GammaR
        dGammaG = Monitor.f.Gamma.GammaG
        dGammaB = Monitor.f.Gamma.GammaB
        dOffsetR = Monitor.f.Offset.OffsetR
        dOffsetG = Monitor.f.Offset.OffsetG
        dOffsetB = Monitor.f.Offset.OffsetB
        dGainR = Monitor.f.Gain.GainR
        dGainG = Monitor.f.Gain.GainG
        dGainB = Monitor.f.Gain.GainB

        Dim R2, G2, B2 As Single

        R2 = R / 255
        G2 = G / 255
        B2 = B / 255

        'Amplify 
        R2 = (dGainR * R2 + dOffsetR) ^ dGammaR
        G2 = (dGainG * G2 + dOffsetG) ^ dGammaG
        B2 = (dGainB * B2 + dOffsetB) ^ dGammaB
        Dim dX As Single
        Dim dY As Single
        Dim dZ As Single
        Dim dAddition As Single

        dX = XYZToRGB(0, 0) * R2 + XYZToRGB(0, 1) * G2 + XYZToRGB(0, 2) * B2
        dY = XYZToRGB(1, 0) * R2 + XYZToRGB(1, 1) * G2 + XYZToRGB(1, 2) * B2
        dZ = XYZToRGB(2, 0) * R2 + XYZToRGB(2, 1) * G2 + XYZToRGB(2, 2) * B2
        dAddition = dX + dY + dZ
        XYZ.X = dX / dAddition
        XYZ.Y = dY / dAddition
        XYZ.Z = dZ / dAddition

        ConvertRGBToXYZ = XYZ
    End Function

    ''' <summary>
    ''' Each channel becomes 255·(v/255)^(monitor gamma / given gamma), so equal gammas leave the
    ''' values unchanged. Example: R 128 with a monitor gamma of 2 and GammaR 1 gives an exponent of
    ''' 2 and 255·0.502² ≈ 64.
    ''' </summary>
    Public Shared Function ChangeRGBGamma(ByVal R As Integer, ByVal G As Integer, ByVal B As Integer, ByVal GammaR As Single, ByVal GammaG As Single, ByVal GammaB As Single) As struct_RGB
        Dim R2, G2, B2 As Single
        Dim RGB As New struct_RGB

        Dim dGammaR As Single
        Dim dGammaG As Single
        Dim dGammaB As Single

        dGammaR = Monitor.f.Gamma.GammaR
        dGammaG = Monitor.f.Gamma.GammaG
        dGammaB = Monitor.f.Gamma.GammaB

        R2 = R / 255
        G2 = G / 255
        B2 = B / 255

        'Change Gamma
        Dim Exp_R As Single = dGammaR / GammaR
        Dim Exp_G As Single = dGammaG / GammaG
        Dim Exp_B As Single = dGammaB / GammaB

        RGB.R = 255 * R2 ^ Exp_R
        RGB.G = 255 * G2 ^ Exp_G
        RGB.B = 255 * B2 ^ Exp_B

        ChangeRGBGamma = RGB
    End Function

#End Region

#Region "All"
    Public Shared Function GetCIEColorSystemsFromXYZ(ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_CIEColorSystems
        'Returns every CIE Color Systems without Color differences and normalized values
        '3 Different Systems
        'Color differences needs 2 different CIE Color Systems

        Dim CIEColorSystems As New struct_CIEColorSystems

        ' Keeps XYZ as given and derives xyY and xyzcc from it; both derived forms divide by X + Y
        ' + Z.
        With CIEColorSystems
            .XYZ.X = X
            .XYZ.Y = Y
            .XYZ.Z = Z
            .xyY = ColorSpace.ConvertXYZToxyY(X, Y, Z)
            .xyzcc = ConvertXYZToxyzcc(X, Y, Z)
        End With

        Return CIEColorSystems
    End Function

    Public Shared Function GetCIEColorSystemsFromxyY(ByVal x As Single, ByVal y As Single, ByVal Ybig As Single) As struct_CIEColorSystems
        'Returns every CIE Color Systems without Color differences and normalized values
        '3 Different Systems
        'Color differences needs 2 different CIE Color Systems

        Dim CIEColorSystems As New struct_CIEColorSystems
        ' Builds the same bundle starting from xyY: XYZ comes from ConvertxyYToXYZ, and the
        ' chromaticities are x, y and 1 − x − y.
        With CIEColorSystems
            .xyY.x = x
            .xyY.y = y
            .xyY.Ybig = Ybig
            .XYZ = ConvertxyYToXYZ(x, y, Ybig)
            .xyzcc = ColorSpace.ConvertxyYToxyzcc(x, y, Ybig)
        End With

        Return CIEColorSystems
    End Function

    ''' <summary>
    ''' Results of the CIE 1976 conversions, filled together by GetCIE76ColorSystemsFromXYZ.
    ''' </summary>
    Public Structure struct_CIE76ColorSystems
        Public Labstar As struct_Labstar
        Public LHabCabstar As struct_LHabCabstar
        Public Luvstar As struct_Luvstar
        Public LHuvCuvstar As struct_LHuvCuvstar
        Public uvapostr As struct_uvapostr
    End Structure

    Public Shared Function GetCIE76ColorSystemsFromXYZ(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_CIE76ColorSystems
        'Returns every CIE Color Systems without Color differences and normalized values
        '7 Different Systems
        'Color differences needs 2 different CIE Color Systems

        Dim CIE76ColorSystems As New struct_CIE76ColorSystems

        ' All four white-based forms use the same Xn, Yn and Zn, while u'v' needs no white. L*a*b*
        ' and L*u*v* are each computed twice, once directly and once inside the polar conversion,
        ' with identical inputs.
        With CIE76ColorSystems
            .Labstar = ConvertXYZToLabstar(sObserver, X, Y, Z, Xn, Yn, Zn)
            .LHabCabstar = ConvertXYZToLHabCabstar(sObserver, X, Y, Z, Xn, Yn, Zn)
            .Luvstar = ConvertXYZToLuvstar(sObserver, X, Y, Z, Xn, Yn, Zn)
            .LHuvCuvstar = ConvertXYZToLHuvCuvstar(sObserver, X, Y, Z, Xn, Yn, Zn)
            .uvapostr = ConvertXYZTouvapostr(X, Y, Z)
        End With

        Return CIE76ColorSystems
    End Function

    Public Structure struct_FundamentalColorSystems
        Public LMS As struct_LMS
        Public lmscc As struct_lmscc
        Public lsY As struct_lsY
    End Structure

    Public Shared Function GetFundamentalColorSystemsFromXYZ(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single) As struct_FundamentalColorSystems
        'Returns every CIE Color Systems without Color differences and normalized values
        '3 Different Systems
        'Color differences needs 2 different CIE Color Systems

        Dim FundamentalColorSystems As New struct_FundamentalColorSystems
        ' LMS is computed three times, once per conversion, all with the same observer; an unknown
        ' observer name gives zero LMS and NaN ratios.
        With FundamentalColorSystems
            .LMS = ConvertXYZToLMS(sObserver, X, Y, Z)
            .lmscc = ConvertXYZTolmscc(sObserver, X, Y, Z)
            .lsY = ConvertXYZTolsY(sObserver, X, Y, Z)
        End With

        Return FundamentalColorSystems

    End Function


    Public Structure struct_WTI
        Dim WhitenessIndex As Single
        Dim TintIndex As Single
    End Structure

    ''' <summary>
    ''' Reduces the sample and white XYZ to chromaticities and passes them to the other overload;
    ''' the white's Y is not used.
    ''' </summary>
    Public Shared Function CalculateWTIndex(ByVal sObserver As String, ByVal X As Single, ByVal Y As Single, ByVal Z As Single, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single) As struct_WTI
        Dim WTI As New struct_WTI
        Dim xyY As struct_xyY = ConvertXYZToxyY(X, Y, Z)
        Dim xyYn As struct_xyY = ConvertXYZToxyY(Xn, Yn, Zn)
        WTI = CalculateWTIndex(sObserver, xyY.x, xyY.y, xyY.Ybig, xyYn.x, xyYn.y)

        Return WTI
    End Function

    ''' <summary>
    ''' Whiteness is Y + 800(xn − x) + 1700(yn − y), and the tint's x coefficient is 1000 when
    ''' sObserver is exactly "CIE '31" and 900 otherwise. Example: Y 90, xn − x = 0.01 and yn − y =
    ''' 0.005 give whiteness 106.5, and tint 6.75 for "CIE '31" or 5.75 otherwise.
    ''' </summary>
    Public Shared Function CalculateWTIndex(ByVal sObserver As String, ByVal x As Single, ByVal y As Single, ByVal Ybig As Single, ByVal xn As Single, ByVal yn As Single) As struct_WTI
        Dim WTI As New struct_WTI

        WTI.WhitenessIndex = Ybig + 800 * (xn - x) + 1700 * (yn - y)
        If sObserver = "CIE '31" Then WTI.TintIndex = 1000 * (xn - x) - 650 * (yn - y) Else WTI.TintIndex = 900 * (xn - x) - 650 * (yn - y)

        Return WTI
    End Function
#End Region
#End Region

End Class
