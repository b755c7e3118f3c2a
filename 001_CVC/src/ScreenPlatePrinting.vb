' Models halftone printing from cyan, magenta and yellow coverages: an ink set supplies the
' colorimetry of eight primaries, and GetSPP mixes them by the area where each ink combination
' lands. The result is one XYZ, its other CIE forms and an on-screen RGB color. Four nested
' classes each hold one ink set in shared fields. CEI and ISO sets are read from fixed tables
' under D65 and D50, the ideal set is chosen by illuminant, and the user set is the single current
' row of a table, stored in one of several color spaces. Each class needs its Initialize method
' called first, which loads its table and then builds the reference white, the RGB factor and the
' eight inks in that order; until then its properties return default structures. UserInkSPP can
' also write its row back after checking every value, and can reset it to fixed CIELAB defaults.
Option Explicit On

Imports System.Globalization

''' <summary>
''' Holds only shared members and nested types; each nested ink-set class passes its own shared ink
''' set and RGB factor to GetSPP.
''' </summary>
Public Class ScreenPlatePrinting

    ''' <summary>
    ''' Coverage of each ink as a percentage: GetSPP stores the 0 to 1 fractions it receives
    ''' multiplied by 100, so 0.25 becomes 25.
    ''' </summary>
    Public Structure struct_CMY
        Public Cyan As Single
        Public Magenta As Single
        Public Yellow As Single
    End Structure

    ''' <summary>
    ''' Colorimetry of one primary: CIE values from the table or user entry, the monitor RGB derived
    ''' from them and a ready-made Color. IlluminantI stays empty for CEI inks, because GetCEIInk
    ''' does not set it.
    ''' </summary>
    Public Structure struct_Ink
        Public NameI As String
        Public IlluminantI As String
        Public CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Public RGBI As ColorSpace.struct_RGB
        Public ColorI As Color
        Public FakedI As Boolean
    End Structure

    ''' <summary>
    ''' The eight primaries GetSPP mixes. A member whose lookup found no row is a default structure
    ''' with zero XYZ, so it adds nothing to the mix.
    ''' </summary>
    Public Structure struct_InkColorSet
        Public CyanIC As struct_Ink
        Public MagentaIC As struct_Ink
        Public YellowIC As struct_Ink
        Public RedIC As struct_Ink
        Public GreenIC As struct_Ink
        Public BlueIC As struct_Ink
        Public WhiteIC As struct_Ink
        Public BlackIC As struct_Ink
    End Structure

    ''' <summary>
    ''' Result of one GetSPP call: the coverages as percentages, the mixed color in its CIE forms,
    ''' the monitor RGB and its Color.
    ''' </summary>
    Public Structure struct_ScreenPlatePrinting
        Public NameIM As String
        Public ColorIM As Color
        Public CIEColorSystems As ColorSpace.struct_CIEColorSystems
        Public RGBIM As ColorSpace.struct_RGB
        Public CMYIM As struct_CMY
        Public FakedIM As Boolean
    End Structure

    ''' <summary>
    ''' Mixes the eight primaries of IC using area weights computed from the coverage fractions dc,
    ''' dm and dy, which are expected from 0 to 1. The mixed XYZ is then converted to its CIE forms,
    ''' and to monitor RGB scaled by RGBfct. That conversion uses the CIE '31 observer for every ink
    ''' set, including a user set stored under another observer.
    ''' </summary>
    Private Shared Function GetSPP(ByVal dc As Single, ByVal dm As Single, ByVal dy As Single, ByVal IC As struct_InkColorSet, ByVal RW As ReferenceWhite.struct_ReferenceWhite, ByVal RGBfct As Single) As struct_ScreenPlatePrinting

        Dim oSPP As New struct_ScreenPlatePrinting

        'copia dc, dm e dy nella struttura oSPP
        Dim wC As Single = (1 - dc) * (1 - dm) * (1 - dy)
        ' Each weight is the area where exactly that combination of inks is printed. Together with
        ' wC above they expand (dc+(1-dc))(dm+(1-dm))(dy+(1-dy)), so the eight weights always sum
        ' to 1. Example with dc = 0.5, dm = 0.2 and dy = 0: wC = 0.4, cC = 0.4, mC = 0.1, bC =
        ' 0.1, and all the others are 0.
        Dim cC As Single = dc * (1 - dm) * (1 - dy)
        Dim mC As Single = (1 - dc) * dm * (1 - dy)
        Dim yC As Single = (1 - dc) * (1 - dm) * dy
        ' Red, green and blue are weighted by the two-ink overlaps: magenta with yellow, cyan with
        ' yellow, and cyan with magenta.
        Dim rC As Single = (1 - dc) * dm * dy
        Dim gC As Single = dc * (1 - dm) * dy
        Dim bC As Single = dc * dm * (1 - dy)
        ' The Black primary takes the area covered by all three inks, so with dc = dm = dy = 1 it
        ' gets weight 1 and every other primary gets 0.
        Dim kC As Single = dc * dm * dy

        ' Only the percentages are kept in the result; the weights are not stored.
        oSPP.CMYIM.Cyan = dc * 100
        oSPP.CMYIM.Magenta = dm * 100
        oSPP.CMYIM.Yellow = dy * 100

        'calcola e assegna X, Y, Z, x, y, xyz componenti o valori cromatici
        Dim vX As Single = wC * IC.WhiteIC.CIEColorSystems.XYZ.X + cC * IC.CyanIC.CIEColorSystems.XYZ.X + mC * IC.MagentaIC.CIEColorSystems.XYZ.X + yC * IC.YellowIC.CIEColorSystems.XYZ.X + rC * IC.RedIC.CIEColorSystems.XYZ.X + gC * IC.GreenIC.CIEColorSystems.XYZ.X + bC * IC.BlueIC.CIEColorSystems.XYZ.X + kC * IC.BlackIC.CIEColorSystems.XYZ.X
        ' Y and Z, like X above, are weighted sums of the primaries' tristimulus values. With the
        ' example weights, X = 0.4·white X + 0.4·cyan X + 0.1·magenta X + 0.1·blue X.
        Dim vY As Single = wC * IC.WhiteIC.CIEColorSystems.XYZ.Y + cC * IC.CyanIC.CIEColorSystems.XYZ.Y + mC * IC.MagentaIC.CIEColorSystems.XYZ.Y + yC * IC.YellowIC.CIEColorSystems.XYZ.Y + rC * IC.RedIC.CIEColorSystems.XYZ.Y + gC * IC.GreenIC.CIEColorSystems.XYZ.Y + bC * IC.BlueIC.CIEColorSystems.XYZ.Y + kC * IC.BlackIC.CIEColorSystems.XYZ.Y
        Dim vZ As Single = wC * IC.WhiteIC.CIEColorSystems.XYZ.Z + cC * IC.CyanIC.CIEColorSystems.XYZ.Z + mC * IC.MagentaIC.CIEColorSystems.XYZ.Z + yC * IC.YellowIC.CIEColorSystems.XYZ.Z + rC * IC.RedIC.CIEColorSystems.XYZ.Z + gC * IC.GreenIC.CIEColorSystems.XYZ.Z + bC * IC.BlueIC.CIEColorSystems.XYZ.Z + kC * IC.BlackIC.CIEColorSystems.XYZ.Z
        ' The other CIE forms are rebuilt from the mixed XYZ rather than mixed directly, because
        ' tristimulus values add linearly by area while chromaticity coordinates do not.
        oSPP.CIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(vX, vY, vZ)

        'calcola e assegna RGB componenti o valori cromatici
        oSPP.RGBIM = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", vX, vY, vZ, RGBfct)

        'Definisci il colore isobrightness
        oSPP.ColorIM = Color.FromArgb(oSPP.RGBIM.R, oSPP.RGBIM.G, oSPP.RGBIM.B)

        'appena sopra ColorIM evidenzia i colori di fake
        oSPP.FakedIM = oSPP.RGBIM.Faked

        ' ColorIM comes from Color.FromArgb, which throws for any component outside 0 to 255, so
        ' the RGB conversion must return in-range components. The conversion's Faked flag is
        ' copied into FakedIM unchanged.
        Return oSPP

    End Function

    ''' <summary>
    ''' CEI standard ink set under a fixed D65 white with the CIE '31 observer. All state is shared,
    ''' so one load serves every caller until InitializeCEIInkSPP runs again.
    ''' </summary>
    Public Class CEIInkSPP : Inherits ScreenPlatePrinting

        ''' <summary>
        ''' The whole table, cached by GetAllDSCEIInks; GetCEIInk filters it for each ink, so it has
        ''' to be loaded first.
        ''' </summary>
        Private Shared DSCEIInk As DataSet
        ''' <summary>
        ''' Scale factor for the monitor RGB conversion, derived from the reference white and reused
        ''' for every ink and every mix.
        ''' </summary>
        Private Shared CEIIRGBFct As Single
        Private Shared CEIIRW As ReferenceWhite.struct_ReferenceWhite
        Private Shared tCEIInkColorSet As struct_InkColorSet

        ''' <summary>
        ''' Must run before any property or GetCEIInksSPP is used. The table load comes first
        ''' because GetAllInfoCEIInks reads it through GetCEIInk.
        ''' </summary>
        Public Shared Sub InitializeCEIInkSPP()
            GetAllDSCEIInks()
            GetAllInfoCEIInks()
        End Sub

        Private Shared Sub GetAllDSCEIInks()
            Dim SQL As String = "SELECT [CEI Standard Inks].* FROM [CEI Standard Inks]"
            ' Loads every row and column; GetCEIInk reads the columns by position, so the table's
            ' column order matters.
            DSCEIInk = CVCDatabase.DoSelectQuery(SQL)
        End Sub

        Private Shared Sub GetAllInfoCEIInks()
            ' Recreates the set so that a second initialization starts from default structures.
            tCEIInkColorSet = New struct_InkColorSet

            CEIIRW = ReferenceWhite.ReferenceWhite("CIE '31", "D65")
            ' The factor is computed before the inks because GetCEIInk reads CEIIRGBFct when it
            ' converts each ink to RGB.
            CEIIRGBFct = ColorSpace.RGBFactor("CIE '31", CEIIRW.CIEColorSystems.XYZ.X, CEIIRW.CIEColorSystems.xyY.Ybig, CEIIRW.CIEColorSystems.XYZ.Z)

            ' Upper-case keys are matched against the Nome column. Each lookup is independent, so
            ' the order of these assignments does not matter.
            tCEIInkColorSet.CyanIC = GetCEIInk("CYAN")
            tCEIInkColorSet.YellowIC = GetCEIInk("YELLOW")
            tCEIInkColorSet.MagentaIC = GetCEIInk("MAGENTA")
            tCEIInkColorSet.RedIC = GetCEIInk("RED")
            tCEIInkColorSet.GreenIC = GetCEIInk("GREEN")
            tCEIInkColorSet.BlueIC = GetCEIInk("BLUE")
            tCEIInkColorSet.WhiteIC = GetCEIInk("WHITE")
            tCEIInkColorSet.BlackIC = GetCEIInk("BLACK")

        End Sub

        Private Shared Function GetCEIInk(ByVal sInk As String) As struct_Ink

            Dim DTCEIInk As New DataTable
            Dim DVCEIInk As DataView

            ' Relies on GetAllDSCEIInks having run; while DSCEIInk is still Nothing, this line
            ' throws.
            DTCEIInk = DSCEIInk.Tables(0)
            DVCEIInk = New DataView(DTCEIInk)
            ' The name is placed inside quotes in the filter expression; only the fixed upper-case
            ' names above are passed in.
            DVCEIInk.RowFilter = "Nome='" & sInk & "'"

            Dim Count As Integer = DVCEIInk.Count
            ' With no matching row the function returns a default structure, so that primary has
            ' zero XYZ and no name.
            If Count = 0 Or Count = 0 Then
                Return Nothing
            End If

            Dim oCEIInk As New struct_Ink

            oCEIInk.NameI = sInk
            ' Columns 2, 3 and 4 are read as x, y and Y. If several rows match, only the first in
            ' view order is used.
            oCEIInk.CIEColorSystems.xyY.x = DVCEIInk(0)(2)
            oCEIInk.CIEColorSystems.xyY.y = DVCEIInk(0)(3)
            oCEIInk.CIEColorSystems.xyY.Ybig = DVCEIInk(0)(4)

            ' Both the XYZ and the chromaticity forms are derived from the stored xyY.
            oCEIInk.CIEColorSystems.XYZ = ColorSpace.ConvertxyYToXYZ(oCEIInk.CIEColorSystems.xyY.x, oCEIInk.CIEColorSystems.xyY.y, oCEIInk.CIEColorSystems.xyY.Ybig)
            oCEIInk.CIEColorSystems.xyzcc = ColorSpace.ConvertxyYToxyzcc(oCEIInk.CIEColorSystems.xyY.x, oCEIInk.CIEColorSystems.xyY.y, oCEIInk.CIEColorSystems.xyY.Ybig)

            ' Uses the shared CEIIRGBFct, which GetAllInfoCEIInks sets before any ink is built.
            oCEIInk.RGBI = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", oCEIInk.CIEColorSystems.XYZ.X, oCEIInk.CIEColorSystems.XYZ.Y, oCEIInk.CIEColorSystems.XYZ.Z, CEIIRGBFct)
            oCEIInk.ColorI = Color.FromArgb(oCEIInk.RGBI.R, oCEIInk.RGBI.G, oCEIInk.RGBI.B)
            oCEIInk.FakedI = oCEIInk.RGBI.Faked

            Return oCEIInk

        End Function
        ''' <summary>
        ''' Maps mixed-case names to the cached set. These keys differ from the upper-case database
        ''' names, and any other string returns a default ink.
        ''' </summary>
        Public Shared ReadOnly Property CEIInk(ByVal sName As String) As struct_Ink
            Get
                Select Case sName
                    Case "Cyan"
                        Return tCEIInkColorSet.CyanIC
                    Case "Magenta"
                        Return tCEIInkColorSet.MagentaIC
                    Case "Yellow"
                        Return tCEIInkColorSet.YellowIC
                    Case "Red"
                        Return tCEIInkColorSet.RedIC
                    Case "Green"
                        Return tCEIInkColorSet.GreenIC
                    Case "Blue"
                        Return tCEIInkColorSet.BlueIC
                    Case "White"
                        Return tCEIInkColorSet.WhiteIC
                    Case "Black"
                        Return tCEIInkColorSet.BlackIC
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns a copy of the structure, so callers cannot change the shared set through it.
        ''' </summary>
        Public Shared ReadOnly Property CEIInkColorSet() As struct_InkColorSet
            Get
                Return tCEIInkColorSet
            End Get
        End Property

        ''' <summary>
        ''' Mixes the cached CEI primaries for the fractions dc, dm and dy. Before initialization
        ''' every primary has zero XYZ.
        ''' </summary>
        Public Shared Function GetCEIInksSPP(ByVal dc As Single, ByVal dm As Single, ByVal dy As Single) As struct_ScreenPlatePrinting
            Dim oSPP As New struct_ScreenPlatePrinting
            oSPP = GetSPP(dc, dm, dy, tCEIInkColorSet, CEIIRW, CEIIRGBFct)
            Return oSPP

        End Function

        ''' <summary>
        ''' The D65 white built at initialization; it is a default structure before that.
        ''' </summary>
        Public Shared ReadOnly Property CEIReferenceWhite As ReferenceWhite.struct_ReferenceWhite
            Get
                Return (CEIIRW)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Follows the same load-then-build pattern as the CEI set, but the caller chooses the
    ''' illuminant. That illuminant sets the white and also selects which rows of the ideal-ink
    ''' table are used.
    ''' </summary>
    Public Class IdealInkSPP : Inherits ScreenPlatePrinting

        Private Shared DSIdealInk As DataSet
        Private Shared IdIRGBFct As Single
        Private Shared IdIRW As ReferenceWhite.struct_ReferenceWhite
        Private Shared tIdInkColorSet As struct_InkColorSet

        ''' <summary>
        ''' sIlluminant reaches both the reference white and the row filter, so the inks come only
        ''' from rows whose Illuminante equals it exactly.
        ''' </summary>
        Public Shared Sub InitializeIdealInkSPP(ByVal sIlluminant As String)
            GetDSAllIdealInks()
            GetAllInfoIdealInks(sIlluminant)
        End Sub

        Private Shared Sub GetDSAllIdealInks()
            Dim SQL As String = "SELECT [Ideal Inks].* FROM [Ideal Inks]"
            DSIdealInk = CVCDatabase.DoSelectQuery(SQL)
        End Sub

        ''' <summary>
        ''' Unlike the CEI version the set is not recreated first, but all eight members are
        ''' reassigned, so nothing from an earlier illuminant remains.
        ''' </summary>
        Private Shared Sub GetAllInfoIdealInks(ByVal sIlluminant As String)
            IdIRW = ReferenceWhite.ReferenceWhite("CIE '31", sIlluminant)
            ' The factor is set before the inks because GetIdealInk reads IdIRGBFct.
            IdIRGBFct = ColorSpace.RGBFactor("CIE '31", IdIRW.CIEColorSystems.XYZ.X, IdIRW.CIEColorSystems.xyY.Ybig, IdIRW.CIEColorSystems.XYZ.Z)

            tIdInkColorSet.CyanIC = GetIdealInk("CYAN", sIlluminant)
            tIdInkColorSet.YellowIC = GetIdealInk("YELLOW", sIlluminant)
            tIdInkColorSet.MagentaIC = GetIdealInk("MAGENTA", sIlluminant)
            tIdInkColorSet.RedIC = GetIdealInk("RED", sIlluminant)
            tIdInkColorSet.GreenIC = GetIdealInk("GREEN", sIlluminant)
            tIdInkColorSet.BlueIC = GetIdealInk("BLUE", sIlluminant)
            tIdInkColorSet.WhiteIC = GetIdealInk("WHITE", sIlluminant)
            tIdInkColorSet.BlackIC = GetIdealInk("BLACK", sIlluminant)
        End Sub

        Private Shared Function GetIdealInk(ByVal sInk As String, ByVal sIlluminant As String) As struct_Ink

            Dim DTIdealInk As New DataTable
            Dim DVIdealInk As DataView

            DTIdealInk = DSIdealInk.Tables(0)
            DVIdealInk = New DataView(DTIdealInk)
            ' Both the name and the illuminant must match; for example, CYAN with D50 selects only
            ' the D50 cyan row.
            DVIdealInk.RowFilter = "Nome='" & sInk & "' AND Illuminante='" & sIlluminant & "'"

            Dim Count As Integer = DVIdealInk.Count
            If Count = 0 Or Count = 0 Then
                ' With no matching row, a default ink with zero XYZ is returned.
                Return Nothing
            End If

            Dim oIdealInk As New struct_Ink

            oIdealInk.NameI = sInk
            ' Records the illuminant the ink was looked up under.
            oIdealInk.IlluminantI = sIlluminant
            ' Columns 2, 3 and 4 are x, y and Y, as in the CEI table; only the first matching row
            ' is read.
            oIdealInk.CIEColorSystems.xyY.x = DVIdealInk(0)(2)
            oIdealInk.CIEColorSystems.xyY.y = DVIdealInk(0)(3)
            oIdealInk.CIEColorSystems.xyY.Ybig = DVIdealInk(0)(4)

            oIdealInk.CIEColorSystems.XYZ = ColorSpace.ConvertxyYToXYZ(oIdealInk.CIEColorSystems.xyY.x, oIdealInk.CIEColorSystems.xyY.y, oIdealInk.CIEColorSystems.xyY.Ybig)
            oIdealInk.CIEColorSystems.xyzcc = ColorSpace.ConvertxyYToxyzcc(oIdealInk.CIEColorSystems.xyY.x, oIdealInk.CIEColorSystems.xyY.y, oIdealInk.CIEColorSystems.xyY.Ybig)

            oIdealInk.RGBI = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", oIdealInk.CIEColorSystems.XYZ.X, oIdealInk.CIEColorSystems.XYZ.Y, oIdealInk.CIEColorSystems.XYZ.Z, IdIRGBFct)
            oIdealInk.ColorI = Color.FromArgb(oIdealInk.RGBI.R, oIdealInk.RGBI.G, oIdealInk.RGBI.B)
            oIdealInk.FakedI = oIdealInk.RGBI.Faked

            Return oIdealInk

        End Function

        ''' <summary>
        ''' Same mixed-case keys as the CEI property; an unknown name returns a default ink.
        ''' </summary>
        Public Shared ReadOnly Property IdealInk(ByVal sName As String) As struct_Ink
            Get
                Select Case sName
                    Case "Cyan"
                        Return tIdInkColorSet.CyanIC
                    Case "Magenta"
                        Return tIdInkColorSet.MagentaIC
                    Case "Yellow"
                        Return tIdInkColorSet.YellowIC
                    Case "Red"
                        Return tIdInkColorSet.RedIC
                    Case "Green"
                        Return tIdInkColorSet.GreenIC
                    Case "Blue"
                        Return tIdInkColorSet.BlueIC
                    Case "White"
                        Return tIdInkColorSet.WhiteIC
                    Case "Black"
                        Return tIdInkColorSet.BlackIC
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        Public Shared ReadOnly Property IdealInkColorSet() As struct_InkColorSet
            Get
                Return tIdInkColorSet
            End Get
        End Property

        ''' <summary>
        ''' Mixes the ideal primaries for the illuminant given at the most recent initialization.
        ''' </summary>
        Public Shared Function GetIdealInksSPP(ByVal dc As Single, ByVal dm As Single, ByVal dy As Single) As struct_ScreenPlatePrinting
            Dim oSPP As New struct_ScreenPlatePrinting
            oSPP = GetSPP(dc, dm, dy, tIdInkColorSet, IdIRW, IdIRGBFct)
            Return oSPP
        End Function

        ''' <summary>
        ''' The white for the illuminant passed to InitializeIdealInkSPP.
        ''' </summary>
        Public Shared ReadOnly Property IdealReferenceWhite As ReferenceWhite.struct_ReferenceWhite
            Get
                Return (IdIRW)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' ISO ink set under a fixed D50 white with the CIE '31 observer; an integer ID chooses which
    ''' PAPER rows supply the eight primaries.
    ''' </summary>
    Public Class ISOInkSPP : Inherits ScreenPlatePrinting
        Private Shared DSISOInk As DataSet
        Private Shared ISOIRGBFct As Single
        Private Shared ISOIRW As ReferenceWhite.struct_ReferenceWhite
        Private Shared tISOInkColorSet As struct_InkColorSet

        ''' <summary>
        ''' The table loads before the inks are built, as in the other sets.
        ''' </summary>
        Public Shared Sub InitializeISOInkSPP(ByVal ID As Integer)
            GetDSAllISOInks()
            GetAllInfoISOInks(ID)
        End Sub

        Private Shared Sub GetDSAllISOInks()
            Dim SQL As String = "SELECT [ISO Inks].* FROM [ISO Inks]"
            DSISOInk = CVCDatabase.DoSelectQuery(SQL)
        End Sub

        Private Shared Sub GetAllInfoISOInks(ByVal iID As Integer)
            ISOIRW = ReferenceWhite.ReferenceWhite("CIE '31", "D50")
            ' The factor is set before any GetISOInk call reads it.
            ISOIRGBFct = ColorSpace.RGBFactor("CIE '31", ISOIRW.CIEColorSystems.XYZ.X, ISOIRW.CIEColorSystems.xyY.Ybig, ISOIRW.CIEColorSystems.XYZ.Z)
            tISOInkColorSet.CyanIC = GetISOInk("CYAN", iID)
            tISOInkColorSet.YellowIC = GetISOInk("YELLOW", iID)
            tISOInkColorSet.MagentaIC = GetISOInk("MAGENTA", iID)
            tISOInkColorSet.RedIC = GetISOInk("RED", iID)
            tISOInkColorSet.GreenIC = GetISOInk("GREEN", iID)
            tISOInkColorSet.BlueIC = GetISOInk("BLUE", iID)
            tISOInkColorSet.WhiteIC = GetISOInk("WHITE", iID)
            tISOInkColorSet.BlackIC = GetISOInk("BLACK", iID)
        End Sub

        Private Shared Function GetISOInk(ByVal sInk As String, ByVal iID As Integer) As struct_Ink
            Dim DTISOInk As New DataTable
            Dim DVISOInk As DataView

            DTISOInk = DSISOInk.Tables(0)
            DVISOInk = New DataView(DTISOInk)
            ' The ID is turned into text for the filter, so ID 3 gives PAPER='3' alongside the
            ' COLOR match.
            DVISOInk.RowFilter = "COLOR='" & sInk & "' AND PAPER='" & CStr(iID) & "'"

            Dim Count As Integer = DVISOInk.Count
            ' With no matching row, that primary stays a default structure with zero XYZ.
            If Count = 0 Or Count = 0 Then
                Return Nothing
            End If

            Dim oISOInk As New struct_Ink

            ' Every primary gets the same name, ISO followed by the ID (ISO3 for ID 3), rather
            ' than its ink name.
            oISOInk.NameI = "ISO" & CStr(iID)
            oISOInk.IlluminantI = "D50"
            ' This table's column order differs from the others: x is column 3, y is column 4 and
            ' Y is column 2.
            oISOInk.CIEColorSystems.xyY.x = DVISOInk(0)(3)
            oISOInk.CIEColorSystems.xyY.y = DVISOInk(0)(4)
            oISOInk.CIEColorSystems.xyY.Ybig = DVISOInk(0)(2)

            oISOInk.CIEColorSystems.XYZ = ColorSpace.ConvertxyYToXYZ(oISOInk.CIEColorSystems.xyY.x, oISOInk.CIEColorSystems.xyY.y, oISOInk.CIEColorSystems.xyY.Ybig)
            oISOInk.CIEColorSystems.xyzcc = ColorSpace.ConvertxyYToxyzcc(oISOInk.CIEColorSystems.xyY.x, oISOInk.CIEColorSystems.xyY.y, oISOInk.CIEColorSystems.xyY.Ybig)

            oISOInk.RGBI = ColorSpace.ConvertXYZToRGBMonitor("CIE '31", oISOInk.CIEColorSystems.XYZ.X, oISOInk.CIEColorSystems.XYZ.Y, oISOInk.CIEColorSystems.XYZ.Z, ISOIRGBFct)
            oISOInk.ColorI = Color.FromArgb(oISOInk.RGBI.R, oISOInk.RGBI.G, oISOInk.RGBI.B)
            oISOInk.FakedI = oISOInk.RGBI.Faked

            Return oISOInk

        End Function

        Public Shared ReadOnly Property ISOInk(ByVal sName As String) As struct_Ink
            Get
                Select Case sName
                    Case "Cyan"
                        Return tISOInkColorSet.CyanIC
                    Case "Magenta"
                        Return tISOInkColorSet.MagentaIC
                    Case "Yellow"
                        Return tISOInkColorSet.YellowIC
                    Case "Red"
                        Return tISOInkColorSet.RedIC
                    Case "Green"
                        Return tISOInkColorSet.GreenIC
                    Case "Blue"
                        Return tISOInkColorSet.BlueIC
                    Case "White"
                        Return tISOInkColorSet.WhiteIC
                    Case "Black"
                        Return tISOInkColorSet.BlackIC
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        Public Shared ReadOnly Property ISOInkColorSet() As struct_InkColorSet
            Get
                Return tISOInkColorSet
            End Get
        End Property

        ''' <summary>
        ''' Mixes the ISO primaries for the paper ID given at initialization.
        ''' </summary>
        Public Shared Function GetISOInksSPP(ByVal dc As Single, ByVal dm As Single, ByVal dy As Single) As struct_ScreenPlatePrinting
            Dim oSPP As New struct_ScreenPlatePrinting
            oSPP = GetSPP(dc, dm, dy, tISOInkColorSet, ISOIRW, ISOIRGBFct)
            Return oSPP
        End Function

        Public Shared ReadOnly Property ISOReferenceWhite As ReferenceWhite.struct_ReferenceWhite
            Get
                Return (ISOIRW)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' User-defined ink set, kept in the current row of the User Inks table and stored in any of
    ''' several color spaces. Each primary is converted to XYZ before use, and the row can be
    ''' written back or reset.
    ''' </summary>
    Public Class UserInkSPP : Inherits ScreenPlatePrinting

        ''' <summary>
        ''' Holds only rows flagged Attuale; GetUI reads the first of them.
        ''' </summary>
        Private Shared DSUserInk As DataSet
        ''' <summary>
        ''' RGB scale factor derived from the user's own observer and white; BuildUIC reads it for
        ''' every ink.
        ''' </summary>
        Private Shared UserIRGBFct As Single
        Private Shared UserIRW As ReferenceWhite.struct_ReferenceWhite
        Private Shared tUserInkColorSet As struct_InkColorSet

        ''' <summary>
        ''' XYZ of each primary, filled by GetAllUI from the record and then turned into complete
        ''' inks by BuildUIC.
        ''' </summary>
        Private Shared tXYZC As ColorSpace.struct_XYZ
        Private Shared tXYZM As ColorSpace.struct_XYZ
        Private Shared tXYZY As ColorSpace.struct_XYZ
        Private Shared tXYZR As ColorSpace.struct_XYZ
        Private Shared tXYZG As ColorSpace.struct_XYZ
        Private Shared tXYZB As ColorSpace.struct_XYZ
        Private Shared tXYZK As ColorSpace.struct_XYZ
        Private Shared tXYZW As ColorSpace.struct_XYZ

        ''' <summary>
        ''' Raw copy of the current row. Observer, illuminant and color space each appear as a name
        ''' and an index, followed by three numbers per primary in C, M, Y, R, G, B, K, W order.
        ''' What those numbers mean depends on sCSpace.
        ''' </summary>
        Public Structure struct_UserInk
            Public sObs As String
            Public iObs As Integer
            Public sIll As String
            Public iIll As Integer
            Public sCSpace As String
            Public iCspace As Integer
            Public C1 As Single
            Public C2 As Single
            Public C3 As Single
            Public M1 As Single
            Public M2 As Single
            Public M3 As Single
            Public Y1 As Single
            Public Y2 As Single
            Public Y3 As Single
            Public R1 As Single
            Public R2 As Single
            Public R3 As Single
            Public G1 As Single
            Public G2 As Single
            Public G3 As Single
            Public B1 As Single
            Public B2 As Single
            Public B3 As Single
            Public K1 As Single
            Public K2 As Single
            Public K3 As Single
            Public W1 As Single
            Public W2 As Single
            Public W3 As Single
        End Structure
        ''' <summary>
        ''' Set by InitializeUserInkSPP. GetUserInkReferenceWhite, GetAllUI and BuildUIC all read
        ''' it, so it has to be assigned before they run.
        ''' </summary>
        Public Shared tUserInk As struct_UserInk

        ''' <summary>
        ''' Order matters: first the rows, then the record, then the white and factor named by the
        ''' record, and last the inks, whose conversion needs all three.
        ''' </summary>
        Public Shared Sub InitializeUserInkSPP()
            GetDSAllUserInks()
            tUserInk = GetUI()
            GetUserInkReferenceWhite()
            GetAllUI()
        End Sub

        Private Shared Sub GetDSAllUserInks()
            Dim SQL As String = "SELECT [User Inks].* FROM [User Inks] WHERE Attuale=true"
            DSUserInk = CVCDatabase.DoSelectQuery(SQL)
        End Sub

        Private Shared Function GetUI() As struct_UserInk

            Dim DTUserInk As New DataTable
            Dim DVUserInk As DataView

            DTUserInk = DSUserInk.Tables(0)
            DVUserInk = New DataView(DTUserInk)

            Dim oUI As New struct_UserInk
            ' Needs at least one current row; with none, index 0 of the DataView throws. Columns 2
            ' to 31 are read by position, so the table must keep that layout.
            oUI.sObs = DVUserInk(0)(2).ToString
            oUI.iObs = DVUserInk(0)(3)
            oUI.sIll = DVUserInk(0)(4).ToString
            oUI.iIll = CInt(DVUserInk(0)(5))
            oUI.sCSpace = DVUserInk(0)(6).ToString
            oUI.iCspace = CInt(DVUserInk(0)(7))
            ' The 24 color values follow as triples for each primary in C, M, Y, R, G, B, K, W
            ' order, converted implicitly to Single.
            oUI.C1 = DVUserInk(0)(8)
            oUI.C2 = DVUserInk(0)(9)
            oUI.C3 = DVUserInk(0)(10)
            oUI.M1 = DVUserInk(0)(11)
            oUI.M2 = DVUserInk(0)(12)
            oUI.M3 = DVUserInk(0)(13)
            oUI.Y1 = DVUserInk(0)(14)
            oUI.Y2 = DVUserInk(0)(15)
            oUI.Y3 = DVUserInk(0)(16)
            oUI.R1 = DVUserInk(0)(17)
            oUI.R2 = DVUserInk(0)(18)
            oUI.R3 = DVUserInk(0)(19)
            oUI.G1 = DVUserInk(0)(20)
            oUI.G2 = DVUserInk(0)(21)
            oUI.G3 = DVUserInk(0)(22)
            oUI.B1 = DVUserInk(0)(23)
            oUI.B2 = DVUserInk(0)(24)
            oUI.B3 = DVUserInk(0)(25)
            oUI.K1 = DVUserInk(0)(26)
            oUI.K2 = DVUserInk(0)(27)
            oUI.K3 = DVUserInk(0)(28)
            oUI.W1 = DVUserInk(0)(29)
            oUI.W2 = DVUserInk(0)(30)
            oUI.W3 = DVUserInk(0)(31)

            Return oUI

        End Function

        Private Shared Sub GetUserInkReferenceWhite()
            ' Observer and illuminant both come from the record, whereas the other sets fix the
            ' observer to CIE '31.
            UserIRW = ReferenceWhite.ReferenceWhite(tUserInk.sObs, tUserInk.sIll)
            UserIRGBFct = ColorSpace.RGBFactor(tUserInk.sObs, UserIRW.CIEColorSystems.XYZ.X, UserIRW.CIEColorSystems.xyY.Ybig, UserIRW.CIEColorSystems.XYZ.Z)
        End Sub

        Private Shared Sub GetAllUI()

            ' Reset to zero so that an unrecognized color space name leaves every primary at zero
            ' XYZ, instead of keeping values from an earlier load.
            tXYZC = New ColorSpace.struct_XYZ
            tXYZM = New ColorSpace.struct_XYZ
            tXYZY = New ColorSpace.struct_XYZ
            tXYZR = New ColorSpace.struct_XYZ
            tXYZG = New ColorSpace.struct_XYZ
            tXYZB = New ColorSpace.struct_XYZ
            tXYZK = New ColorSpace.struct_XYZ
            tXYZW = New ColorSpace.struct_XYZ

            ' The color space name decides how each triple is read. Both the symbolic and the
            ' plain spellings are accepted, such as L*a*b* or CIELAB.
            Select Case tUserInk.sCSpace
                Case "XYZ"
                    ' Triples are taken directly as X, Y and Z.
                    tXYZC.X = tUserInk.C1
                    tXYZC.Y = tUserInk.C2
                    tXYZC.Z = tUserInk.C3

                    tXYZM.X = tUserInk.M1
                    tXYZM.Y = tUserInk.M2
                    tXYZM.Z = tUserInk.M3

                    tXYZY.X = tUserInk.Y1
                    tXYZY.Y = tUserInk.Y2
                    tXYZY.Z = tUserInk.Y3

                    tXYZR.X = tUserInk.R1
                    tXYZR.Y = tUserInk.R2
                    tXYZR.Z = tUserInk.R3

                    tXYZG.X = tUserInk.G1
                    tXYZG.Y = tUserInk.G2
                    tXYZG.Z = tUserInk.G3

                    tXYZB.X = tUserInk.B1
                    tXYZB.Y = tUserInk.B2
                    tXYZB.Z = tUserInk.B3

                    tXYZK.X = tUserInk.K1
                    tXYZK.Y = tUserInk.K2
                    tXYZK.Z = tUserInk.K3

                    tXYZW.X = tUserInk.W1
                    tXYZW.Y = tUserInk.W2
                    tXYZW.Z = tUserInk.W3

                Case "xyY"
                    ' Triples are read as x, y and Y.
                    tXYZC = ColorSpace.ConvertxyYToXYZ(tUserInk.C1, tUserInk.C2, tUserInk.C3)
                    tXYZM = ColorSpace.ConvertxyYToXYZ(tUserInk.M1, tUserInk.M2, tUserInk.M3)
                    tXYZY = ColorSpace.ConvertxyYToXYZ(tUserInk.Y1, tUserInk.Y2, tUserInk.Y3)
                    tXYZR = ColorSpace.ConvertxyYToXYZ(tUserInk.R1, tUserInk.R2, tUserInk.R3)
                    tXYZG = ColorSpace.ConvertxyYToXYZ(tUserInk.G1, tUserInk.G2, tUserInk.G3)
                    tXYZB = ColorSpace.ConvertxyYToXYZ(tUserInk.B1, tUserInk.B2, tUserInk.B3)
                    tXYZK = ColorSpace.ConvertxyYToXYZ(tUserInk.K1, tUserInk.K2, tUserInk.K3)
                    tXYZW = ColorSpace.ConvertxyYToXYZ(tUserInk.W1, tUserInk.W2, tUserInk.W3)

                Case "L*a*b*", "CIELAB"
                    ' Triples are read as L*, a* and b*, and are converted using the record's
                    ' observer and illuminant as the white.
                    tXYZC = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.C1, tUserInk.C2, tUserInk.C3)
                    tXYZM = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.M1, tUserInk.M2, tUserInk.M3)
                    tXYZY = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.Y1, tUserInk.Y2, tUserInk.Y3)
                    tXYZR = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.R1, tUserInk.R2, tUserInk.R3)
                    tXYZG = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.G1, tUserInk.G2, tUserInk.G3)
                    tXYZB = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.B1, tUserInk.B2, tUserInk.B3)
                    tXYZK = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.K1, tUserInk.K2, tUserInk.K3)
                    tXYZW = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.W1, tUserInk.W2, tUserInk.W3)

                Case "L*u*v*", "CIELUV"
                    ' Triples are read as L*, u* and v*, with the same observer and illuminant.
                    tXYZC = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.C1, tUserInk.C2, tUserInk.C3)
                    tXYZM = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.M1, tUserInk.M2, tUserInk.M3)
                    tXYZY = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.Y1, tUserInk.Y2, tUserInk.Y3)
                    tXYZR = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.R1, tUserInk.R2, tUserInk.R3)
                    tXYZG = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.G1, tUserInk.G2, tUserInk.G3)
                    tXYZB = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.B1, tUserInk.B2, tUserInk.B3)
                    tXYZK = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.K1, tUserInk.K2, tUserInk.K3)
                    tXYZW = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, tUserInk.W1, tUserInk.W2, tUserInk.W3)

                Case "L*habCab*", "LHABCAB"
                    Dim oLabstar As ColorSpace.struct_Labstar

                    ' The three stored values go to ConvertLHabCabstarToLabstar in column order,
                    ' and the resulting L*, a*, b* is then converted to XYZ like the CIELAB case.
                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.C1, tUserInk.C2, tUserInk.C3)
                    tXYZC = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.M1, tUserInk.M2, tUserInk.M3)
                    tXYZM = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.Y1, tUserInk.Y2, tUserInk.Y3)
                    tXYZY = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.R1, tUserInk.R2, tUserInk.R3)
                    tXYZR = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.G1, tUserInk.G2, tUserInk.G3)
                    tXYZG = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.B1, tUserInk.B2, tUserInk.B3)
                    tXYZB = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.K1, tUserInk.K2, tUserInk.K3)
                    tXYZK = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                    oLabstar = ColorSpace.ConvertLHabCabstarToLabstar(tUserInk.W1, tUserInk.W2, tUserInk.W3)
                    tXYZW = ColorSpace.ConvertLabstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLabstar.Lstar, oLabstar.astar, oLabstar.bstar)

                Case "L*huvCuv*", "LHUVCUV"
                    Dim oLuvstar As ColorSpace.struct_Luvstar
                    ' Works like the polar Lab case, but passes through L*u*v* before reaching
                    ' XYZ.
                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.C1, tUserInk.C2, tUserInk.C3)
                    tXYZC = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.M1, tUserInk.M2, tUserInk.M3)
                    tXYZM = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.Y1, tUserInk.Y2, tUserInk.Y3)
                    tXYZY = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.R1, tUserInk.R2, tUserInk.R3)
                    tXYZR = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.G1, tUserInk.G2, tUserInk.G3)
                    tXYZG = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.B1, tUserInk.B2, tUserInk.B3)
                    tXYZB = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.K1, tUserInk.K2, tUserInk.K3)
                    tXYZK = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

                    oLuvstar = ColorSpace.ConvertLHuvCuvstarToLuvstar(tUserInk.W1, tUserInk.W2, tUserInk.W3)
                    tXYZW = ColorSpace.ConvertLuvstarToXYZ(tUserInk.sObs, tUserInk.sIll, oLuvstar.Lstar, oLuvstar.ustar, oLuvstar.vstar)

            End Select

            ' The inks are built only after the switch, so each one uses the XYZ chosen above;
            ' their names carry a User prefix.
            tUserInkColorSet.CyanIC = BuildUIC("User Cyan", tXYZC)
            tUserInkColorSet.MagentaIC = BuildUIC("User Magenta", tXYZM)
            tUserInkColorSet.YellowIC = BuildUIC("User Yellow", tXYZY)
            tUserInkColorSet.RedIC = BuildUIC("User Red", tXYZR)
            tUserInkColorSet.GreenIC = BuildUIC("User Green", tXYZG)
            tUserInkColorSet.BlueIC = BuildUIC("User Blue", tXYZB)
            tUserInkColorSet.BlackIC = BuildUIC("User Black", tXYZK)
            tUserInkColorSet.WhiteIC = BuildUIC("User White", tXYZW)

        End Sub

        ''' <summary>
        ''' Builds one ink from XYZ by deriving all its CIE forms, then monitor RGB using the
        ''' record's observer and the shared factor. GetUserInkReferenceWhite must therefore have
        ''' run already.
        ''' </summary>
        Private Shared Function BuildUIC(ByVal sName As String, ByVal ttXYZ As ColorSpace.struct_XYZ) As struct_Ink
            Dim ttCIEColorSystems As ColorSpace.struct_CIEColorSystems
            ttCIEColorSystems = ColorSpace.GetCIEColorSystemsFromXYZ(ttXYZ.X, ttXYZ.Y, ttXYZ.Z)
            Dim ttt As New struct_Ink
            ttt.NameI = sName
            ttt.IlluminantI = tUserInk.sIll
            ttt.CIEColorSystems = ttCIEColorSystems
            ttt.RGBI = ColorSpace.ConvertXYZToRGBMonitor(tUserInk.sObs, ttCIEColorSystems.XYZ.X, ttCIEColorSystems.XYZ.Y, ttCIEColorSystems.XYZ.Z, UserIRGBFct)
            ttt.ColorI = Color.FromArgb(ttt.RGBI.R, ttt.RGBI.G, ttt.RGBI.B)
            ttt.FakedI = ttt.RGBI.Faked
            Return ttt
        End Function

        ''' <summary>
        ''' The record as last loaded; WriteUserInk and ResetUI change the database row but not this
        ''' copy.
        ''' </summary>
        Public Shared ReadOnly Property UI() As struct_UserInk
            Get
                Return tUserInk
            End Get
        End Property

        ''' <summary>
        ''' Same mixed-case keys as the other sets; any other name returns a default ink.
        ''' </summary>
        Public Shared ReadOnly Property UserInk(ByVal sName As String) As struct_Ink
            Get
                Select Case sName
                    Case "Cyan"
                        Return tUserInkColorSet.CyanIC
                    Case "Magenta"
                        Return tUserInkColorSet.MagentaIC
                    Case "Yellow"
                        Return tUserInkColorSet.YellowIC
                    Case "Red"
                        Return tUserInkColorSet.RedIC
                    Case "Green"
                        Return tUserInkColorSet.GreenIC
                    Case "Blue"
                        Return tUserInkColorSet.BlueIC
                    Case "Black"
                        Return tUserInkColorSet.BlackIC
                    Case "White"
                        Return tUserInkColorSet.WhiteIC
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        Public Shared ReadOnly Property UserInkColorSet() As struct_InkColorSet
            Get
                Return tUserInkColorSet
            End Get
        End Property

        ''' <summary>
        ''' Mixes the user primaries for the fractions dc, dm and dy.
        ''' </summary>
        Public Shared Function GetUserInksSPP(ByVal dc As Single, ByVal dm As Single, ByVal dy As Single) As struct_ScreenPlatePrinting

            Dim oSPP As New struct_ScreenPlatePrinting
            oSPP = GetSPP(dc, dm, dy, tUserInkColorSet, UserIRW, UserIRGBFct)
            Return oSPP

        End Function

        ''' <summary>
        ''' The white named by the record's observer and illuminant.
        ''' </summary>
        Public Shared ReadOnly Property UserReferenceWhite As ReferenceWhite.struct_ReferenceWhite
            Get
                Return (UserIRW)
            End Get
        End Property

        ''' <summary>
        ''' Writes every field to the current row of User Inks. Each value arrives as a string, is
        ''' checked, and is then placed into the UPDATE unchanged. Text values must already have any
        ''' apostrophe doubled. The in-memory ink set is not refreshed, so InitializeUserInkSPP must
        ''' run again before the new values take effect.
        ''' </summary>
        Public Shared Sub WriteUserInk(ByVal sObserver As String, ByVal iObserver As String, ByVal sIlluminant As String, ByVal iIll As String, ByVal sColorSpace As String, ByVal iCS As String, ByVal sCyan1 As String, ByVal sCyan2 As String, ByVal sCyan3 As String, ByVal sMagenta1 As String, ByVal sMagenta2 As String, ByVal sMagenta3 As String, ByVal sYellow1 As String, ByVal sYellow2 As String, ByVal sYellow3 As String, ByVal sRed1 As String, ByVal sRed2 As String, ByVal sRed3 As String, ByVal sGreen1 As String, ByVal sGreen2 As String, ByVal sGreen3 As String, ByVal sBlue1 As String, ByVal sBlue2 As String, ByVal sBlue3 As String, ByVal sBlack1 As String, ByVal sBlack2 As String, ByVal sBlack3 As String, ByVal sWhite1 As String, ByVal sWhite2 As String, ByVal sWhite3 As String)

            Dim sfrom As Char = ","
            Dim sto As Char = "."
            ' Comma decimals become dots so the value passes the invariant-culture check and forms
            ' a valid SQL number; for example, -34,7 becomes -34.7. Only the 24 color values get
            ' this step, not the integer indices.
            sCyan1 = sCyan1.Replace(sfrom, sto)
            sCyan2 = sCyan2.Replace(sfrom, sto)
            sCyan3 = sCyan3.Replace(sfrom, sto)
            sMagenta1 = sMagenta1.Replace(sfrom, sto)
            sMagenta2 = sMagenta2.Replace(sfrom, sto)
            sMagenta3 = sMagenta3.Replace(sfrom, sto)
            sYellow1 = sYellow1.Replace(sfrom, sto)
            sYellow2 = sYellow2.Replace(sfrom, sto)
            sYellow3 = sYellow3.Replace(sfrom, sto)
            sRed1 = sRed1.Replace(sfrom, sto)
            sRed2 = sRed2.Replace(sfrom, sto)
            sRed3 = sRed3.Replace(sfrom, sto)
            sGreen1 = sGreen1.Replace(sfrom, sto)
            sGreen2 = sGreen2.Replace(sfrom, sto)
            sGreen3 = sGreen3.Replace(sfrom, sto)
            sBlue1 = sBlue1.Replace(sfrom, sto)
            sBlue2 = sBlue2.Replace(sfrom, sto)
            sBlue3 = sBlue3.Replace(sfrom, sto)
            sBlack1 = sBlack1.Replace(sfrom, sto)
            sBlack2 = sBlack2.Replace(sfrom, sto)
            sBlack3 = sBlack3.Replace(sfrom, sto)
            sWhite1 = sWhite1.Replace(sfrom, sto)
            sWhite2 = sWhite2.Replace(sfrom, sto)
            sWhite3 = sWhite3.Replace(sfrom, sto)


            ' Every checker throws ArgumentException before the query is sent, so one bad entry
            ' leaves the row untouched. All rows flagged Attuale are updated.
            Dim SQL As String = "UPDATE [User Inks] SET sObserver = '" & SqlText(sObserver) & "', iObs = " & SqlInteger(iObserver) & ", sIlluminant  = '" & SqlText(sIlluminant) & "', iIll = " & SqlInteger(iIll) & ", sColorSpace = '" & SqlText(sColorSpace) & "', iCS = " & SqlInteger(iCS) & ", Cyan1 = " & SqlNumber(sCyan1) & ", Cyan2 = " & SqlNumber(sCyan2) & ", Cyan3 = " & SqlNumber(sCyan3) & ", Magenta1 = " & SqlNumber(sMagenta1) & ", Magenta2 = " & SqlNumber(sMagenta2) & ", Magenta3 = " & SqlNumber(sMagenta3) & ", Yellow1 = " & SqlNumber(sYellow1) & ", Yellow2 = " & SqlNumber(sYellow2) & ", Yellow3 = " & SqlNumber(sYellow3) & ", Red1 = " & SqlNumber(sRed1) & ", Red2 = " & SqlNumber(sRed2) & ", Red3 = " & SqlNumber(sRed3) & ", Green1 = " & SqlNumber(sGreen1) & ", Green2 = " & SqlNumber(sGreen2) & ", Green3 = " & SqlNumber(sGreen3) & ", Blue1 = " & SqlNumber(sBlue1) & ", Blue2 = " & SqlNumber(sBlue2) & ", Blue3 = " & SqlNumber(sBlue3) & ", Black1 = " & SqlNumber(sBlack1) & ", Black2 = " & SqlNumber(sBlack2) & ", Black3 = " & SqlNumber(sBlack3) & ", White1 = " & SqlNumber(sWhite1) & ", White2 = " & SqlNumber(sWhite2) & ", White3 = " & SqlNumber(sWhite3) & " WHERE Attuale=true"
            CVCDatabase.DoUpdateQuery(SQL)

        End Sub

        ''' <summary>
        ''' Accepts only finite numbers in invariant format, where a sign, a decimal point and an
        ''' exponent are allowed. The original text is returned for the query, so 97.9 passes while
        ''' 97,9 or NaN throw.
        ''' </summary>
        Private Shared Function SqlNumber(ByVal sValue As String) As String
            Dim d As Double
            If Not Double.TryParse(sValue, NumberStyles.Float, CultureInfo.InvariantCulture, d) OrElse Double.IsNaN(d) OrElse Double.IsInfinity(d) Then
                Throw New ArgumentException("Invalid numeric value: " & sValue)
            End If
            Return sValue
        End Function

        ''' <summary>
        ''' Accepts an optionally signed whole number in invariant format: 3 passes, 3.0 throws.
        ''' </summary>
        Private Shared Function SqlInteger(ByVal sValue As String) As String
            Dim i As Integer
            If Not Integer.TryParse(sValue, NumberStyles.Integer, CultureInfo.InvariantCulture, i) Then
                Throw New ArgumentException("Invalid integer value: " & sValue)
            End If
            Return sValue
        End Function

        ''' <summary>
        ''' Allows apostrophes only as doubled pairs, which SQL reads as one literal apostrophe, so
        ''' removing every pair must leave none. CIE ''31 passes and is stored as CIE '31, while CIE
        ''' '31 throws. A Nothing value passes and becomes empty text in the query.
        ''' </summary>
        Private Shared Function SqlText(ByVal sValue As String) As String
            If sValue IsNot Nothing AndAlso sValue.Replace("''", "").Contains("'") Then
                Throw New ArgumentException("Invalid text value: " & sValue)
            End If
            Return sValue
        End Function

        ''' <summary>
        ''' Writes a fixed default set in CIELAB under D50 with the CIE '31 observer. Like
        ''' WriteUserInk, it does not reload the in-memory set.
        ''' </summary>
        Public Shared Sub ResetUI()
            ' The doubled apostrophe is required by SqlText and is stored as CIE '31, the observer
            ' name the other code passes.
            Dim sObs As String = "CIE ''31"
            Dim iObs As String = 0
            Dim sIll As String = "D50"
            Dim iIll As String = 3
            Dim sCS As String = "CIELAB"
            Dim iCS As String = 2
            ' Numeric literals are converted implicitly to String using the current culture. Where
            ' the decimal separator is a comma, -34.7 becomes -34,7, and WriteUserInk turns it
            ' back into -34.7.
            Dim sC1 As String = 54
            Dim sC2 As String = -34.7
            Dim sC3 As String = -34
            Dim sM1 As String = 46
            Dim sM2 As String = 73.6
            Dim sM3 As String = 4.9
            Dim sY1 As String = 88
            Dim sY2 As String = -3.9
            Dim sY3 As String = 97.9
            Dim sR1 As String = 47
            Dim sR2 As String = 67.9
            Dim sR3 As String = 55.1
            Dim sG1 As String = 49
            Dim sG2 As String = -64.9
            Dim sG3 As String = 40
            Dim sB1 As String = 20
            Dim sB2 As String = 25.8
            Dim sB3 As String = -38.3
            Dim sK1 As String = 16
            Dim sK2 As String = 0.6
            Dim sK3 As String = 4.9
            ' The triples are L*, a* and b*, because sCS is CIELAB; GetAllUI will read them that
            ' way after the next initialization.
            Dim sW1 As String = 93
            Dim sW2 As String = 2.2
            Dim sW3 As String = 13.9
            WriteUserInk(sObs, iObs, sIll, iIll, sCS, iCS, sC1, sC2, sC3, sM1, sM2, sM3, sY1, sY2, sY3, sR1, sR2, sR3, sG1, sG2, sG3, sB1, sB2, sB3, sK1, sK2, sK3, sW1, sW2, sW3)
        End Sub

    End Class

End Class
