''' <summary>
''' A Windows form for an achromatic-appearance exercise. The user picks a grey surround with one
''' scroll bar, then moves a second scroll bar along a cyclic blue-green-red-blue ramp until the
''' central disc looks neutral, recording two such settings. Load reads the CIE 1931 colour-matching
''' functions, builds the ramp and takes the D65 white, then enables drawing through INIZIO. Each
''' match change converts the ramp colour to xyY and intersects the line from the white through it
''' with the spectrum locus to fill the dominant and complementary wavelength boxes. A modal
''' chromaticity dialog finally plots both recorded colours.
''' </summary>
Public Class AchromaticSpectralStimuliDetection

    ' ************************************************************************************************
    ' GLOBALS
    ' ************************************************************************************************
    ' For the form
    Dim CCRange() As Color
    ''' <summary>
    ''' Offscreen copies of what was last drawn in the ramp, disc and arrow boxes; the Paint
    ''' handlers redraw from them, so each must be built before its box is first painted.
    ''' </summary>
    Dim OffBMPRange As Bitmap
    Dim OffBMPCircle As Bitmap
    Dim OffBMPArrow As Bitmap

    Dim Grv As Graphics
    Dim GrArrow As Graphics
    Dim GrRange As Graphics

    Dim myGrigio As Color
    Dim myOppGrigio As Color
    Dim myMatch As Integer

    ''' <summary>
    ''' True until the first achromatic setting is recorded; ButtonSetMatch_Click uses it to choose
    ''' which of the two RGB triplets receives the current ramp colour.
    ''' </summary>
    Dim MatchFirst As Boolean
    Dim RedFirstMatch As Integer
    Dim GreenFirstMatch As Integer
    Dim BlueFirstMatch As Integer
    Dim RedSecondMatch As Integer
    Dim GreenSecondMatch As Integer
    Dim BlueSecondMatch As Integer


    ' For the white, CMF, CC and DC
    Dim ARW As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' RGB factor computed from the D65 white's XYZ in CalcolaBiancoIlluminante.
    ''' </summary>
    Public rgbfct As Single

    ' CMF CIE 1931: Declaring working arrays
    Dim WL() As Single ' VARIABILI DI "WORK"
    Dim Xcmf() As Single
    Dim Ycmf() As Single
    Dim Zcmf() As Single
    ''' <summary>
    ''' Count of CMF samples; the CMF arrays have one extra slot at index Npcmf that holds a closing
    ''' sample.
    ''' </summary>
    Dim Npcmf As Integer ' numero di valori acquisiti dalle CMF
    Dim NpDC As Integer     ' numero di punti del diagramma cromatico

    ''' <summary>
    ''' White-point chromaticity (xNSa, yNSa) and current match-colour chromaticity (xQSa, yQSa),
    ''' the two points that define the line used for the dominant wavelength.
    ''' </summary>
    Dim xNSa As Single
    Dim yNSa As Single
    Dim xQSa As Single
    Dim yQSa As Single

    ''' <summary>
    ''' Wavelength and chromaticity of each locus crossing found by CalcolaOndaDominante, in the
    ''' order the locus segments are visited; indexes 0 and 1 are read afterwards.
    ''' </summary>
    Dim wld(2) As Single
    Dim xcros(2) As Single, ycros(2) As Single
    ''' <summary>
    ''' Stays False through the first part of Load so the drawing routines return early until the
    ''' grey colours and the ramp exist.
    ''' </summary>
    Dim INIZIO As Boolean

    ' ******************************************************************************************************************************************
    ' FORM
    ' ******************************************************************************************************************************************
    Private Sub AchromaticTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        ' Adding Paint Event Handler
        AddHandler PBRange.Paint, AddressOf PBRange_Paint
        AddHandler PBMatch.Paint, AddressOf PBMatch_Paint
        AddHandler PBCircle.Paint, AddressOf PBCircle_Paint
        AddHandler PBArrow.Paint, AddressOf PBArrow_Paint

        ' Global variables
        MatchFirst = True

        ' Order matters: the CMF arrays, the ramp in CCRange and the white point ARW must all
        ' exist before CalculateMatch indexes CCRange and reads ARW.
        PrendiCMFeDiagCrom()
        CalculateRangeBar()
        CalcolaBiancoIlluminante()

        ScrollBarGrigio.Value = 0 ' so that the event is activated also when the CVscrollbar
        ' INIZIO is still False here, so this call only sets the two grey colours; the disc and
        ' arrow are drawn only after INIZIO is set.
        LabelGrigio_TextChanged(sender, e)
        INIZIO = True ' so that the event is NOT activated also when the CVscrollbar

        ScrollBarMatch.Value = 0 ' so that the event is activated also when the CVscrollbar
        ' Computing the match, disc and arrow here fills the offscreen bitmaps before the form is
        ' first painted.
        LabelMatch_TextChanged(sender, e)

    End Sub

    Private Sub PBRange_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBRange.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPRange, 0, 0)
    End Sub

    Private Sub PBMatch_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBMatch.Paint
        ' Painting the match box recomputes the whole match, including the wavelength boxes and
        ' disc, instead of copying a bitmap.
        CalculateMatch()
    End Sub

    Private Sub PBCircle_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBCircle.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPCircle, 0, 0)
    End Sub


    Private Sub PBArrow_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBArrow.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPArrow, 0, 0)
    End Sub

    Private Sub PrendiCMFeDiagCrom()
        Dim CMF As CVC.CMFCC.struct_CMF = CVC.CMFCC.CMF("CIE '31")
        ' Declaring and Redimensioning working arrays
        Npcmf = CMF.WaveLength.Length
        ' Each array gets Npcmf+1 slots; the extra X, Y, Z repeat the first sample, so the segment
        ' loop in CalcolaOndaDominante, which reads index ii+1, closes the locus from the last
        ' wavelength back to the first.
        ReDim WL(Npcmf)
        ReDim Xcmf(Npcmf), Ycmf(Npcmf), Zcmf(Npcmf)
        ' "Copia" dei valori all'interno delle variabili di "Work"
        Dim i As Integer
        For i = 0 To Npcmf - 1
            WL(i) = CMF.WaveLength(i)
            Xcmf(i) = CMF.Xcmf(i)
            Ycmf(i) = CMF.Ycmf(i)
            Zcmf(i) = CMF.Zcmf(i)
        Next i
        WL(Npcmf) = WL(1)
        Xcmf(Npcmf) = Xcmf(0)
        Ycmf(Npcmf) = Ycmf(0)
        Zcmf(Npcmf) = Zcmf(0)
    End Sub

    Private Sub CalcolaBiancoIlluminante()
        ' Prende i dati del bianco
        ARW = CVC.ReferenceWhite.ReferenceWhite("CIE '31", "D65")
        ' CALCOLO RGBFACTOR
        rgbfct = CVC.ColorSpace.RGBFactor("CIE '31", ARW.CIEColorSystems.XYZ.X, ARW.CIEColorSystems.XYZ.Y, ARW.CIEColorSystems.XYZ.Z)
    End Sub

    Private Sub CalculateRangeBar()
        ' 766 entries, indexes 0 to 765, in three runs: blue to green, green towards red, and red
        ' back towards blue. For example, index 300 gives j = 44 and the colour (44, 211, 0).
        ' ScrollBarMatch.Value indexes this array directly, so its range must stay within 0 to
        ' 765.
        ReDim CCRange(3 * 255 + 0)
        Dim j As Integer
        OffBMPRange = New Bitmap(PBRange.Width, PBRange.Height)
        j = 0
        For i As Integer = 0 To 255    'Creating Range Bar
            'Creating the array
            CCRange(i) = Color.FromArgb(0, j, 255 - j)
            j += 1
        Next
        j = 0
        For i As Integer = 256 To 510
            CCRange(i) = Color.FromArgb(j, 255 - j, 0)
            j += 1
        Next
        j = 0
        For i As Integer = 511 To 3 * 255 + 0
            CCRange(i) = Color.FromArgb(255 - j, 0, j)
            j += 1
        Next
        ' The bar is drawn into the bitmap and also painted at once through CreateGraphics; later
        ' repaints come from PBRange_Paint.
        OffBMPRange = CVC.BMPGraphics.DrawVerticalBar(OffBMPRange, CCRange, 0, PBRange.Height)
        GrRange = PBRange.CreateGraphics()
        GrRange.DrawImage(OffBMPRange, 0, 0)
    End Sub

    Private Sub CalculateMatch()
        ' Returns until Load has set INIZIO, which also covers PBMatch Paint events raised
        ' earlier.
        If INIZIO = False Then Exit Sub
        ' The boxes are cleared first because CalcolaOndaDominante may leave either one empty when
        ' no spectral wavelength applies.
        txtOD1.Text = ""
        txtCOD1.Text = ""

        myMatch = ScrollBarMatch.Value
        Dim MakeCircle As Color = CCRange(myMatch)
        PBMatch.BackColor = MakeCircle

        CalculateCircle()

        ' The ramp colour's 0-255 components go through CIE 1931 XYZ to chromaticity; the D65
        ' chromaticity is the neutral point and the colour is the sample point.
        Dim XYZ As CVC.ColorSpace.struct_XYZ = CVC.ColorSpace.ConvertRGBToXYZ("CIE '31", CInt(MakeCircle.R), CInt(MakeCircle.G), CInt(MakeCircle.B))

        Dim xyY As CVC.ColorSpace.struct_xyY = CVC.ColorSpace.ConvertXYZToxyY(XYZ.X, XYZ.Y, XYZ.Z)
        xQSa = xyY.x
        yQSa = xyY.y
        xNSa = ARW.CIEColorSystems.xyY.x
        yNSa = ARW.CIEColorSystems.xyY.y
        Call CalcolaOndaDominante(xNSa, yNSa, xQSa, yQSa)
    End Sub

    ''' <summary>
    ''' Finds where the straight line through the white (xN, yN) and the sample (xQ, yQ) crosses the
    ''' closed spectrum locus. Consecutive CMF samples ii and ii+1 become chromaticity points (T,
    ''' Up) and (T1, TT1), and the line is intersected with that segment. Each hit is stored at
    ''' index hh, with wavelength WL(ii) plus the fraction of the way along the segment; for
    ''' example, a crossing a quarter of the way from a sample at 500 gives 500.25.
    ''' </summary>
    Private Sub CalcolaOndaDominante(ByVal xN As Single, ByVal yN As Single, ByVal xQ As Single, ByVal yQ As Single)
        Dim hh, ii, KK As Integer, jj As Integer
        Dim M As Single, Q As Single, Mp As Single, Qp As Single
        Dim T As Single, Up As Single, T1 As Single, T2 As Single
        Dim xx2 As Single, yy2 As Single, TT1 As Single, TT2 As Single
        Dim xcr As Single, ycr As Single
        Dim A As Single, B As Single, C As Single
        Dim distDC As Single, distpW As Single, distpN As Single, distWN As Single
        KK = Npcmf
        hh = 0
        Dim dd As Integer = Nothing
        ' When the x values differ, the line is y = M x + Q with slope M and intercept Q;
        ' otherwise it is the vertical line x = xN, handled in the Else branch.
        If xQ - xN <> 0 Then
            M = (yQ - yN) / (xQ - xN)
            Q = yN - xN * M  ' from line (N,F)
            dd = 0
            For ii = dd To KK - 1
                Mp = Xcmf(ii) + Ycmf(ii) + Zcmf(ii)
                ' If a sample's X+Y+Z is zero, the previous chromaticity is kept for that end of
                ' the segment.
                If Mp <> 0 Then
                    T = Xcmf(ii) / Mp
                    Up = Ycmf(ii) / Mp
                End If
                A = Xcmf(ii + 1) + Ycmf(ii + 1) + Zcmf(ii + 1)
                If A <> 0 Then
                    T1 = Xcmf(ii + 1) / A
                    TT1 = Ycmf(ii + 1) / A
                End If
                ' from line passing trough 'w' and the lambda(i)determine the intersection with the CMF
                If T = T1 Then
                    xx2 = T
                    yy2 = M * xx2 + Q
                    B = yy2 - Up
                    C = yy2 - TT1
                    If B * C <= 0 Then
                        wld(hh) = WL(ii) + B / (TT1 - Up)
                        xcros(hh) = xx2
                        ycros(hh) = yy2
                        hh += 1
                    End If
                Else
                    ' General case: solve M x + Q = Mp x + Qp for x, then accept the crossing only
                    ' if x lies between the segment's end x values, that is, when the product of
                    ' the two differences is not positive.
                    Mp = (TT1 - Up) / (T1 - T)
                    Qp = Up - T * Mp
                    xx2 = (Qp - Q) / (M - Mp)
                    yy2 = M * xx2 + Q
                    ' Evaluate if 'xx2' is inside the segment [xcmf(ii), xcmf(ii+1)]
                    T2 = xx2 - T
                    TT2 = xx2 - T1
                    If T2 * TT2 <= 0 Then
                        wld(hh) = WL(ii) + T2 / (T1 - T)
                        xcros(hh) = xx2
                        ycros(hh) = yy2
                        hh += 1
                    End If
                End If
            Next ii
        Else
            ' Vertical line through the white: only non-vertical segments are checked, each
            ' evaluated at x = xN.
            For ii = dd To KK - 1
                Mp = Xcmf(ii) + Ycmf(ii) + Zcmf(ii)
                If Mp <> 0 Then
                    T = Xcmf(ii) / Mp
                    Up = Ycmf(ii) / Mp
                End If
                A = Xcmf(ii + 1) + Ycmf(ii + 1) + Zcmf(ii + 1)
                If A <> 0 Then
                    T1 = Xcmf(ii + 1) / A
                    TT1 = Ycmf(ii + 1) / A
                End If
                ' from line passing trough 'w' and the lambda(i)determine the intersection with the CMF
                If T <> T1 Then
                    Mp = (TT1 - Up) / (T1 - T)
                    Qp = Up - T * Mp
                    xx2 = xN
                    yy2 = Mp * xx2 + Qp
                    ' Evaluate if 'xx2' is inside the segment [xcmf(ii), xcmf(ii+1)]
                    T2 = xx2 - T
                    TT2 = xx2 - T1
                    If T2 * TT2 <= 0 Then
                        wld(hh) = WL(ii) + T2 / (T1 - T)
                        xcros(hh) = xx2
                        ycros(hh) = yy2
                        hh += 1
                    End If
                End If
            Next ii
        End If
        ' The sample lies between the white and crossing 0 when it is no farther from that
        ' crossing than the white is; crossing 0 is then on the sample's side and gives the
        ' dominant wavelength.
        distpW = Math.Sqrt((xQ - xcros(0)) ^ 2 + (yQ - ycros(0)) ^ 2)
        distWN = Math.Sqrt((xN - xcros(0)) ^ 2 + (yN - ycros(0)) ^ 2)
        distpN = Math.Sqrt((xN - xcros(1)) ^ 2 + (yN - ycros(1)) ^ 2)
        distDC = Math.Sqrt((xN - xQ) ^ 2 + (yN - yQ) ^ 2)

        'The CallCalcoleWaveDom has calculated the cruz of the DC
        If distpW <= distWN Then  ' dominant wavelength
            txtOD1.Text = Math.Round(wld(0), 4)
            ' Only a crossing at or below the last sampled wavelength is shown; higher values come
            ' from the closing segment back to the first sample.
            If wld(1) <= WL(KK - 1) Then  ' complementary Wavelength
                txtCOD1.Text = Math.Round(wld(1), 4)
            End If
        Else
            ' The sample is on crossing 1's side; if that crossing lies on the closing segment,
            ' only the complementary box is filled, from crossing 0.
            If wld(1) <= WL(KK - 1) Then
                txtOD1.Text = Math.Round(wld(1), 4)
                txtCOD1.Text = Math.Round(wld(0), 4)
            Else
                txtCOD1.Text = Math.Round(wld(0), 4)
            End If
        End If
    End Sub

    ' ******************************************************************************************************
    ' FILL COLOR CIRCLES
    ' ******************************************************************************************************
    Private Sub CalculateCircle()
        If INIZIO = False Then Exit Sub
        OffBMPCircle = New Bitmap(PBCircle.Width, PBCircle.Height)
        ' The disc is centred in PBCircle with radius half its height and is filled with the ramp
        ' colour chosen by the match bar.
        Dim SourceArea As New PointF((PBCircle.Width / 2), (PBCircle.Height / 2))
        OffBMPCircle = CVC.BMPGraphics.DrawPointFromCenterBMP(OffBMPCircle, SourceArea, New PointF(0, 0), PBCircle.Height / 2, CCRange(myMatch), CCRange(myMatch), 1, Nothing)

        Grv = PBCircle.CreateGraphics()
        ' The grey surround is painted first so the disc appears on the chosen grey; the offscreen
        ' bitmap keeps only the disc for later repaints.
        Grv.FillRectangle(New SolidBrush(myGrigio), PBCircle.ClientRectangle)
        Grv.DrawImage(OffBMPCircle, 0, 0)
    End Sub
    Private Sub CalculateArrow()
        If INIZIO = False Then Exit Sub
        OffBMPArrow = New Bitmap(PBArrow.Width, PBArrow.Height)
        Dim SourceArea As PointF
        ' Rap maps the scroll value to a horizontal pixel. For example, a 383-pixel box with
        ' Maximum 765 gives Rap of about 0.5, so value 300 puts the marker near x = 150.
        Dim Rap As Single = PBArrow.Width / ScrollBarMatch.Maximum
        SourceArea = New PointF(ScrollBarMatch.Value * Rap, PBArrow.Height / 2)
        ' The marker uses the inverted grey so it stays visible against the surround.
        OffBMPArrow = CVC.BMPGraphics.DrawPointFromCenterBMP(OffBMPArrow, SourceArea, New PointF(0, 0), 4, myOppGrigio, myOppGrigio, 2, Nothing)

        GrArrow = PBArrow.CreateGraphics()
        GrArrow.FillRectangle(New SolidBrush(myGrigio), PBArrow.ClientRectangle)
        GrArrow.DrawImage(OffBMPArrow, 0, 0)
    End Sub


    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ' Scrolling only updates the label; the label's TextChanged handler does the redraw, so
        ' any code that changes LabelGrigio.Text also redraws.
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        ' For example, value 40 gives the surround (40, 40, 40) and the marker (215, 215, 215);
        ' Color.FromArgb needs each component in 0-255, so the scroll range must stay within it.
        myGrigio = Color.FromArgb(ScrollBarGrigio.Value, ScrollBarGrigio.Value, ScrollBarGrigio.Value)
        myOppGrigio = Color.FromArgb(255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value)
        CalculateCircle()
        CalculateArrow()
    End Sub

    Private Sub ScrollBarMatch_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarMatch.Scroll
        LabelMatch.Text = ScrollBarMatch.Value
    End Sub


    Private Sub LabelMatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch.TextChanged
        CalculateMatch()
        CalculateArrow()
    End Sub

    Private Sub ButtonSetMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetMatch.Click
        ' myMatch is the index last set by CalculateMatch, so the recorded colour is the one
        ' currently shown in the disc.
        Dim RGBValue As Color = CCRange(myMatch)
        ' The first click fills the first triplet and relabels the button; every later click
        ' overwrites the second triplet and shows ButtonShow.
        If MatchFirst = True Then
            RedFirstMatch = RGBValue.R
            GreenFirstMatch = RGBValue.G
            BlueFirstMatch = RGBValue.B
            MatchFirst = False
            ButtonSetMatch.Text = "Record second achromatic appearance"
        Else
            RedSecondMatch = RGBValue.R
            GreenSecondMatch = RGBValue.G
            BlueSecondMatch = RGBValue.B
            ButtonShow.Visible = True
        End If
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        MatchFirst = True
        ButtonSetMatch.Text = "Record first achromatic appearance"
        ButtonShow.Visible = False
        ' Assigning Nothing to an Integer sets it to 0.
        RedFirstMatch = Nothing
        GreenFirstMatch = Nothing
        BlueFirstMatch = Nothing
        RedSecondMatch = Nothing
        GreenSecondMatch = Nothing
        BlueSecondMatch = Nothing
        ScrollBarGrigio.Value = 0
        ' Setting a label's text fires its TextChanged handler only when the text actually
        ' changes, so CalculateMatch is called at the end to refresh the match view either way.
        LabelGrigio.Text = 0
        ScrollBarMatch.Value = 0
        LabelMatch.Text = 0
        CalculateMatch()
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ' Both recorded triplets go through CIE 1931 XYZ to xyY and are passed with the D65 white
        ' chromaticity to the dialog, which is shown modally.
        Dim WhatXYZ_First As CVC.ColorSpace.struct_XYZ = CVC.ColorSpace.ConvertRGBToXYZ("CIE '31", RedFirstMatch, GreenFirstMatch, BlueFirstMatch)
        Dim WhatXYZ_Second As CVC.ColorSpace.struct_XYZ

        Dim WhatxyY_First As CVC.ColorSpace.struct_xyY = CVC.ColorSpace.ConvertXYZToxyY(WhatXYZ_First.X, WhatXYZ_First.Y, WhatXYZ_First.Z)
        WhatXYZ_Second = CVC.ColorSpace.ConvertRGBToXYZ("CIE '31", RedSecondMatch, GreenSecondMatch, BlueSecondMatch)
        Dim WhatxyY_Second As CVC.ColorSpace.struct_xyY = CVC.ColorSpace.ConvertXYZToxyY(WhatXYZ_Second.X, WhatXYZ_Second.Y, WhatXYZ_Second.Z)
        Dim DLDlg As New CVC.frmDWlGraphics
        DLDlg.InitializefrmDWlGraphics("CIE '31", ARW.CIEColorSystems.xyY.x, ARW.CIEColorSystems.xyY.y, WhatxyY_First.x, WhatxyY_First.y, WhatxyY_Second.x, WhatxyY_Second.y)
        DLDlg.ShowDialog()
    End Sub
End Class
