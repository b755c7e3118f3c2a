' Shows one colour next to a reference white in a window: it plots both on a chromaticity diagram
' and on a cone-fundamental frame, draws a level bar for the colour's Y, and fills labels with its
' tristimulus and cone values. A caller picks one of three InitializefrmVOSGraphics overloads, and
' each needs an observer key, a white (as a name, a structure or raw Xn/Yn/Zn) and the colour's
' XYZ. Each overload stores these in form fields, then GetAllInfo derives the display colours and
' coordinates and renders three off-screen bitmaps. The Paint handlers redraw those bitmaps later,
' and the two save buttons copy one of them for the file dialog to write.
Option Strict On

Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Windows.Forms
Imports CVC.ColorSpace
Imports CVC.ReferenceWhite

Public Class frmFundGraphics

    'local string variables
    Private OffBMPCD As Bitmap
    ''' <summary>
    ''' OffBMPF and OffBMPBarY, together with OffBMPCD, hold the finished images; each is rebuilt
    ''' and the old one disposed on every GetAllInfo, so repaints never recompute colour data.
    ''' </summary>
    Private OffBMPF As Bitmap
    Private OffBMPBarY As Bitmap

    ''' <summary>
    ''' Observer key as given by the caller; SetObserversGraphics, SetPendiciFund and
    ''' VisualizzaPendici each match it against the pairs "VOS", "SS2" and "SS10" with the suffix
    ''' XYZ or LMS.
    ''' </summary>
    Dim sObs As String
    ''' <summary>
    ''' Both variants of a key map to the same pair, e.g. "SS2 LMS" gives "SS2 XYZ" here and "SS2
    ''' LMS" below; an unmatched key leaves both untouched.
    ''' </summary>
    Dim sObs_CD As String
    Dim sObs_FRF As String
    Dim sRW As String
    'local structures
    Dim RWv As struct_ReferenceWhite
    Dim XYZN As struct_XYZ
    Dim xyYN As struct_xyY
    Dim lmsccN As struct_lmscc
    Dim Whitev As Color
    Dim Greyv As Color
    ''' <summary>
    ''' Factor from RGBFactor for the current white, shared by GetGrey and GetColor so the grey and
    ''' the colour are converted to monitor RGB on the same scale.
    ''' </summary>
    Dim rgbfct As Single
    Dim XYZC As struct_XYZ
    Dim xyYC As struct_xyY
    Dim LMSC As struct_LMS
    Dim lmsccC As struct_lmscc
    Dim myColor As Color
    Dim sSaveFilePath As String
    ''' <summary>
    ''' Snapshot of whichever diagram the user chose to save; it survives until the dialog's FileOk
    ''' handler writes it.
    ''' </summary>
    Dim tmpSBMP As Bitmap

    Private Sub frmVOSGraphics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The icon is hidden so a coloured form icon does not show on the taskbar when the form is
        ' minimised.
        Monitor.AdjustForm(Me)
        'avoid color to be displayed with high power perception (black icona when minimized)
        Me.ShowIcon = False
        'handle external event
        AddHandler PBCD.Paint, AddressOf PBCD_Paint
        AddHandler PBF.Paint, AddressOf PBF_Paint
        AddHandler PBBarY.Paint, AddressOf PBBARY_Paint
        AddHandler ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose

        ' The order of these entries fixes FilterIndex 1 = PNG, 2 = WMF, 3 = TIFF, which
        ' SaveFileDialog1_FileOk relies on.
        SaveFileDialog1.Filter = "PNG (*.PNG)|*.PNG|WMF (*.wmf)|*.wmf|TIFF (*.TIFF)|*.tiff"
    End Sub


    Public Sub InitializefrmVOSGraphics(ByVal sObserver As String, ByVal sReferenceWhite As String, ByVal XYZColor As struct_XYZ)

        sObs = sObserver
        ' This must run before GetAllInfo, because DrawAllF reads sObs_FRF.
        SetObserversGraphics()

        sRW = sReferenceWhite
        ' The white is looked up by observer and name, and only its XYZ is kept for the
        ' conversions.
        RWv = ReferenceWhite.ReferenceWhite(sObs, sReferenceWhite)
        XYZN = RWv.CIEColorSystems.XYZ
        XYZC = XYZColor

        GetAllInfo()

    End Sub
    Public Sub InitializefrmVOSGraphics(ByVal sObserver As String, ByVal ReferenceWhite As struct_ReferenceWhite, ByVal XYZColor As struct_XYZ)

        sObs = sObserver
        SetObserversGraphics()

        RWv = ReferenceWhite
        XYZN = RWv.CIEColorSystems.XYZ
        XYZC = XYZColor

        GetAllInfo()

    End Sub

    Public Sub InitializefrmVOSGraphics(ByVal sObserver As String, ByVal Xn As Single, ByVal Yn As Single, ByVal Zn As Single, ByVal XYZColor As struct_XYZ)

        sObs = sObserver
        SetObserversGraphics()

        ' No white name or structure is stored here; only XYZN feeds the later steps.
        XYZN.X = Xn
        XYZN.Y = Yn
        XYZN.Z = Zn
        XYZC = XYZColor

        GetAllInfo()

    End Sub

    Private Sub SetObserversGraphics()
        Select Case sObs
            Case "VOS XYZ", "VOS LMS"
                sObs_CD = "VOS XYZ"
                sObs_FRF = "VOS LMS"
            Case "SS2 XYZ", "SS2 LMS"
                sObs_CD = "SS2 XYZ"
                sObs_FRF = "SS2 LMS"
            Case "SS10 XYZ", "SS10 LMS"
                sObs_CD = "SS10 XYZ"
                sObs_FRF = "SS10 LMS"
        End Select
    End Sub
    Private Sub GetAllInfo()
        ' The order matters: rgbfct is needed by GetGrey and GetColor; GetWhite and GetColor fill
        ' xyYN, lmsccN, xyYC and lmsccC for drawing; GetGrey sets Greyv, which DrawAllCD uses for
        ' labels and background.
        rgbfct = Global.CVC.ColorSpace.RGBFactor(Me.sObs, XYZN.X, XYZN.Y, XYZN.Z)

        GetWhite()

        GetGrey()

        GetColor()

        DrawAllCD()
        DrawAllF()

        DrawBar()

        Me.Refresh()

    End Sub

    Private Sub DrawAllCD()

        ' Axis labels and the group title are set here, first, because this also needs Greyv from
        ' GetGrey.
        VisualizzaPendici()

        Dim WhitePoint As PointF
        Dim BackPoint As PointF
        Dim ColorPoint As PointF

        Dim tmpaa As Single

        ' tmpaa is passed as the plot scale with the origin at (50, 370); DrawAllF uses the same
        ' pair, so both diagrams share one geometry.
        tmpaa = 330.0!
        'set si ax
        BackPoint = New PointF
        BackPoint.X = 50.0!
        BackPoint.Y = 370.0!

        If OffBMPCD IsNot Nothing Then OffBMPCD.Dispose()
        OffBMPCD = New Bitmap(PBCD.Width, PBCD.Height)
        ' Each BMPGraphics step takes the bitmap and returns it with one more layer: diagram,
        ' axes, triangle frame, Planck line, monitor gamut, then the two points.
        OffBMPCD = BMPGraphics.CromaticityDiagramBMP(OffBMPCD, BackPoint, sObs, Color.Black, tmpaa, Nothing, False)
        OffBMPCD = BMPGraphics.AxisCDBMP(OffBMPCD, BackPoint, Color.Black, tmpaa)
        OffBMPCD = BMPGraphics.TriangleFrameCDBMP(OffBMPCD, BackPoint, Color.Black, tmpaa)
        OffBMPCD = BMPGraphics.PlanckLineOnCDBMP(OffBMPCD, BackPoint, Color.Black, tmpaa, Nothing)
        OffBMPCD = BMPGraphics.MonitorGammutOnCDBMP(OffBMPCD, BackPoint, sObs, Color.Black, tmpaa, Nothing)

        WhitePoint = New PointF
        WhitePoint.X = Me.xyYN.x
        WhitePoint.Y = Me.xyYN.y
        ' The white marker is passed a size of 8 and the colour marker 10, so the colour marker is
        ' drawn with the larger value.
        OffBMPCD = BMPGraphics.DrawPointFromCenterBMP(OffBMPCD, BackPoint, WhitePoint, 8.0!, Whitev, Color.Black, tmpaa, Nothing)

        ColorPoint = New PointF
        ColorPoint.X = Me.xyYC.x
        ColorPoint.Y = Me.xyYC.y

        OffBMPCD = BMPGraphics.DrawPointFromCenterBMP(OffBMPCD, BackPoint, ColorPoint, 10.0!, myColor, Color.Black, tmpaa, Nothing)

        Dim g As Graphics
        ' The image is drawn at once through CreateGraphics so it shows without waiting for a
        ' Paint; later repaints come from PBCD_Paint.
        g = Me.PBCD.CreateGraphics
        g.Clear(Me.Greyv)
        g.DrawImage(OffBMPCD, 0, 0)
        g.Dispose()

    End Sub
    Private Sub DrawAllF()

        Dim WhitePoint As PointF
        Dim BackPoint As PointF
        Dim ColorPoint As PointF

        Dim tmpaa As Single

        tmpaa = 330.0!

        'set si ax
        BackPoint = New PointF
        BackPoint.X = 50.0!
        BackPoint.Y = 370.0!

        If OffBMPF IsNot Nothing Then OffBMPF.Dispose()
        OffBMPF = New Bitmap(PBF.Width, PBF.Height)
        ' This frame plots (l, s) chromaticities, using the LMS variant of the observer chosen by
        ' SetObserversGraphics.
        OffBMPF = BMPGraphics.FundamentalReferenceFrameBMP(OffBMPF, BackPoint, sObs_FRF, Color.Black, tmpaa)

        OffBMPF = BMPGraphics.PlanckLineOnFRFBMP(OffBMPF, BackPoint, sObs_FRF, Color.Black, tmpaa)
        OffBMPF = BMPGraphics.MonitorGammutOnFRFBMP(OffBMPF, BackPoint, sObs_FRF, Color.Black, tmpaa)

        WhitePoint = New PointF
        ' The white's l and s coordinates from GetWhite give the horizontal and vertical
        ' positions.
        WhitePoint.X = Me.lmsccN.lcc
        WhitePoint.Y = Me.lmsccN.scc
        OffBMPF = BMPGraphics.DrawPointFromCenterBMP(OffBMPF, BackPoint, WhitePoint, 8.0!, Whitev, Color.Black, tmpaa, Nothing)

        ColorPoint = New PointF
        ColorPoint.X = Me.lmsccC.lcc
        ColorPoint.Y = Me.lmsccC.scc

        OffBMPF = BMPGraphics.DrawPointFromCenterBMP(OffBMPF, BackPoint, ColorPoint, 10.0!, myColor, Color.Black, tmpaa, Nothing)

        Dim g As Graphics
        g = Me.PBF.CreateGraphics
        g.Clear(Me.Greyv)
        g.DrawImage(OffBMPF, 0, 0)
        g.Dispose()

    End Sub
    Private Sub DrawBar()

        If OffBMPBarY IsNot Nothing Then OffBMPBarY.Dispose()
        OffBMPBarY = New Bitmap(PBBarY.Width, PBBarY.Height)

        ' The bar shows only the colour's luminance Y taken from its xyY, on black, with white and
        ' green passed as the drawing colours.
        OffBMPBarY = BMPGraphics.LevelBarBMP(OffBMPBarY, Me.xyYC.Ybig, Color.Black, Color.White, Color.Green)

        Dim g As Graphics
        g = Me.PBBarY.CreateGraphics
        g.Clear(Color.Black)
        g.DrawImage(OffBMPBarY, 0, 0)
        g.Dispose()

    End Sub

    Private Sub GetWhite()
        Dim _RGB As struct_RGB
        'whitepoint
        _RGB = ColorSpace.ConvertXYZToRGBMonitor(Me.sObs, Me.XYZN.X, Me.XYZN.Y, Me.XYZN.Z)
        Me.Whitev = Color.FromArgb(_RGB.R, _RGB.G, _RGB.B)
        Me.xyYN = ColorSpace.ConvertXYZToxyY(Me.XYZN.X, Me.XYZN.Y, Me.XYZN.Z)
        Me.lmsccN = Global.CVC.ColorSpace.ConvertXYZTolmscc(Me.sObs, Me.XYZN.X, Me.XYZN.Y, Me.XYZN.Z)
    End Sub
    Private Sub GetGrey()

        ' The background grey is the white scaled to 33%: with Xn = 95, Yn = 100, Zn = 108 this
        ' gives 31.35, 33, 35.64, so it keeps the white's chromaticity at a third of its
        ' luminance.
        Dim tg As Single = Me.XYZN.X / 100 * 33
        Dim yg As Single = Me.XYZN.Y / 100 * 33
        Dim zg As Single = Me.XYZN.Z / 100 * 33

        Dim _RGB As struct_RGB

        'color grey
        _RGB = ColorSpace.ConvertXYZToRGBMonitor(Me.sObs, tg, yg, zg, Me.rgbfct)
        Me.Greyv = Color.FromArgb(_RGB.R, _RGB.G, _RGB.B)
        ' The picture boxes take this grey as well, so parts of the diagrams not covered by the
        ' bitmap blend with it.
        Me.Label20.BackColor = Me.Greyv
        Me.PBCD.BackColor = Me.Greyv
        Me.PBF.BackColor = Me.Greyv

    End Sub
    Private Sub GetColor()
        Dim _RGB As struct_RGB
        'color
        _RGB = ColorSpace.ConvertXYZToRGBMonitor(Me.sObs, Me.XYZC.X, Me.XYZC.Y, Me.XYZC.Z, Me.rgbfct)
        Me.myColor = Color.FromArgb(_RGB.R, _RGB.G, _RGB.B)
        Me.xyYC = ColorSpace.ConvertXYZToxyY(Me.XYZC.X, Me.XYZC.Y, Me.XYZC.Z)

        ' All displayed values are rounded to 4 decimals, e.g. 0.312738 shows as 0.3127.
        Me.lblYBig.Text = CStr(Math.Round(CDbl(Me.XYZC.Y), 4))
        Me.lblXt.Text = CStr(Math.Round(CDbl(Me.XYZC.X), 4))
        Me.lblZt.Text = CStr(Math.Round(CDbl(Me.XYZC.Z), 4))

        Me.lblxch.Text = CStr(Math.Round(CDbl(Me.xyYC.x), 4))
        Me.lblych.Text = CStr(Math.Round(CDbl(Me.xyYC.y), 4))

        Me.LMSC = ColorSpace.ConvertXYZToLMS(Me.sObs, Me.XYZC.X, Me.XYZC.Y, Me.XYZC.Z)
        Me.lmsccC = Global.CVC.ColorSpace.ConvertXYZTolmscc(Me.sObs, Me.XYZC.X, Me.XYZC.Y, Me.XYZC.Z)

        Me.lblL.Text = CStr(Math.Round(CDbl(Me.LMSC.L), 4))
        Me.lblM.Text = CStr(Math.Round(CDbl(Me.LMSC.M), 4))
        Me.lblS.Text = CStr(Math.Round(CDbl(Me.LMSC.S), 4))

        Me.lbllc.Text = CStr(Math.Round(CDbl(Me.lmsccC.lcc), 4))
        Me.lblmc.Text = CStr(Math.Round(CDbl(Me.lmsccC.mcc), 4))
        Me.lblsc.Text = CStr(Math.Round(CDbl(Me.lmsccC.scc), 4))

    End Sub

    Private Sub ResettaPendici()

        ' All fifteen suffix labels are hidden and every axis label is set back to its unprimed
        ' form, so switching from a VOS observer leaves no primes behind.
        Me.pendice1.Visible = False
        Me.pendice2.Visible = False
        Me.pendice3.Visible = False
        Me.pendice4.Visible = False
        Me.pendice5.Visible = False
        Me.pendice6.Visible = False
        Me.pendice7.Visible = False
        Me.pendice8.Visible = False
        Me.pendice9.Visible = False
        Me.pendice10.Visible = False
        Me.pendice11.Visible = False
        Me.pendice12.Visible = False
        Me.pendice13.Visible = False
        Me.pendice14.Visible = False
        Me.pendice15.Visible = False

        Me.lblXl.Text = "X"
        Me.lblYl.Text = "Y"
        Me.LblZl.Text = "Z"

        Me.lblxpl.Text = "x"
        Me.lblypl.Text = "y"

        Me.lbla1.Text = "x"
        Me.lbla2.Text = "y"
        Me.lbla3.Text = "l"
        Me.lbla4.Text = "s"
        Me.lbla5.Text = "Y"

        Me.lblLf.Text = "L"
        Me.lblMf.Text = "M"
        Me.lblSf.Text = "S"

        Me.lbllcc.Text = "l"
        Me.lblmcc.Text = "m"
        Me.lblscc.Text = "s"

    End Sub

    Private Sub SetPendiciFund()

        Dim bv As Boolean

        Select Case Me.sObs

            ' For VOS the primed symbols replace the plain ones, and the suffix labels stay hidden
            ' because bv is False.
            Case "VOS XYZ", "VOS LMS" 'X'Y'Z' are Big XYZ (size=10°) 

                bv = False

                Me.lblXl.Text = "X'"
                Me.lblYl.Text = "Y'"
                Me.LblZl.Text = "Z'"

                Me.lblxpl.Text = "x'"
                Me.lblypl.Text = "y'"

                Me.lbla1.Text = "x'"
                Me.lbla2.Text = "y'"
                Me.lbla3.Text = "l'"
                Me.lbla4.Text = "s'"
                Me.lbla5.Text = "Y'"

                Me.lblLf.Text = "L'"
                Me.lblMf.Text = "M'"
                Me.lblSf.Text = "S'"

                Me.lbllcc.Text = "l'"
                Me.lblmcc.Text = "m'"
                Me.lblscc.Text = "s'"

            Case "SS2 XYZ", "SS2 LMS"

                bv = True

                Me.pendice1.Text = "F"
                Me.pendice2.Text = "F"
                Me.pendice3.Text = "F"
                Me.pendice4.Text = "F"
                Me.pendice5.Text = "F"

                ' An empty text makes a label invisible in effect even though it is made visible
                ' below.
                Me.pendice6.Text = ""
                Me.pendice7.Text = ""
                Me.pendice8.Text = ""
                Me.pendice9.Text = ""
                Me.pendice10.Text = ""
                Me.pendice11.Text = ""

                Me.pendice12.Text = "F"
                Me.pendice13.Text = "F"

                Me.pendice14.Text = ""
                Me.pendice15.Text = ""


            Case "SS10 XYZ", "SS10 LMS"

                bv = True

                Me.pendice1.Text = "F,10"
                Me.pendice2.Text = "F,10"
                Me.pendice3.Text = "F,10"
                Me.pendice4.Text = "F,10"
                Me.pendice5.Text = "F,10"

                Me.pendice6.Text = "10"
                Me.pendice7.Text = "10"
                Me.pendice8.Text = "10"
                Me.pendice9.Text = "10"
                Me.pendice10.Text = "10"
                Me.pendice11.Text = "10"

                Me.pendice12.Text = "F,10"
                Me.pendice13.Text = "F,10"

                Me.pendice14.Text = "10"
                Me.pendice15.Text = "10"

        End Select


        ' bv stays False for VOS and for any unmatched key, so the suffixes are shown only for the
        ' two SS observers.
        If bv Then

            Me.pendice1.Visible = True
            Me.pendice2.Visible = True
            Me.pendice3.Visible = True
            Me.pendice4.Visible = True
            Me.pendice5.Visible = True
            Me.pendice6.Visible = True
            Me.pendice7.Visible = True
            Me.pendice8.Visible = True
            Me.pendice9.Visible = True
            Me.pendice10.Visible = True
            Me.pendice11.Visible = True
            Me.pendice12.Visible = True
            Me.pendice13.Visible = True
            Me.pendice14.Visible = True
            Me.pendice15.Visible = True

        End If
    End Sub

    Private Sub VisualizzaPendici()

        Dim sObserver As String = ""

        '***Nomi sinteticamente visualizzati nella Groupbox Panelli
        '***a seconda dell'osservatore
        'prima resetto
        ResettaPendici()
        Select Case Me.sObs

            Case "VOS XYZ", "VOS LMS"
                sObserver = "VOS"
                SetPendiciFund()

            Case "SS2 XYZ", "SS2 LMS"
                sObserver = "fund CIE 2°"
                SetPendiciFund()

            Case "SS10 XYZ", "SS10 LMS"
                sObserver = "fund CIE 10°"
                SetPendiciFund()

        End Select

        ' An unmatched key leaves sObserver empty, so the title reads " Observer".
        Me.GBValori.Text = sObserver + " Observer"

        ' These labels sit over the diagrams, so they take the same grey as the picture boxes.
        Me.lbla1.BackColor = Me.Greyv
        Me.lbla2.BackColor = Me.Greyv
        Me.lbla3.BackColor = Me.Greyv
        Me.lbla4.BackColor = Me.Greyv

        Me.lbl0.BackColor = Me.Greyv
        Me.lbl1H.BackColor = Me.Greyv
        Me.lbl1V.BackColor = Me.Greyv

        Me.pendice12.BackColor = Me.Greyv
        Me.pendice13.BackColor = Me.Greyv
        Me.pendice14.BackColor = Me.Greyv
        Me.pendice15.BackColor = Me.Greyv


    End Sub
    Private Sub PBCD_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBCD.Paint

        ' Before the first GetAllInfo there is no bitmap, and the paint is skipped.
        If OffBMPCD Is Nothing Then Exit Sub

        'gets the associated graphics object
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPCD, 0, 0)
    End Sub
    Private Sub PBF_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBF.Paint

        If OffBMPF Is Nothing Then Exit Sub

        'gets the associated graphics object
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPF, 0, 0)
    End Sub
    Private Sub PBBARY_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBBarY.Paint

        If OffBMPBarY Is Nothing Then Exit Sub

        'gets the associated graphics object
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPBarY, 0, 0)
    End Sub
    Private Sub ButtonSaveCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCD.Click

        If Me.tmpSBMP IsNot Nothing Then Me.tmpSBMP.Dispose()
        ' A clone is kept so the saved image stays as it was even if the diagram is rebuilt before
        ' the user confirms.
        Me.tmpSBMP = CType(Me.OffBMPCD.Clone, Bitmap)

        ' Writing happens in SaveFileDialog1_FileOk; cancelling leaves tmpSBMP in memory until the
        ' next save click disposes it.
        Me.SaveFileDialog1.ShowDialog()


    End Sub

    Private Sub ButtonSaveF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveF.Click

        If Me.tmpSBMP IsNot Nothing Then Me.tmpSBMP.Dispose()
        ' The same single tmpSBMP field serves both buttons, so the most recent click decides
        ' which diagram is written.
        Me.tmpSBMP = CType(Me.OffBMPF.Clone, Bitmap)

        Me.SaveFileDialog1.ShowDialog()

    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

        sSaveFilePath = Me.SaveFileDialog1.FileName


        Dim myFormat As ImageFormat
        Dim tmpIndex As Integer

        tmpIndex = Me.SaveFileDialog1.FilterIndex

        ' Bmp is the fallback for any FilterIndex outside 1 to 3; choosing the "TIFF" entry gives
        ' index 3 and thus Tiff.
        myFormat = ImageFormat.Bmp

        Select Case tmpIndex

            Case 1
                myFormat = ImageFormat.Png

            Case 2
                myFormat = ImageFormat.Wmf

            Case 3
                myFormat = ImageFormat.Tiff

        End Select

        ' The file is written in the format from the chosen filter, not inferred from the
        ' extension typed in the file name.
        BMPGraphics.SaveBMPGraphics(Me.tmpSBMP, Me.sSaveFilePath, myFormat)

    End Sub

End Class
