' Shows an 11 by 11 grid of PictureBox patches where two inks are mixed along the axes in steps of
' 10% and a third ink is held at the percentage set on SBInchiostro. Each patch's colour comes
' from the CVC.ScreenPlatePrinting routines for the chosen ink set: CEI standard, ideal, ISO paper
' types 1 to 5, or user inks. Choosing an ink set initialises that ink set's module and stores its
' reference white in RWI. ButtonMiscela_Click then colours the grid and redraws the axes. Patches
' the ink set reports as faked stay transparent; the others can be clicked to open a colour detail
' form built from the XYZ and CMY values cached in Patch.
Option Strict On
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Image

Partial Public Class frmScreenPlatePrinting
    ''' <summary>
    ''' Per-patch state cached by ColoraPicturebox so a later click can open the detail form without
    ''' recomputing. Fakedv marks a point the ink set reports as faked; such patches ignore clicks.
    ''' </summary>
    Private Structure struct_Patch
        Public Pic As PictureBox
        Public XYZv As CVC.ColorSpace.struct_XYZ
        Public CMYv As CVC.ScreenPlatePrinting.struct_CMY
        Public Fakedv As Boolean
    End Structure

    ''' <summary>
    ''' Indexed (row, column). Row 0 is drawn at the bottom and column 0 at the left, so the
    ''' ordinate value grows upward and the abscissa value grows to the right.
    ''' </summary>
    Private Patch(,) As struct_Patch
    Private sTipoInchiostro As String
    Private sIlluminante As String
    ''' <summary>
    ''' Cell size in pixels. Patch positions, label positions and the patch size restored by
    ''' SBSeparazione all rest on 40.
    ''' </summary>
    Private Const Larghezza As Integer = 40
    Private Const Altezza As Integer = 40
    ''' <summary>
    ''' Pixel origin of the grid. The grid grows right from SideX and up from SideY.
    ''' </summary>
    Private Const SideX As Integer = 50
    Private Const SideY As Integer = 450
    Private Const Gap As Integer = 0
    ''' <summary>
    ''' Serves both as the highest grid index, giving 0..10 and 11 steps of 10%, and as a 10-pixel
    ''' shift applied to patch and label positions.
    ''' </summary>
    Private Const Offset As Integer = 10
    ''' <summary>
    ''' Axis labels 0..100, filled from the designer controls by PreparaLabels so they can be
    ''' positioned in a loop.
    ''' </summary>
    Private lblx(10), lbly(10) As Label
    ''' <summary>
    ''' Reference white of the ink set chosen last. ShowPatch passes it to the detail form, and its
    ''' colour becomes the form background.
    ''' </summary>
    Private RWI As CVC.ReferenceWhite.struct_ReferenceWhite

    ''' <summary>
    ''' Axis image built once at load, at the form's size, and painted again by DisegnaAssi.
    ''' </summary>
    Private BMPAxis As Bitmap
    ''' <summary>
    ''' Stays False until load has built the grid. While it is False, RBInchiostri_CheckedChanged
    ''' skips ink initialisation for check changes raised earlier.
    ''' </summary>
    Private INIZIO As Boolean
    Private bsize As Single

    Private Sub frmScreenPlatePrinting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        ' Elimina icona in alto a sinistra
        Me.ShowIcon = False
        ' Upper bounds of 10 give 11 by 11 patches, matching the 0..100% steps.
        ReDim Patch(Offset, Offset)
        PreparaLabels()
        PreparaAssi()
        ImpostaLabels()
        ' Carica chromaticity gamut degli inchiostri standard CEI
        CVC.ScreenPlatePrinting.CEIInkSPP.InitializeCEIInkSPP()
        sTipoInchiostro = "Standard CEI"
        Me.cmbIlluminant.SelectedItem = Me.cmbIlluminant.Items.Item(5)

        ' Adjust scroll bars to better show 100
        SBInchiostro.Maximum = SBInchiostro.Maximum + SBInchiostro.LargeChange - 1
        ' With standard scroll bars, user scrolling stops at Maximum - LargeChange + 1. Widening
        ' Maximum by LargeChange - 1 on both bars lets the designed top value be reached.
        SBSeparazione.Maximum = SBSeparazione.Maximum + SBSeparazione.LargeChange - 1

        ' Prepara PictureBox
        Dim i, j As Integer
        For i = 0 To Offset
            For j = 0 To Offset
                Patch(i, j).Pic = New PictureBox
                Patch(i, j).Pic.Name = i & "-" & j
                ' Column j moves right and row i moves up. For example, i=0, j=0 lands at (60,
                ' 440) and i=10, j=10 at (460, 40) after the Offset shift.
                Dim tmpx As Integer = SideX + j * Larghezza
                Dim tmpy As Integer = SideY - i * Altezza
                Patch(i, j).Pic.Location = New Point(tmpx + Offset, tmpy - Offset)
                Patch(i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                Patch(i, j).Pic.Width = Larghezza
                Patch(i, j).Pic.Height = Altezza
                Patch(i, j).Pic.Visible = True
                ' All patches share one handler. It recovers the grid indices from the "i-j" Name
                ' set above.
                AddHandler Patch(i, j).Pic.Click, AddressOf Patch_Click
                Me.Controls.Add(Patch(i, j).Pic)
            Next j
        Next i
        ' Effettua primo disegno
        INIZIO = True
        ' INIZIO must be True before this call, otherwise the ink set would not be initialised
        ' before ColoraPicturebox asks it for colours.
        ButtonMiscela_Click(Me, e)
        DisegnaAssi()
        Me.Refresh()
    End Sub

    Private Sub frmScreenPlatePrinting_FormClosing(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the user-ink state held in the shared UserInkSPP module when the form closes.
        CVC.ScreenPlatePrinting.UserInkSPP.ResetUI()
    End Sub


    ''' <summary>
    ''' Must run before ImpostaLabels, which positions the labels through these arrays.
    ''' </summary>
    Private Sub PreparaLabels()
        ' ASCISSA
        lblx(0) = lblx0
        lblx(1) = lblx10
        lblx(2) = lblx20
        lblx(3) = lblx30
        lblx(4) = lblx40
        lblx(5) = lblx50
        lblx(6) = lblx60
        lblx(7) = lblx70
        lblx(8) = lblx80
        lblx(9) = lblx90
        lblx(10) = lblx100
        ' ORDINATA
        lbly(0) = lbly0
        lbly(1) = lbly10
        lbly(2) = lbly20
        lbly(3) = lbly30
        lbly(4) = lbly40
        lbly(5) = lbly50
        lbly(6) = lbly60
        lbly(7) = lbly70
        lbly(8) = lbly80
        lbly(9) = lbly90
        lbly(10) = lbly100
    End Sub

    ''' <summary>
    ''' Ordinate labels sit at x=10, aligned with patch rows. Abscissa labels sit at y=502, aligned
    ''' with patch columns.
    ''' </summary>
    Private Sub ImpostaLabels()
        Dim i As Integer
        Dim tmpx, tmpy As Integer
        ' ORDINATA
        For i = 0 To Offset
            tmpx = Offset
            tmpy = SideY - i * Altezza + Gap
            lbly(i).Location = New Point(tmpx, tmpy - Offset)
        Next i
        ' After the loop i is 11, so LabelY goes one row above the top patch: (60, 0).
        tmpx = SideX
        tmpy = SideY - i * Altezza + Gap
        LabelY.Location = New Point(tmpx + Offset, tmpy - Offset)

        ' ASCISSA
        Dim j As Integer
        For j = 0 To Offset
            tmpx = SideX + j * Larghezza + Gap
            tmpy = 502
            lblx(j).Location = New Point(tmpx + Offset, tmpy)
        Next j
        ' After the loop j is 11, so LabelX lands at x=500, just past the last column, which ends
        ' at 460+40.
        tmpx = SideX + j * Larghezza + Gap
        tmpy = 502
        LabelX.Location = New Point(tmpx + Offset, tmpy)
    End Sub

    ''' <summary>
    ''' The axis drawing comes from CVC.BMPGraphics.AtlasAxis on a bitmap as large as the form, so
    ''' it must run after the form size is set.
    ''' </summary>
    Private Sub PreparaAssi()
        ' PREPARA BITMAP PER DISEGNO ASSI
        BMPAxis = New Bitmap(Me.Width, Me.Height)
        Dim GraphicDati As Graphics = Graphics.FromImage(BMPAxis)
        GraphicDati.Dispose()
        BMPAxis.Dispose()
        ' Inizializza bitmap linee assi
        BMPAxis = New Bitmap(Me.Width, Me.Height)
        GraphicDati = Graphics.FromImage(BMPAxis)
        BMPAxis = CVC.BMPGraphics.AtlasAxis(BMPAxis, 50, 490, 480, 480, 11, 11, 40, 40, 0, Color.Black, False, Offset)
        GraphicDati.DrawImage(BMPAxis, 0, 0)
        GraphicDati.Dispose()
    End Sub

    ''' <summary>
    ''' Draws onto the form surface through CreateGraphics, which is not kept across repaints; the
    ''' Paint handler therefore calls this again.
    ''' </summary>
    Private Sub DisegnaAssi()
        Dim g As Graphics
        g = Me.CreateGraphics()
        g.DrawImage(BMPAxis, 0, 0)
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Options and the mix button stay disabled until every patch is recomputed, so the selection
    ''' cannot change halfway through the loop.
    ''' </summary>
    Private Sub ColoraPicturebox()
        GBOpzioni.Enabled = False
        ButtonMiscela.Enabled = False
        ProgressBar1.Visible = True

        Dim i, j As Integer
        Dim C, M, Y As Double
        Dim tmpcyan, tmpyellow, tmpmagenta As Double
        Dim tmpTerzoInch As Double

        ' Scroll value 30 becomes 0.3 for the ink not on either axis.
        tmpTerzoInch = SBInchiostro.Value / 100

        For j = 0 To Offset
            ' tmpyellow carries the column (abscissa) fraction and tmpmagenta the row (ordinate)
            ' fraction, whichever inks they are assigned to below. Example: cyan on X, magenta on
            ' Y, third ink 30, patch i=4, j=7 gives C=0.7, M=0.4, Y=0.3.
            tmpyellow = j / 10
            For i = 0 To Offset

                tmpmagenta = i / 10

                ' Abscissa = Cyan, Ordinate = Magenta
                If RBcianoX.Checked And RBmagentaY.Checked Then
                    C = tmpyellow
                    M = tmpmagenta
                    Y = tmpTerzoInch
                End If

                ' Abscissa = Magenta, Ordinate = Cyan
                If RBcianoY.Checked And RBmagentaX.Checked Then
                    M = tmpyellow
                    C = tmpmagenta
                    Y = tmpTerzoInch
                End If

                ' Abscissa = Yellow, Ordinate = Magenta
                If RBgialloX.Checked And RBmagentaY.Checked Then
                    Y = tmpyellow
                    M = tmpmagenta
                    C = tmpTerzoInch
                End If

                ' Abscissa = Magenta, Ordinate = Yellow
                If RBgialloY.Checked And RBmagentaX.Checked Then
                    M = tmpyellow
                    Y = tmpmagenta
                    C = tmpTerzoInch
                End If

                ' Abscissa = Yellow, Ordinate = Cyan
                If RBgialloX.Checked And RBcianoY.Checked Then
                    Y = tmpyellow
                    C = tmpmagenta
                    M = tmpTerzoInch
                End If

                ' Abscissa = Cyan, Ordinate = Yellow
                If RBgialloY.Checked And RBcianoX.Checked Then
                    C = tmpyellow
                    Y = tmpmagenta
                    M = tmpTerzoInch
                End If

      
                ' Cursor and border are reset on every pass, so a patch that was in gamut before
                ' and is now faked loses its hand cursor.
                Patch(i, j).Pic.Cursor = Cursors.Default

                Dim stmp As CVC.ScreenPlatePrinting.struct_ScreenPlatePrinting

                ' The ink-set branch here must match the one initialised in
                ' RBInchiostri_CheckedChanged, since each Get routine works on its own module's
                ' loaded inks.
                If RBInchiostriStandard.Checked Then
                    ' Trova colore del punto riprodotto con inchiostri standard CEI
                    stmp = CVC.ScreenPlatePrinting.CEIInkSPP.GetCEIInksSPP(CSng(C), CSng(M), CSng(Y))

                ElseIf RBInchiostriIdeali.Checked Then
                    ' Trova colore del punto riprodotto con inchiostri ideali
                    stmp = CVC.ScreenPlatePrinting.IdealInkSPP.GetIdealInksSPP(CSng(C), CSng(M), CSng(Y))

                ElseIf RBInkISO1.Checked Or RBInkISO2.Checked Or RBInkISO3.Checked Or _
                        RBInkISO4.Checked Or RBInkISO5.Checked Then
                    ' Trova colore del punto riprodotto con inchiostri ISO
                    stmp = CVC.ScreenPlatePrinting.ISOInkSPP.GetISOInksSPP(CSng(C), CSng(M), CSng(Y))

                ElseIf RBInkPersonal.Checked Then
                    ' Trova colore del punto riprodotto con inchiostri utente
                    stmp = CVC.ScreenPlatePrinting.UserInkSPP.GetUserInksSPP(CSng(C), CSng(M), CSng(Y))

                End If

                ' Cached for Patch_Click and ShowPatch.
                Patch(i, j).XYZv = stmp.CIEColorSystems.XYZ
                Patch(i, j).Fakedv = stmp.FakedIM
                Patch(i, j).CMYv = stmp.CMYIM

                ' Cambia aspetto pictureboxes in base ai valori attribuiti
                If stmp.FakedIM Then
                    ' Il punto e' "fuori" dallo spazio dei colori, mostra contorno
                    Patch(i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                    Patch(i, j).Pic.BackColor = Color.Transparent
                Else
                    ' Il punto e' "dentro" il gamut dei colori, mostra colore come sfondo
                    Patch(i, j).Pic.BorderStyle = BorderStyle.None
                    Patch(i, j).Pic.BackColor = stmp.ColorIM
                    Patch(i, j).Pic.Cursor = cursors.Hand
                End If
            Next i
            ' After the inner loop i equals 11, so the bar advances by 11 per column; j=10 gives
            ' 110.
            ProgressBar1.Value = j * i
        Next j

        ' Refresh also fires Paint, which redraws the axes over the form surface.
        Me.Refresh()
        GBOpzioni.Enabled = True
        ButtonMiscela.Enabled = True
        ProgressBar1.Visible = False
    End Sub


    ''' <summary>
    ''' Keeps the two axes on different inks: the ordinate button for the chosen abscissa ink is
    ''' disabled. If it was checked, the ordinate moves on (cyan to yellow, yellow to magenta,
    ''' magenta to cyan). Both the unchecked and the newly checked button raise this event, so it
    ''' runs twice per change. The grid itself is only recoloured by ButtonMiscela.
    ''' </summary>
    Private Sub RadioButtonX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmagentaX.CheckedChanged, RBgialloX.CheckedChanged, RBcianoX.CheckedChanged
        ' Ordinate must differ from abscissa
        RBcianoY.Enabled = True
        RBgialloY.Enabled = True
        RBmagentaY.Enabled = True

        If RBcianoX.Checked Then
            LabelX.Text = "Cyan"
            RBcianoY.Enabled = False
            If RBcianoY.Checked Then
                RBgialloY.Checked = True
            End If
        End If

        If RBgialloX.Checked Then
            LabelX.Text = "Yellow"
            RBgialloY.Enabled = False
            If RBgialloY.Checked Then
                RBmagentaY.Checked = True
            End If
        End If

        If RBmagentaX.Checked Then
            LabelX.Text = "Magenta"
            RBmagentaY.Enabled = False
            If RBmagentaY.Checked Then
                RBcianoY.Checked = True
            End If
        End If

        ' Reinitialises the current ink set and relabels the third ink. Patches keep their old
        ' colours until the mix button is pressed.
        RBInchiostri_CheckedChanged(Me, e)
        CalcolaTerzoInchiostro()
    End Sub

    ''' <summary>
    ''' Only updates the label. Distinct axes are enforced from the abscissa side, which disables
    ''' the matching ordinate button.
    ''' </summary>
    Private Sub RadioButtonY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmagentaY.CheckedChanged, RBgialloY.CheckedChanged, RBcianoY.CheckedChanged
        If RBcianoY.Checked Then
            LabelY.Text = "Cyan"
        End If
        If RBgialloY.Checked Then
            LabelY.Text = "Yellow"
        End If
        If RBmagentaY.Checked Then
            LabelY.Text = "Magenta"
        End If

        RBInchiostri_CheckedChanged(Me, e)
        CalcolaTerzoInchiostro()
    End Sub

    ''' <summary>
    ''' Names the ink on neither axis, the same one ColoraPicturebox sets from SBInchiostro.
    ''' </summary>
    Private Sub CalcolaTerzoInchiostro()
        ' Riconoscimento terzo inchiostro
        ' Abscissa = Cyan, Ordinate = Magenta
        If RBcianoX.Checked And RBmagentaY.Checked Then
            lblTerzoInk.Text = "% Yellow ="
        End If

        ' Abscissa = Magenta, Ordinate = Cyan
        If RBcianoY.Checked And RBmagentaX.Checked Then
            lblTerzoInk.Text = "% Yellow ="
        End If

        ' Abscissa = Yellow, Ordinate = Magenta
        If RBgialloX.Checked And RBmagentaY.Checked Then
            lblTerzoInk.Text = "% Cyan ="
        End If

        ' Abscissa = Magenta, Ordinate = Yellow
        If RBgialloY.Checked And RBmagentaX.Checked Then
            lblTerzoInk.Text = "% Cyan ="
        End If

        ' Abscissa = Yellow, Ordinate = Cyan
        If RBgialloX.Checked And RBcianoY.Checked Then
            lblTerzoInk.Text = "% Magenta ="
        End If

        ' Abscissa = Cyan, Ordinate = Yellow
        If RBgialloY.Checked And RBcianoX.Checked Then
            lblTerzoInk.Text = "% Magenta ="
        End If
    End Sub


    ''' <summary>
    ''' Loads the chosen ink set into its shared module and adopts its reference white. The
    ''' illuminant is fixed for CEI (D65) and ISO (D50), picked from cmbIlluminant for ideal inks,
    ''' and left to the user-ink module for user inks.
    ''' </summary>
    Private Sub RBInchiostri_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBInchiostriIdeali.CheckedChanged, RBInchiostriStandard.CheckedChanged, _
        RBInkISO1.CheckedChanged, RBInkISO2.CheckedChanged, RBInkISO3.CheckedChanged, RBInkISO4.CheckedChanged, _
        RBInkISO5.CheckedChanged, RBInkPersonal.CheckedChanged
        ' Reinizializza inchiostri SPP
        If Not INIZIO Then Exit Sub
        lblOsservatore.Visible = True
        ButtonUIEdit.Visible = False

        If RBInchiostriStandard.Checked Then
            GBIlluminante.Visible = False
            lblStandardIll.Visible = True
            ' Carica chromaticity gamut degli inchiostri standard CEI
            sTipoInchiostro = "CEI standard"
            sIlluminante = "D65"
            lblStandardIll.Text = sIlluminante
            ButtonUIEdit.Visible = False
            RWI = CVC.ScreenPlatePrinting.CEIInkSPP.CEIReferenceWhite
            Me.BackColor = RWI.ColorRW
        ElseIf RBInchiostriIdeali.Checked Then
            GBIlluminante.Visible = True
            lblStandardIll.Visible = False
            sTipoInchiostro = "Ideal"
            sIlluminante = Me.cmbIlluminant.Text
            ' Ricalcola inchiostri ideali
            ButtonUIEdit.Visible = False
            ' Ideal inks are rebuilt from the combo text on every call, so changing the illuminant
            ' takes effect at the next mix.
            CVC.ScreenPlatePrinting.IdealInkSPP.InitializeIdealInkSPP(Me.cmbIlluminant.Text)
            RWI = CVC.ScreenPlatePrinting.IdealInkSPP.IdealReferenceWhite
            Me.BackColor = RWI.ColorRW

        ElseIf RBInkISO1.Checked Then
            GBIlluminante.Visible = False
            lblStandardIll.Visible = True
            sTipoInchiostro = "Offset lithographic on paper type 1"
            sIlluminante = "D50"
            lblStandardIll.Text = sIlluminante
            ButtonUIEdit.Visible = False
            CVC.ScreenPlatePrinting.ISOInkSPP.InitializeISOInkSPP(1)
            RWI = CVC.ScreenPlatePrinting.ISOInkSPP.ISOReferenceWhite
            Me.BackColor = RWI.ColorRW
        ElseIf RBInkISO2.Checked Then
            GBIlluminante.Visible = False
            lblStandardIll.Visible = True
            sTipoInchiostro = "Offset lithographic on paper type 2"
            sIlluminante = "D50"
            lblStandardIll.Text = sIlluminante
            ButtonUIEdit.Visible = False
            CVC.ScreenPlatePrinting.ISOInkSPP.InitializeISOInkSPP(2)
            RWI = CVC.ScreenPlatePrinting.ISOInkSPP.ISOReferenceWhite
            Me.BackColor = RWI.ColorRW
        ElseIf RBInkISO3.Checked Then
            GBIlluminante.Visible = False
            lblStandardIll.Visible = True
            sTipoInchiostro = "Offset lithographic on paper type 3"
            sIlluminante = "D50"
            lblStandardIll.Text = sIlluminante
            ButtonUIEdit.Visible = False
            CVC.ScreenPlatePrinting.ISOInkSPP.InitializeISOInkSPP(3)
            RWI = CVC.ScreenPlatePrinting.ISOInkSPP.ISOReferenceWhite
            Me.BackColor = RWI.ColorRW
        ElseIf RBInkISO4.Checked Then
            GBIlluminante.Visible = False
            lblStandardIll.Visible = True
            sTipoInchiostro = "Offset lithographic on paper type 4"
            sIlluminante = "D50"
            lblStandardIll.Text = sIlluminante
            ButtonUIEdit.Visible = False
            CVC.ScreenPlatePrinting.ISOInkSPP.InitializeISOInkSPP(4)
            RWI = CVC.ScreenPlatePrinting.ISOInkSPP.ISOReferenceWhite
            Me.BackColor = RWI.ColorRW
        ElseIf RBInkISO5.Checked Then
            GBIlluminante.Visible = False
            lblStandardIll.Visible = True
            sTipoInchiostro = "Offset lithographic on paper type 5"
            sIlluminante = "D50"
            lblStandardIll.Text = sIlluminante
            ButtonUIEdit.Visible = False
            CVC.ScreenPlatePrinting.ISOInkSPP.InitializeISOInkSPP(5)
            RWI = CVC.ScreenPlatePrinting.ISOInkSPP.ISOReferenceWhite
            Me.BackColor = RWI.ColorRW
        ElseIf RBInkPersonal.Checked Then
            ' User inks carry their own observer and illuminant, so the fixed labels and the
            ' illuminant group are hidden and the editor button is shown.
            lblOsservatore.Visible = False
            ButtonUIEdit.Visible = True
            GBIlluminante.Visible = False
            lblStandardIll.Visible = False
            sTipoInchiostro = "User Ink"
            CVC.ScreenPlatePrinting.UserInkSPP.InitializeUserInkSPP()
            RWI = CVC.ScreenPlatePrinting.UserInkSPP.UserReferenceWhite
            Me.BackColor = RWI.ColorRW
        End If
    End Sub

    ''' <summary>
    ''' Only the label follows the bar. The value is read at the next ColoraPicturebox run.
    ''' </summary>
    Private Sub ScrollBarinchiostro_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBInchiostro.Scroll
        LabelInchiostro.Text = CStr(SBInchiostro.Value)
    End Sub

    Private Sub SBSeparazione_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBSeparazione.Scroll
        Dim i, j As Integer
        For i = 0 To Offset
            For j = 0 To Offset
                ' Shrinks each patch by the scroll value while keeping its top-left corner, so the
                ' gaps open on the right and bottom edges. A value of 10 gives 30 by 30 patches.
                Patch(i, j).Pic.Height = 40 - SBSeparazione.Value
                Patch(i, j).Pic.Width = 40 - SBSeparazione.Value
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Order matters: the ink set is initialised first, then patches are coloured, then the axes
    ''' are redrawn over the form.
    ''' </summary>
    Private Sub ButtonMiscela_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMiscela.Click
        RBInchiostri_CheckedChanged(Me, e)
        ColoraPicturebox()
        DisegnaAssi()
    End Sub

    ''' <summary>
    ''' Opens the gamut form modally for the ink set currently checked and disposes of it once that
    ''' form closes.
    ''' </summary>
    Private Sub ButtonGamut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGamut.Click
        Dim frm As New frmSPPGamut
        If RBInchiostriStandard.Checked Then
            frm.InitializefrmSPPGamut("Standard CEI", "CIE '31", "D65", CVC.ScreenPlatePrinting.CEIInkSPP.CEIInkColorSet)
        ElseIf RBInchiostriIdeali.Checked Then
            frm.InitializefrmSPPGamut("Ideal", "CIE '31", Me.cmbIlluminant.Text, CVC.ScreenPlatePrinting.IdealInkSPP.IdealInkColorSet)
        ElseIf RBInkISO1.Checked Then
            frm.InitializefrmSPPGamut("Offset lithographic on paper type 1", "CIE '31", "D50", CVC.ScreenPlatePrinting.ISOInkSPP.ISOInkColorSet)
        ElseIf RBInkISO2.Checked Then
            frm.InitializefrmSPPGamut("Offset lithographic on paper type 2", "CIE '31", "D50", CVC.ScreenPlatePrinting.ISOInkSPP.ISOInkColorSet)
        ElseIf RBInkISO3.Checked Then
            frm.InitializefrmSPPGamut("Offset lithographic on paper type 3", "CIE '31", "D50", CVC.ScreenPlatePrinting.ISOInkSPP.ISOInkColorSet)
        ElseIf RBInkISO4.Checked Then
            frm.InitializefrmSPPGamut("Offset lithographic on paper type 4", "CIE '31", "D50", CVC.ScreenPlatePrinting.ISOInkSPP.ISOInkColorSet)
        ElseIf RBInkISO5.Checked Then
            frm.InitializefrmSPPGamut("Offset lithographic on paper type 5", "CIE '31", "D50", CVC.ScreenPlatePrinting.ISOInkSPP.ISOInkColorSet)
        ElseIf RBInkPersonal.Checked Then
            ' User inks supply their own observer and illuminant from UserInkSPP.UI instead of the
            ' fixed "CIE '31" and D50/D65 values.
            frm.InitializefrmSPPGamut("User inks", CVC.ScreenPlatePrinting.UserInkSPP.UI.sObs, CVC.ScreenPlatePrinting.UserInkSPP.UI.sIll, CVC.ScreenPlatePrinting.UserInkSPP.UserInkColorSet)
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Parses the sender's Name "row-column" back into indices.
    ''' </summary>
    Private Sub Patch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Determina quale Label e' stata cliccata
        Dim Caption As String = DirectCast(sender, PictureBox).Name
        ' Cerca diagonale
        Dim Lung As Integer = Caption.Length
        Dim a As String
        Dim sx, sy As String
        sx = ""
        sy = ""
        a = ""

        Dim i As Integer = 0
        While a <> "-"
            a = Caption.Substring(i, 1)
            sx = sx & a
            i += 1
        End While
        ' sx still ends with the dash and i points just past it. For "10-3", sx becomes "10-", i
        ' is 3, and this leaves "10".
        sx = sx.Substring(0, i - 1)

        Dim x As Integer = CInt(sx)

        ' Everything after the dash is the column index; "10-3" gives 3.
        For j As Integer = i To Lung - 1
            sy = sy & Caption.Substring(j, 1)
        Next j
        Dim y As Integer = CInt(sy)

        ' Faked patches keep a click handler but open nothing.
        If Not Patch(x, y).Fakedv Then ShowPatch(x, y)
    End Sub

    ''' <summary>
    ''' Opens a non-modal detail form, so several patches can be inspected side by side. It shows
    ''' the cached XYZ and CMY values together with RWI as set by the most recent ink-set selection.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)
        ' Il punto selezionato e' di quelli "accettabili"
        Dim xyztmp As CVC.ColorSpace.struct_XYZ = Patch(i, j).XYZv
        Dim frm As New CVC.frmColor
        frm.ShowXYZ = True
        frm.ShowLABLUV = True
        frm.Showuv = True
        frm.ShowLightSource = True
        frm.WriteCMY(Patch(i, j).CMYv.Cyan, Patch(i, j).CMYv.Magenta, Patch(i, j).CMYv.Yellow)
        frm.InitializefrmColor("CIE '31", RWI, xyztmp)
        frm.Show()
    End Sub

    ''' <summary>
    ''' Needed because DisegnaAssi draws directly on the form, and any repaint would otherwise erase
    ''' the axes.
    ''' </summary>
    Private Sub frmScreenPlatePrinting_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        DisegnaAssi()
    End Sub

    ''' <summary>
    ''' Hands the current UserInkSPP.UI record to the user-ink editor and waits for it to close.
    ''' Patches only pick up edited inks at the next mix.
    ''' </summary>
    Private Sub ButtonUIEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUIEdit.Click
        ' Crea nuovo inchiostro utente
        Dim uitmp As CVC.ScreenPlatePrinting.UserInkSPP.struct_UserInk = CVC.ScreenPlatePrinting.UserInkSPP.UI
        Dim frm As New CVC.frmUserInks
        frm.InitializeUserInks(uitmp)
        frm.ShowDialog()
        frm.Dispose()
    End Sub


End Class
