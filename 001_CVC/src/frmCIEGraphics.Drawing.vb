' Shows one colour, given as CIE XYZ, against a reference white. The public initialisers store the
' observer, the white and the colour in shared fields, and GetAllInfo then derives white, grey and
' colour values before drawing. Each plot is built on an off-screen bitmap that a chain of helper
' functions takes and returns, and the finished bitmap is then copied onto its picture box. The
' ShowLABLUV and Showuv flags must be set before an initialiser runs, because they decide which
' values are computed and which plots and panels appear. WriteDIN and WriteMunsell add optional
' panels afterwards, and WriteDIN draws onto the chromaticity bitmap, so it depends on an earlier
' initialisation.
Option Explicit On

Imports System.Drawing.Drawing2D

Partial Public Class frmCIEGraphics
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connects each picture box's Paint event to its handler, and the OK button to the shared
    ''' close routine, when the form loads.
    ''' </summary>
    Private Sub frmCIEGraphics_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Monitor.AdjustForm(Me)

        Me.ShowIcon = False

        AddHandler Me.PBCD.Paint, AddressOf PBCD_Paint
        AddHandler Me.PBLab.Paint, AddressOf PBLab_Paint
        AddHandler Me.PBLuv.Paint, AddressOf PBLuv_Paint
        AddHandler Me.PBBarY.Paint, AddressOf PBBARY_Paint
        AddHandler Me.PBBarLst.Paint, AddressOf PBBARLst_Paint
        AddHandler Me.PBBarD.Paint, AddressOf PBBARD_Paint
        AddHandler Me.PBBarV.Paint, AddressOf PBBARV_Paint
        AddHandler Me.PBBarLOSA.Paint, AddressOf PBBARLOSA_Paint
        AddHandler Me.PBBarCyan.Paint, AddressOf PBBarCyan_Paint
        AddHandler Me.PBBarMagenta.Paint, AddressOf PBBarMagenta_Paint
        AddHandler Me.PBBarYellow.Paint, AddressOf PBBarYellow_Paint

        AddHandler Me.ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose

    End Sub


    ''' <summary>
    ''' Looks up the reference white by observer and name, takes its XYZ as the white, then computes
    ''' and draws everything for XYZColor.
    ''' </summary>
    Public Sub InitializefrmCIEGraphics(ByVal sObserver As String, _
                                                ByVal sReferenceWhite As String, _
                                                ByVal XYZColor As ColorSpace.struct_XYZ)
        sObs = sObserver

        sRW = sReferenceWhite

        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)

        XYZN = RWv.CIEColorSystems.XYZ

        XYZC = XYZColor

        GetAllInfo()

    End Sub


    ''' <summary>
    ''' Works like the name-based overload but takes an already built reference white, and leaves
    ''' sRW as it was.
    ''' </summary>
    Public Sub InitializefrmCIEGraphics(ByVal sObserver As String, _
                                                ByVal ReferenceWhite As ReferenceWhite.struct_ReferenceWhite, _
                                                ByVal XYZColor As ColorSpace.struct_XYZ)
        sObs = sObserver

        RWv = ReferenceWhite

        XYZN = RWv.CIEColorSystems.XYZ

        XYZC = XYZColor

        GetAllInfo()

    End Sub

    ''' <summary>
    ''' Takes the white as raw X, Y and Z values; RWv and sRW are not set here, so only XYZN carries
    ''' the white into the calculations.
    ''' </summary>
    Public Sub InitializefrmCIEGraphics(ByVal sObserver As String, _
                                                ByVal Xn As Single, _
                                                ByVal Yn As Single, _
                                                ByVal Zn As Single, _
                                                ByVal XYZColor As ColorSpace.struct_XYZ)

        sObs = sObserver

        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn

        XYZC = XYZColor

        GetAllInfo()

    End Sub

    Private Sub GetAllInfo()

        ' The RGB factor for this white comes first because GetGrey and GetColor pass it to their
        ' monitor RGB conversions.
        rgbfct = RGBFactor(sObs, XYZN.X, XYZN.Y, XYZN.Z)

        ' Order matters: GetWhite fills Whitev and xyYn, GetGrey fills Greyv, and GetColor fills
        ' myColor, xyYC and the L*a*b* and L*u*v* values, all of which the drawing methods read.
        GetWhite()
        GetGrey()
        GetColor()

        DrawAllCD()

        ' The Lab and Luv plots need LabstC and LuvstC, which GetColor computes only under this
        ' same flag.
        If ShowLabLuvv Then
            DrawAllLab()
            DrawAllLuv()
            ButtonSaveLAB.Visible = True
            ButtonSaveLUV.Visible = True
        End If

        DrawBar()

    End Sub


    Private Sub DrawAllCD()

        Dim ptOnCDMax As PointF
        Dim ptOnCD As PointF
        Dim ptCenterCD As PointF
        Dim radius As Single
        Dim OffScreenBMP As Bitmap
        Dim screen As Graphics


        lbla1.BackColor = Greyv
        lbla2.BackColor = Greyv
        VisualizzaPendici()

        ' These set the diagram's size and origin inside PBCD; WriteDIN repeats the exact values
        ' so its overlays line up with this drawing.
        radius = 260

        ptCenterCD.X = 30
        ptCenterCD.Y = 270

        ' Each helper takes the bitmap and returns it with one more layer, so later calls draw on
        ' top of earlier ones.
        OffBMPCD = New Bitmap(PBCD.Width, PBCD.Height)

        OffBMPCD = CromaticityDiagramBMP(OffBMPCD, ptCenterCD, sObs, Color.Black, radius, Nothing, False)

        OffBMPCD = AxisCDBMP(OffBMPCD, ptCenterCD, Color.Black, radius)

        OffBMPCD = TriangleFrameCDBMP(OffBMPCD, ptCenterCD, Color.Black, radius)

        OffBMPCD = PlanckLineOnCDBMP(OffBMPCD, ptCenterCD, Color.Black, radius, Nothing)

        OffBMPCD = MonitorGammutOnCDBMP(OffBMPCD, ptCenterCD, sObs, Color.Black, radius, Nothing)

        ' The white point is drawn as a size-8 marker in the monitor white, then the sample as a
        ' size-10 marker in its own colour, so the sample ends up on top.
        ptOnCDMax.X = xyYn.x
        ptOnCDMax.Y = xyYn.y
        OffBMPCD = DrawPointFromCenterBMP(OffBMPCD, ptCenterCD, ptOnCDMax, 8, Whitev, Color.Black, radius, Nothing)

        ptOnCD.X = xyYC.x
        ptOnCD.Y = xyYC.y
        OffBMPCD = DrawPointFromCenterBMP(OffBMPCD, ptCenterCD, ptOnCD, 10, myColor, Color.Black, radius, Nothing)

        ' These L*-based overlays are drawn only when GetColor has computed LabstC.
        If ShowLabLuvv Then
            OffBMPCD = CIELABOnCDBMP(OffBMPCD, ptCenterCD, sObs, LabstC.Lstar, XYZN.X, XYZN.Y, XYZN.Z, Color.Green, radius)
            OffBMPCD = CIELUVOnCDBMP(OffBMPCD, ptCenterCD, sObs, LabstC.Lstar, XYZN.X, XYZN.Y, XYZN.Z, Color.Blue, radius)
        End If

        ' After the box is cleared to grey, the composed bitmap is copied to the screen in one
        ' step; it stays in OffBMPCD so that WriteDIN can draw onto it later.
        screen = PBCD.CreateGraphics()
        screen.Clear(Greyv)
        screen.DrawImage(OffBMPCD, 0, 0)
        screen.Dispose()

    End Sub

    Private Sub DrawAllLab()

        Dim OffScreenBMP As Bitmap
        Dim screen As Graphics

        Dim ptOnLAB As PointF
        Dim ptCenterLAB As PointF
        Dim Scale As Single


        lbla3.BackColor = Greyv
        lbla4.BackColor = Greyv

        lbla3.Visible = True
        lbla4.Visible = True

        VisualizzaPendici()

        ' Scale fits 200 units into the box height, so a 400-pixel-high box gives 2; the centre
        ' sits at half the width and half the height.
        Scale = PBLab.Height / 200

        ptCenterLAB.X = PBLab.Width / 2
        ptCenterLAB.Y = PBLab.Height / 2

        OffBMPLab = New Bitmap(PBLab.Width, PBLab.Height)

        ' The a*b* plane is drawn for the sample's L*, while the gamut and diagram outlines are
        ' drawn for its luminance Y.
        OffBMPLab = CIELABSystemBMP(OffBMPLab, ptCenterLAB, LabstC.Lstar, Color.Green, Whitev, Scale)

        OffBMPLab = MonitorGammutOnCIELABBMP(OffBMPLab, ptCenterLAB, sObs, xyYC.Ybig, XYZN.X, XYZN.Y, XYZN.Z, Color.Black, Scale)

        ptOnLAB.X = LabstC.astar
        ptOnLAB.Y = LabstC.bstar
        OffBMPLab = DrawPointFromCenterBMP(OffBMPLab, ptCenterLAB, ptOnLAB, 10, myColor, Color.Black, Scale, Nothing)

        OffBMPLab = CIELUVOnCIELABBMP(OffBMPLab, ptCenterLAB, sObs, LabstC.Lstar, XYZN.X, XYZN.Y, XYZN.Z, Color.Blue, Scale)

        OffBMPLab = CDOnLABBMP(OffBMPLab, ptCenterLAB, sObs, xyYC.Ybig, XYZN.X, XYZN.Y, XYZN.Z, Color.Yellow, Scale)

        screen = PBLab.CreateGraphics()
        screen.Clear(Greyv)
        screen.DrawImage(OffBMPLab, 0, 0)
        screen.Dispose()


    End Sub

    Private Sub DrawAllLuv()

        Dim OffScreenBMP As Bitmap
        Dim screen As Graphics

        Dim ptOnLUV As PointF
        Dim ptCenterLUV As PointF
        Dim Lvalue As Single
        Dim Scale As Single

        lbla5.BackColor = Greyv
        lbla6.BackColor = Greyv

        lbla5.Visible = True
        lbla6.Visible = True

        VisualizzaPendici()

        Lvalue = LuvstC.Lstar
        ' The scaling matches the Lab plot, with u* and v* as the axes and the sample's L* for the
        ' plane.
        Scale = PBLuv.Height / 200

        ptCenterLUV.X = PBLuv.Width / 2
        ptCenterLUV.Y = PBLuv.Height / 2

        OffBMPLuv = New Bitmap(PBLuv.Width, PBLuv.Height)

        OffBMPLuv = CIELUVSystemBMP(OffBMPLuv, ptCenterLUV, LuvstC.Lstar, Color.Blue, Whitev, Scale)

        OffBMPLuv = MonitorGammutOnCIELUVBMP(OffBMPLuv, ptCenterLUV, sObs, xyYC.Ybig, XYZN.X, XYZN.Y, XYZN.Z, Color.Black, Scale)

        ptOnLUV.X = LuvstC.ustar
        ptOnLUV.Y = LuvstC.vstar
        OffBMPLuv = DrawPointFromCenterBMP(OffBMPLuv, ptCenterLUV, ptOnLUV, 10, myColor, Color.Black, Scale, Nothing)

        OffBMPLuv = CIELABOnCIELUVBMP(OffBMPLuv, ptCenterLUV, sObs, LabstC.Lstar, XYZN.X, XYZN.Y, XYZN.Z, Color.Green, Scale)

        OffBMPLuv = CDOnLUVBMP(OffBMPLuv, ptCenterLUV, sObs, xyYC.Ybig, XYZN.X, XYZN.Y, XYZN.Z, Color.Yellow, Scale)

        screen = PBLuv.CreateGraphics
        screen.Clear(Greyv)
        screen.DrawImage(OffBMPLuv, 0, 0)
        screen.Dispose()


    End Sub

    Private Sub DrawBar()

        Dim OffScreenBMP As Bitmap
        Dim screen As Graphics

        ' The previous bar bitmap is disposed before it is replaced, so repeated calls do not keep
        ' old bitmaps alive.
        If OffBMPBarY IsNot Nothing Then OffBMPBarY.Dispose()
        OffBMPBarY = New Bitmap(PBBarY.Width, PBBarY.Height)
        OffBMPBarY = LevelBarBMP(OffBMPBarY, xyYC.Ybig, Color.Black, Color.White, Color.Green)
        screen = PBBarY.CreateGraphics
        screen.Clear(Color.Black)
        screen.DrawImage(OffBMPBarY, 0, 0)
        screen.Dispose()

        ' Without L*a*b* values there is no L* to show, so the bar and its label are hidden
        ' instead.
        If ShowLabLuvv Then
            If OffBMPBarLst IsNot Nothing Then OffBMPBarLst.Dispose()
            OffBMPBarLst = New Bitmap(PBBarLst.Width, PBBarLst.Height)
            OffBMPBarLst = LevelBarBMP(OffBMPBarLst, LabstC.Lstar, Color.Black, Color.White, Color.Green)
            screen = PBBarLst.CreateGraphics
            screen.Clear(Color.Black)
            screen.DrawImage(OffBMPBarLst, 0, 0)
            screen.Dispose()
        Else
            PBBarLst.Visible = False
            LabelLst.Visible = False
        End If

    End Sub

    Private Sub GetWhite()

        Dim rgbColor As ColorSpace.struct_RGB

        rgbColor = ConvertXYZToRGBMonitor(sObs, XYZN.X, XYZN.Y, XYZN.Z)
        Whitev = Color.FromArgb(rgbColor.R, rgbColor.G, rgbColor.B)

        xyYn = ConvertXYZToxyY(XYZN.X, XYZN.Y, XYZN.Z)

    End Sub

    Private Sub GetGrey()

        Dim rgbColor As ColorSpace.struct_RGB
        Dim XYZGrey As ColorSpace.struct_XYZ

        ' The grey background is the white scaled to 33 percent. A white with Y = 100 gives a grey
        ' with Y = 33, and because all three components share one ratio, the grey keeps the
        ' white's chromaticity.
        XYZGrey.X = XYZN.X / 100 * 33
        XYZGrey.Y = XYZN.Y / 100 * 33
        XYZGrey.Z = XYZN.Z / 100 * 33

        rgbColor = ConvertXYZToRGBMonitor(sObs, XYZGrey.X, XYZGrey.Y, XYZGrey.Z, rgbfct)
        Greyv = Color.FromArgb(rgbColor.R, rgbColor.G, rgbColor.B)

        ' All three plot boxes share this grey, so the sample is seen against a darker version of
        ' the reference white.
        PBCD.BackColor = Greyv
        PBLab.BackColor = Greyv
        PBLuv.BackColor = Greyv

    End Sub

    Private Sub GetColor()

        Dim rgbColor As ColorSpace.struct_RGB
        Dim LuvCh As ColorSpace.struct_LHuvCuvstar
        Dim LabCh As ColorSpace.struct_LHabCabstar
        Dim uvCO As ColorSpace.struct_uvapostr

        VisualizzaPendici()

        ' The sample is converted with the same RGB factor as the grey, so both are shown on one
        ' display scale.
        rgbColor = ConvertXYZToRGBMonitor(sObs, XYZC.X, XYZC.Y, XYZC.Z, rgbfct)
        myColor = Color.FromArgb(rgbColor.R, rgbColor.G, rgbColor.B)

        xyYC = ConvertXYZToxyY(XYZC.X, XYZC.Y, XYZC.Z)

        ' Values are displayed rounded to four decimals.
        lblYBig.Text = Math.Round(XYZC.Y, 4)
        lblXt.Text = Math.Round(XYZC.X, 4)
        lblZt.Text = Math.Round(XYZC.Z, 4)

        lblxch.Text = Math.Round(xyYC.x, 4)
        lblych.Text = Math.Round(xyYC.y, 4)

        If ShowLabLuvv Then
            ' Both uniform spaces are computed relative to the reference white XYZN, and the hue
            ' angles get a degree sign.
            LabstC = ConvertXYZToLabstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
            LuvstC = ConvertXYZToLuvstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)

            lblLstar.Text = Math.Round(LabstC.Lstar, 4)
            lblastar.Text = Math.Round(LabstC.astar, 4)
            lblbstar.Text = Math.Round(LabstC.bstar, 4)
            lblustar.Text = Math.Round(LuvstC.ustar, 4)
            lblvstar.Text = Math.Round(LuvstC.vstar, 4)
            LabCh = ConvertXYZToLHabCabstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
            lblhab.Text = Math.Round(LabCh.Hab, 4) & "°"
            lblCabstar.Text = Math.Round(LabCh.Cabstar, 4)

            LuvCh = ConvertXYZToLHuvCuvstar(sObs, XYZC.X, XYZC.Y, XYZC.Z, XYZN.X, XYZN.Y, XYZN.Z)
            lblhuv.Text = Math.Round(LuvCh.Huv, 4) & "°"
            lblCuvstar.Text = Math.Round(LuvCh.Cuvstar, 4)

            PLAB.Visible = True
        End If

        If Showuvv Then
            ' u' and v' depend only on the sample and need no white.
            uvCO = ConvertXYZTouvapostr(XYZC.X, XYZC.Y, XYZC.Z)
            lbluap.Text = Math.Round(uvCO.uapostr, 4)
            lblvap.Text = Math.Round(uvCO.vapostr, 4)

            Puv.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' This write-only switch is read by GetAllInfo and GetColor. Set it before calling an
    ''' initialiser, because a later change has no effect until the next initialisation.
    ''' </summary>
    Public WriteOnly Property Showuv() As Boolean
        Set(ByVal value As Boolean)
            Showuvv = value
        End Set
    End Property

    ''' <summary>
    ''' This is the same kind of switch; it also decides whether the Lab and Luv plots, the save
    ''' buttons, the L* bar and the PLAB panel appear.
    ''' </summary>
    Public WriteOnly Property ShowLABLUV() As Boolean
        Set(ByVal value As Boolean)
            ShowLabLuvv = value

        End Set
    End Property

    ''' <summary>
    ''' Shows the D, T and S values and a D bar, then overlays lines on the existing chromaticity
    ''' bitmap. An initialiser must run first, so that OffBMPCD already holds the diagram.
    ''' </summary>
    Public Sub WriteDIN(ByVal D As Single, ByVal T As Single, ByVal S As Single)

        Dim screen As Graphics

        Dim ptOnCD As PointF
        Dim ptCenterCD As PointF
        Dim radius As Single

        PDIN.Visible = True

        lblDunkelstufe.Text = Math.Round(D, 4)
        lblFarbton.Text = Math.Round(T, 4)
        lblSaettigung.Text = Math.Round(S, 4)

        PBARDIN.Visible = True

        If OffBMPBarD IsNot Nothing Then OffBMPBarD.Dispose()
        OffBMPBarD = New Bitmap(PBBarD.Width, PBBarD.Height)
        OffBMPBarD = DINDunkelstufeLevelBarBMP(OffBMPBarD, D, Color.Black, Color.White, Color.Blue)
        screen = PBBarD.CreateGraphics
        screen.Clear(Color.Black)
        screen.DrawImage(OffBMPBarD, 0, 0)
        screen.Dispose()

        radius = 260

        ptCenterCD.X = 30
        ptCenterCD.Y = 270

        ' Both overlays draw onto OffBMPCD, so they build up over the diagram, and the box is then
        ' repainted from the updated bitmap.
        OffBMPCD = DINSaettigungOnCDBMP(OffBMPCD, ptCenterCD, Color.Black, radius, False)
        OffBMPCD = DINFarbtonOnCDBMP(OffBMPCD, ptCenterCD, Color.Black, Color.Yellow, radius, True)

        screen = PBCD.CreateGraphics
        screen.Clear(Greyv)
        screen.DrawImage(OffBMPCD, 0, 0)
        screen.Dispose()

    End Sub

    ''' <summary>
    ''' Shows a Munsell patch name and draws a value bar from the number that follows the name's
    ''' first slash.
    ''' </summary>
    Public Sub WriteMunsell(ByVal sPatchName As String)

        Dim value As Integer
        Dim I As Integer
        Dim screen As Graphics
        Dim sPn As String
        Dim s1 As String

        PMUNSELL.Visible = True
        lblPatch.Text = sPatchName

        PBARMUNSELL.Visible = True

        ' The name must contain a '/', and the scan stops at the first one. One or two characters
        ' after it form the number: 'A/7/B' gives 7, 'A/12/B' gives 12, and 'A/7' gives 7 because
        ' Mid past the end returns an empty string.
        I = 1
        While Mid(sPatchName, I, 1) <> "/"
            I = I + 1
        End While

        sPn = Mid(sPatchName, I + 1, 1)
        s1 = Mid(sPatchName, I + 2, 1)

        If s1 <> "/" Then sPn = sPn & s1

        ' CInt throws if those characters are not numeric.
        value = CInt(sPn)

        If OffBMPBarV IsNot Nothing Then OffBMPBarV.Dispose()
        OffBMPBarV = New Bitmap(PBBarV.Width, PBBarV.Height)
        OffBMPBarV = MunsellValueLevelBarBMP(OffBMPBarV, value, Color.Black, Color.White, Color.Blue)
        screen = PBBarV.CreateGraphics
        screen.Clear(Color.Black)
        screen.DrawImage(OffBMPBarV, 0, 0)
        screen.Dispose()

    End Sub

End Class
