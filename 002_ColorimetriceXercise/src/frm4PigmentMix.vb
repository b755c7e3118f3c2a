' Lets the user fill four pigment slots from a fixed palette and plots each slot's chromaticity on
' the "CIE '31" xy diagram under D65. Loading colours every palette swatch from the PigmentColor50
' table and starts all four slots at "White a". It then draws the diagram through the same routine
' as the redraw button. Picking a palette entry writes its name, swatch colour and pigment data
' into whichever slot radio button is checked, so the slot labels and PM1–PM4 change together. The
' rendered diagram is cached in OffBmpSpectrum for the Paint handler, the grey scrollbar and
' saving, while other buttons pass slot names or pigment data to dialog forms.
Imports CVC.KMSMixture
Imports CVC.Monitor
Imports CVC.BMPGraphics
Imports CVC.CVCCommonRoutines

Public Class frm4PigmentMix

    ''' <summary>
    ''' Pigment table read in ImpostaInchiostri; each entry gives a swatch Color and the Faked flag
    ''' that decides whether its Sim marker shows.
    ''' </summary>
    Dim PC As struct_PigmentColor50
    Dim simulatoInput(28) As Boolean
    Dim LuogoSpettrale() As PointF
    Dim K(3, 16), S(3, 16) As Single

    ''' <summary>
    ''' Diagram background, white at load and set to a grey by VSBGrey; every path that shows the
    ''' cached diagram clears to this colour first.
    ''' </summary>
    Dim PBBackground As Color
    ''' <summary>
    ''' Pigment records for the four slots in slot order; DrawxyYReference plots their xyY
    ''' chromaticities and ButtonShowGraph passes all four on, while the mixture dialog receives the
    ''' slot label texts instead.
    ''' </summary>
    Dim PM1 As struct_Pigment
    Dim PM2 As struct_Pigment
    Dim PM3 As struct_Pigment
    Dim PM4 As struct_Pigment
    ''' <summary>
    ''' Last rendered diagram, Nothing until the first draw and replaced, with the old bitmap
    ''' disposed, on every redraw.
    ''' </summary>
    Private OffBmpSpectrum As Bitmap
    ''' <summary>
    ''' False by default until Load ends, so CheckedChanged events raised while the palette controls
    ''' are being set up cannot overwrite the slots.
    ''' </summary>
    Dim INIZIO As Boolean

    Private Sub frm4PigmentMix_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        ShowIcon = False
        ' Must run before the first draw so PM1–PM4 hold White a records rather than default
        ' values when the dots are plotted.
        ImpostaInchiostri()
        GBcolori.Text = "Color of the first pigment"
        PBBackground = Color.FromArgb(255, 255, 255)
        AddHandler PBSpectrum.Paint, AddressOf PBSpectrum_Paint
        INIZIO = True
        '*************************************************************
        ButtonMiscela_Click(Me, e)
    End Sub

    Private Sub ImpostaInchiostri()
        '---------------------------------------------------------
        PC = PigmentColor50
        '---------------------------------------------------------
        PBBiancoa.BackColor = PC.WhiteaPC.Color
        ' Palette Sim markers are only ever switched on here, marking swatches whose colour is
        ' Faked.
        If PC.WhiteaPC.Faked = True Then SimBiancoa.Visible = True

        lblPrimoPigmento.Text = "White a"
        PBprimoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoPrimoPigmento.BackColor = PC.WhiteaPC.Color
        ' Slot markers take the Faked value directly, so unlike palette markers they are also
        ' hidden when the colour is not Faked.
        SimulatoPrimoPigmento.Visible = PC.WhiteaPC.Faked

        lblSecondoPigmento.Text = "White a"
        PBsecondoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoSecondoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoSecondoPigmento.Visible = PC.WhiteaPC.Faked

        lblTerzoPigmento.Text = "White a"
        PBterzoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoTerzoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoTerzoPigmento.Visible = PC.WhiteaPC.Faked

        lblQuartoPigmento.Text = "White a"
        PBquartoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoQuartoPigmento.BackColor = PC.WhiteaPC.Color
        SimulatoQuartoPigmento.Visible = PC.WhiteaPC.Faked

        ' One White a record is fetched and given to all four slots, matching the four "White a"
        ' labels set above.
        Dim PM0 As struct_Pigment = Pigment("CIE '31", "D65", "White a")
        PM1 = PM0
        PM2 = PM0
        PM3 = PM0
        PM4 = PM0
        '---------------------------------------------------------
        PBBiancob.BackColor = PC.WhitebPC.Color
        If PC.WhitebPC.Faked = True Then SimBiancob.Visible = True
        '----------------------------------------------------------
        PBGialloa.BackColor = PC.YellowaPC.Color
        If PC.YellowaPC.Faked = True Then SimGialloa.Visible = True
        PBGiallob.BackColor = PC.YellowbPC.Color
        If PC.YellowbPC.Faked = True Then SimGiallob.Visible = True
        PBGialloc.BackColor = PC.YellowcPC.Color
        If PC.YellowcPC.Faked = True Then SimGialloc.Visible = True
        PBGiallod.BackColor = PC.YellowdPC.Color
        If PC.YellowdPC.Faked = True Then SimGiallod.Visible = True
        PBGialloe.BackColor = PC.YellowePC.Color
        If PC.YellowePC.Faked = True Then SimGialloe.Visible = True
        PBGiallof.BackColor = PC.YellowfPC.Color
        If PC.YellowfPC.Faked = True Then SimGiallof.Visible = True
        PBGiallog.BackColor = PC.YellowgPC.Color
        If PC.YellowgPC.Faked = True Then SimGiallog.Visible = True
        PBGialloh.BackColor = PC.YellowhPC.Color
        If PC.YellowhPC.Faked = True Then SimGialloh.Visible = True
        '---------------------------------------------------------------
        PBArancioa.BackColor = PC.OrangeaPC.Color
        If PC.OrangeaPC.Faked = True Then SimArancioa.Visible = True
        PBAranciob.BackColor = PC.OrangebPC.Color
        If PC.OrangebPC.Faked = True Then SimAranciob.Visible = True
        PBArancioc.BackColor = PC.OrangecPC.Color
        If PC.OrangecPC.Faked = True Then SimArancioc.Visible = True
        '---------------------------------------------------------------
        PBRossoa.BackColor = PC.RedaPC.Color
        If PC.RedaPC.Faked = True Then SimRossoa.Visible = True
        PBRossob.BackColor = PC.RedbPC.Color
        If PC.RedbPC.Faked = True Then SimRossob.Visible = True
        PBRossoc.BackColor = PC.RedcPC.Color
        If PC.RedcPC.Faked = True Then SimRossoc.Visible = True
        PBRossod.BackColor = PC.ReddPC.Color
        If PC.ReddPC.Faked = True Then SimRossod.Visible = True
        '---------------------------------------------------------------
        PBBordeauxa.BackColor = PC.BordeauxaPC.Color
        If PC.BordeauxaPC.Faked = True Then SimBordeauxa.Visible = True
        PBBordeauxb.BackColor = PC.BordeauxbPC.Color
        If PC.BordeauxbPC.Faked = True Then SimBordeauxb.Visible = True
        '------------------------------------------------------
        PBViolaa.BackColor = PC.VioletaPC.Color
        If PC.VioletaPC.Faked = True Then SimViolaa.Visible = True
        PBViolab.BackColor = PC.VioletbPC.Color
        If PC.VioletbPC.Faked = True Then SimViolab.Visible = True
        '----------------------------------------------------------
        PBBlua.BackColor = PC.BlueaPC.Color
        If PC.BlueaPC.Faked = True Then SimBlua.Visible = True
        PBBlub.BackColor = PC.BluebPC.Color
        If PC.BluebPC.Faked = True Then SimBlub.Visible = True
        '------------------------------------------------------
        PBVerdea.BackColor = PC.GreenaPC.Color
        If PC.GreenaPC.Faked = True Then SimVerdea.Visible = True
        PBVerdeb.BackColor = PC.GreenbPC.Color
        If PC.GreenbPC.Faked = True Then SimVerdeb.Visible = True
        '-------------------------------------------------------
        PBNeroa.BackColor = PC.BlackaPC.Color
        If PC.BlackaPC.Faked = True Then SimNeroa.Visible = True
        PBNerob.BackColor = PC.BlackbPC.Color
        If PC.BlackbPC.Faked = True Then SimNerob.Visible = True
        PBNeroc.BackColor = PC.BlackcPC.Color
        If PC.BlackcPC.Faked = True Then SimNeroc.Visible = True
    End Sub

    Private Sub RBPigmento_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBprimoPigmento.CheckedChanged, RBsecondoPigmento.CheckedChanged, RBTerzoPigmento.CheckedChanged, RBquartoPigmento.CheckedChanged
        Dim B As RadioButton = CType(sender, RadioButton)
        ' Retitles the colour group after the chosen slot, e.g. a button reading "Third Pigment"
        ' gives "Color of the third pigment".
        GBcolori.Text = "Color of the " & LCase(B.Text)
    End Sub

    Private Sub RBcolore_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBbiancoa.CheckedChanged, RBBiancob.CheckedChanged, RBGialloa.CheckedChanged, RBGiallob.CheckedChanged, RBGialloc.CheckedChanged, RBGiallod.CheckedChanged, RBGialloe.CheckedChanged, RBGiallof.CheckedChanged, RBGiallog.CheckedChanged, RBGialloh.CheckedChanged, RBArancioa.CheckedChanged, RBAranciob.CheckedChanged, RBArancioc.CheckedChanged, RBRossoa.CheckedChanged, RBRossob.CheckedChanged, RBRossoc.CheckedChanged, RBRossod.CheckedChanged, RBBordeauxa.CheckedChanged, RBBordeauxb.CheckedChanged, RBViolaa.CheckedChanged, RBViolab.CheckedChanged, RBBlua.CheckedChanged, RBBlub.CheckedChanged, RBVerdea.CheckedChanged, RBVerdeb.CheckedChanged, RBNeroa.CheckedChanged, RBNerob.CheckedChanged, RBNeroc.CheckedChanged
        ' Ignores events that arrive before Load has finished.
        If INIZIO = False Then Exit Sub
        Dim B As RadioButton = CType(sender, RadioButton)
        ' The swatch shows entry 0 of a 50/50 mixture of the chosen pigment with White a, while PM
        ' keeps the pigment's own record, which is what gets plotted.
        Dim Qui As struct_KMSMix2 = GetKMS2PigmentsMixture("CIE '31", "D65", B.Text, "White a", 50, 50)
        Dim PM As struct_Pigment = Pigment("CIE '31", "D65", B.Text)
        ' The target slot is whichever slot radio button is checked; when none of the first three
        ' is checked, the fourth slot is written.
        If RBprimoPigmento.Checked = True Then
            GBcolori.Text = "Color of the first pigment"
            lblPrimoPigmento.Text = B.Text
            PBprimoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoPrimoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoPrimoPigmento.Visible = Qui.FakedIM(0)
            ' Changing a slot does not redraw; the diagram catches up only when ButtonMiscela is
            ' pressed.
            PM1 = PM
        ElseIf RBsecondoPigmento.Checked = True Then
            GBcolori.Text = "Color of the second pigment"
            lblSecondoPigmento.Text = B.Text
            PBsecondoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoSecondoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoSecondoPigmento.Visible = Qui.FakedIM(0)
            PM2 = PM
        ElseIf RBTerzoPigmento.Checked = True Then
            GBcolori.Text = "Color of the third pigment"
            lblTerzoPigmento.Text = B.Text
            PBterzoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoTerzoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoTerzoPigmento.Visible = Qui.FakedIM(0)
            PM3 = PM
        Else
            GBcolori.Text = "Color of the fourth pigment"
            lblQuartoPigmento.Text = B.Text
            PBquartoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoQuartoPigmento.BackColor = Qui.ColorIM(0)
            SimulatoQuartoPigmento.Visible = Qui.FakedIM(0)
            PM4 = PM
        End If
    End Sub

    Private Sub DrawxyYReference()
        ' The unit square spans the box height less 40 pixels, with its origin 40 pixels from the
        ' left and 20 above the bottom, leaving a 20-pixel margin at the top.
        Dim PBsize As Integer = PBSpectrum.Height - 40
        Dim CD_LeftBottomCorner As New PointF(40, PBSpectrum.Height - 20)
        Dim Qui As Bitmap = New Bitmap(PBSpectrum.Width, PBSpectrum.Height)
        Dim GrD As Graphics
        Dim aPen As New Pen(Color.Black, 1)

        ' Each helper draws on the bitmap and returns it, so the layers go diagram, axes, triangle
        ' frame, monitor gamut, with the pigment dots drawn last on top.
        Qui = CromaticityDiagramBMP(Qui, CD_LeftBottomCorner, "CIE '31", Color.Black, PBsize, Nothing, False)
        Qui = AxisCDBMP(Qui, CD_LeftBottomCorner, Color.Black, PBsize)
        Qui = TriangleFrameCDBMP(Qui, CD_LeftBottomCorner, Color.Black, PBsize)
        Qui = MonitorGammutOnCDBMP(Qui, CD_LeftBottomCorner, "CIE '31", Color.Black, PBsize, Nothing)


        GrD = Graphics.FromImage(Qui)
        Dim aBrush As New SolidBrush(PM1.ColorP)
        ' Maps chromaticity to pixels as X = 40 + x·PBsize and Y = bottom − y·PBsize, minus 6 to
        ' centre a 12-pixel dot; with height 440 (PBsize 400, origin 40,420), x 0.31 and y 0.33
        ' centre the dot at 164,288. Later slots paint over earlier ones where dots coincide.
        GrD.FillEllipse(aBrush, CD_LeftBottomCorner.X + PM1.CIEColorSystems.xyY.x * PBsize - 6.0!, CD_LeftBottomCorner.Y - PM1.CIEColorSystems.xyY.y * PBsize - 6.0!, 12, 12)
        aBrush.Dispose()
        aBrush = New SolidBrush(PM2.ColorP)
        GrD.FillEllipse(aBrush, CD_LeftBottomCorner.X + PM2.CIEColorSystems.xyY.x * PBsize - 6.0!, CD_LeftBottomCorner.Y - PM2.CIEColorSystems.xyY.y * PBsize - 6.0!, 12, 12)
        aBrush.Dispose()
        aBrush = New SolidBrush(PM3.ColorP)
        GrD.FillEllipse(aBrush, CD_LeftBottomCorner.X + PM3.CIEColorSystems.xyY.x * PBsize - 6.0!, CD_LeftBottomCorner.Y - PM3.CIEColorSystems.xyY.y * PBsize - 6.0!, 12, 12)
        aBrush.Dispose()
        aBrush = New SolidBrush(PM4.ColorP)
        GrD.FillEllipse(aBrush, CD_LeftBottomCorner.X + PM4.CIEColorSystems.xyY.x * PBsize - 6.0!, CD_LeftBottomCorner.Y - PM4.CIEColorSystems.xyY.y * PBsize - 6.0!, 12, 12)
        '-------------------------------------------------------------------
        aBrush.Dispose()
        aPen.Dispose()
        GrD.Dispose()
        ' Draws straight onto the control so the new diagram appears before the click returns;
        ' later repaints come from the cache via Paint.
        GrD = PBSpectrum.CreateGraphics
        GrD.Clear(PBBackground)
        GrD.DrawImage(Qui, 0, 0)
        GrD.Dispose()
        ' The previous cache is released only once the new bitmap is ready, and never when both
        ' are the same object.
        If OffBmpSpectrum IsNot Nothing AndAlso OffBmpSpectrum IsNot Qui Then OffBmpSpectrum.Dispose()
        OffBmpSpectrum = Qui
    End Sub

    Sub ButtonMiscela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMiscela.Click
        ' Disabling the button blocks a second click during the draw; only the first progress step
        ' comes before real work, the later values just fill the bar.
        ButtonMiscela.Enabled = False
        ProgressBar1.Visible = True
        ProgressBar1.Value = 20
        '------------------------------------------------------
        DrawxyYReference()
        '-------------------------------------------------------------------
        ProgressBar1.Value = 50
        '-------------------------------------------------------------------
        ProgressBar1.Value = 75
        '-------------------------------------------------------------------
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
        ButtonMiscela.Enabled = True
        ' The mixture viewer becomes usable after a draw, and since Load calls this handler it is
        ' enabled from the start.
        ButtonVisualizzaMiscele.Enabled = True
    End Sub

    Private Sub ButtonVisualizzaMiscele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisualizzaMiscele.Click
        ' The dialog receives only the pigment names from the slot labels, not the PM records.
        Dim Qui As New frm4MixColors
        Qui.Pigm1 = lblPrimoPigmento.Text
        Qui.Pigm2 = lblSecondoPigmento.Text
        Qui.Pigm3 = lblTerzoPigmento.Text
        Qui.Pigm4 = lblQuartoPigmento.Text
        ' A form shown with ShowDialog is not disposed on closing, hence the explicit Dispose.
        Qui.ShowDialog()
        Qui.Dispose()
    End Sub

    Private Sub VSBGrey_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VSBGrey.Scroll
        ' The scroll value is used for all three RGB components, so it must stay within 0–255 or
        ' Color.FromArgb throws; 128, for example, gives mid grey.
        Dim i As Integer = VSBGrey.Value
        PBBackground = Color.FromArgb(i, i, i)
        '---------------------------------------------------------------
        Dim OffBMP As New Bitmap(OffBmpSpectrum.Width, OffBmpSpectrum.Height)
        Dim GrD As Graphics = Graphics.FromImage(OffBMP)
        GrD.Clear(PBBackground)
        GrD.DrawImage(OffBmpSpectrum, 0, 0)
        '---------------------------------------------------------------
        GrD.Dispose()
        GrD = PBSpectrum.CreateGraphics
        GrD.DrawImage(OffBMP, 0, 0)
        GrD.Dispose()
        OffBMP.Dispose()
    End Sub

    Private Sub PBSpectrum_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBSpectrum.Paint
        ' Before the first draw there is nothing cached, so the box is left as it is.
        If OffBmpSpectrum Is Nothing Then Exit Sub
        Dim g As Graphics = e.Graphics
        g.Clear(PBBackground)
        g.DrawImage(OffBmpSpectrum, 0, 0)
    End Sub

    Private Sub ButtonSaveCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCD.Click
        ' Saves the cached bitmap, so the file reflects the last ButtonMiscela draw, not slot
        ' changes made since.
        SaveImage(OffBmpSpectrum)
    End Sub

    Private Sub ButtonShowGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowGraph.Click
        Dim Qui As New frm4Graph
        ' The four slot records are passed in slot order.
        Qui.Initializefrm4Graph(PM1, PM2, PM3, PM4)
        Qui.ShowDialog()
        Qui.Dispose()
    End Sub

    Private Sub ButtonShow2Graph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow2Graph.Click
        ' The 11 mixtures of the first two pigments, under the same observer and illuminant as the
        ' slots: row n holds the first pigment at 10n %, so row 0 is the pure second pigment.
        Dim Mix As struct_KMSMix2 = GetKMS2PigmentsMixture("CIE '31", "D65", lblPrimoPigmento.Text, lblSecondoPigmento.Text)
        Dim Qui As New frm2Graph
        ' The xyzccIM entries are split into separate xcc and ycc arrays, and the colours,
        ' reflectances and LogFIM values are passed alongside them.
        Qui.Initializefrm2Graph(Mix.ColorIM, Array.ConvertAll(Mix.xyzccIM, Function(c) c.xcc), Array.ConvertAll(Mix.xyzccIM, Function(c) c.ycc), Mix.ReflIM, Mix.LogFIM)
        Qui.ShowDialog()
        Qui.Dispose()
    End Sub

End Class
