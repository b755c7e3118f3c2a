' Compares two colours, a standard and a batch, and passes their tristimulus values to
' colour-display and colour-difference dialogs. Input comes either from six typed numbers, read in
' the colour space picked by radio buttons, or from two spectrum files; both paths end by filling
' XYZSt and XYZBc. ButtonVisualizza_Click drives the work: it reads observer and illuminant, loads
' the reference white into XYZN, runs the value or file path, and only then enables the three
' display buttons. Changing the observer, illuminant or selected files disables those buttons
' again, so a display needs a fresh computation after those settings change. The difference
' settings held in CVC.ColorSpace are reset when the form opens and when it closes.
Imports CVC

Public Class frmDeltaE

#Region "VARIABILI LOCALI"

    Private OffBMP As Bitmap
    Private OffBmpIll As Bitmap
    Private OffGraph As Graphics
    Private OffGraphIll As Graphics

    Private sObs As String 'Osservatore: CIE '31, CIE '64, CIE SDO '31, CIE SDO '64
    Private sRW As String  'sorgente/illuminante

    ''' <summary>
    ''' Reference white looked up from the observer and source names; XYZN takes its tristimulus
    ''' white, which every Lab and Luv conversion uses as white point and which is passed to both
    ''' dialogs.
    ''' </summary>
    Private Ill As CVC.ReferenceWhite.struct_ReferenceWhite
    Private XYZN As CVC.ColorSpace.struct_XYZ

    '''''''''Standard'''''''''
    Private sOpenFilePathSt As String
    ''' <summary>
    ''' Raw wavelength and value arrays of the standard spectrum, copied from Fist in
    ''' PrendiStandard; the batch fields below mirror them.
    ''' </summary>
    Private WlSorgSt() As Single, SorgSt() As Single, MaxSorgSt As Single
    ''' <summary>
    ''' Standard tristimulus result, written by whichever input path ran last and read by the colour
    ''' and difference buttons.
    ''' </summary>
    Private XYZSt As CVC.ColorSpace.struct_XYZ

    '''''''''Batch'''''''''
    Private sOpenFilePathBc As String
    Private WlSorgBc() As Single, SorgBc() As Single, MaxSorgBc As Single
    Private XYZBc As CVC.ColorSpace.struct_XYZ

    '''''''''Salvataggio'''''''''
    Private sSaveFilePath As String

    '''''''''Iingresso dati''''''''''
    Private FromVal As Boolean
    ''' <summary>
    ''' Text of the chosen input radio button; CalcolaColore dispatches on it, so it must match one
    ''' of its Case strings exactly, or nothing is converted.
    ''' </summary>
    Private FromIngr As String

    ''' <summary>
    ''' Fist and Fibc keep the spectra as read from file, List and Libc the interpolated and
    ''' subsampled ones; they stay in fields so ButtonDEESpectra_Click can plot both pairs after a
    ''' file computation.
    ''' </summary>
    Private Fist, Fibc, List, Libc As DORVOVIK.Spectrum.struct_Spectrum
    Private PBDefaultColor As CVC.BMPGraphics.struct_PBColorDefault

#End Region

#Region "PROCEDURE CARICO DELLA MASCHERA"

    ''' <summary>
    ''' Sets up the defaults the value path needs: illuminant list, first observer, L*a*b* input and
    ''' sample triples.
    ''' </summary>
    Private Sub frmDeltaE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        '''''''''''''''Carico le combo box''''''''''
        CVC.CVCCommonRoutines.ComboBoxAddListRW(cmbIlluminant)             'Aggiunge la lista degli illuminanti esistenti. ATTENZIONE, in modo analogico alle funzioni che in seguito chiederanno il valore dell'illuminante in 'cmbIlluminant.Text'
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)    'Setto il primo osservatore in modo di avere un valore di default su cui lavorare. Attenzione in che modo verrà effettuata la scelta, chi usa questo form dovrà solo accedere a 'ComboBoxOsservatore.Text'

        ' Must equal the Text of RBLabstar, since the triples set by ImpostaValoriIniziali are
        ' L*a*b* values.
        FromIngr = "L*a*b*"     ' di default selezioniamo L*a*b*

        ' The difference settings live in CVC.ColorSpace rather than in this form and are read
        ' back in ButtonShowDE_Click, so resetting them here keeps earlier choices from carrying
        ' over.
        CVC.ColorSpace.ResetDESetting()

        ImpostaValoriIniziali()

    End Sub

    Private Sub frmDeltaE_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        CVC.ColorSpace.ResetDESetting()
    End Sub

#End Region

#Region "PROCEDURE INITIALIZE FROM VALUE"

    ''' <summary>
    ''' Sample triples for the standard (first row) and the batch (second row); they are read as
    ''' L*a*b*, and RBInput_CheckedChanged restores them whenever value input is selected.
    ''' </summary>
    Private Sub ImpostaValoriIniziali()
        txtPv1.Text = "28.98"
        txtSv1.Text = "14.98"
        txtTv1.Text = "-29.20"

        txtPv2.Text = "14.61"
        txtSv2.Text = "28.76"
        txtTv2.Text = "-44.44"

    End Sub

#End Region

#Region "PROCEDURE INITIALIZE FROM FILE"

    ''' <summary>
    ''' Empties both file lists and hides the calculate panel, which ControlloCMB shows again only
    ''' after a second file is added.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        cmbStandard.Items.Clear()
        cmbBatch.Items.Clear()

        PanelCalcola.Visible = False
    End Sub

    Private Sub ButtonFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFile.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each accepted file is appended to both lists, so either file can serve as standard or batch;
    ''' picking the same path twice adds it twice.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim filepath As String = OpenFileDialog1.FileName

        cmbStandard.Items.Add(filepath)
        cmbBatch.Items.Add(filepath)

        ControlloCMB()
    End Sub

    ''' <summary>
    ''' With one file both lists select it and the panel stays hidden. From the second file on, the
    ''' batch list jumps to the newest entry while the standard keeps its choice. For example,
    ''' loading A then B leaves standard A, batch B, and the panel visible.
    ''' </summary>
    Private Sub ControlloCMB()
        Dim c As Integer = cmbStandard.Items.Count

        If c = 1 Then
            cmbStandard.SelectedItem = cmbStandard.Items(0)
            cmbBatch.SelectedItem = cmbBatch.Items(0)
        End If

        If c > 1 Then
            cmbBatch.SelectedItem = cmbBatch.Items(c - 1)
            PanelCalcola.Visible = True
        End If

    End Sub

#End Region

#Region "PROCEDURE CALCOLA COLORE FROM VALUE"

    Private Sub IniziaDaValore()

        CalcolaColore()

    End Sub

    ''' <summary>
    ''' Each branch fills XYZSt and XYZBc from the two rows of text boxes. CSng can throw
    ''' InvalidCastException or OverflowException, which ButtonVisualizza_Click catches.
    ''' </summary>
    Private Sub CalcolaColore()

        Select Case FromIngr

            Case "XYZ"
                CalcolaFromXYZ()

            Case "xyY"
                CalcolaFromxyY()

            Case "L*a*b*"
                CalcolaFromLabstar()

            Case "L*u*v*"
                CalcolaFromLuvstar()

            Case "L*habCab*"
                CalcolaFromLHabCabstar()

            Case "L*huvCuv*"
                CalcolaFromLHuvCuvstar()

        End Select

    End Sub

    ''' <summary>
    ''' The typed numbers are already tristimulus values, so no observer or white point is involved.
    ''' </summary>
    Private Sub CalcolaFromXYZ()
        '''''' STANDARD ''''''''
        XYZSt.X = CSng(txtPv1.Text)
        XYZSt.Y = CSng(txtSv1.Text)
        XYZSt.Z = CSng(txtTv1.Text)

        '''''' BATCH '''''''''
        XYZBc.X = CSng(txtPv2.Text)
        XYZBc.Y = CSng(txtSv2.Text)
        XYZBc.Z = CSng(txtTv2.Text)

    End Sub

    ''' <summary>
    ''' The third box holds luminance Y, the first two the chromaticity x and y.
    ''' </summary>
    Private Sub CalcolaFromxyY()
        Dim x, y, Ylum As Single

        '''''' STANDARD ''''''''
        x = CSng(txtPv1.Text) : y = CSng(txtSv1.Text) : Ylum = CSng(txtTv1.Text)

        XYZSt = CVC.ColorSpace.ConvertxyYToXYZ(x, y, Ylum)

        '''''' BATCH '''''''''
        x = CSng(txtPv2.Text) : y = CSng(txtSv2.Text) : Ylum = CSng(txtTv2.Text)

        XYZBc = CVC.ColorSpace.ConvertxyYToXYZ(x, y, Ylum)

    End Sub

    ''' <summary>
    ''' The conversion needs the observer text and the white point XYZN, so PrendiIlluminante must
    ''' have run first, as ButtonVisualizza_Click ensures.
    ''' </summary>
    Private Sub CalcolaFromLabstar()
        Dim Lstar, astar, bstar As Single

        '''''' STANDARD ''''''''
        Lstar = CSng(txtPv1.Text) : astar = CSng(txtSv1.Text) : bstar = CSng(txtTv1.Text)

        XYZSt = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, Lstar, astar, bstar, XYZN.X, XYZN.Y, XYZN.Z)

        '''''' BATCH '''''''''
        Lstar = CSng(txtPv2.Text) : astar = CSng(txtSv2.Text) : bstar = CSng(txtTv2.Text)

        XYZBc = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, Lstar, astar, bstar, XYZN.X, XYZN.Y, XYZN.Z)

    End Sub

    ''' <summary>
    ''' The boxes hold L*, hue hab and chroma Cab* in that order, matching the labels set in
    ''' RBValIngr_CheckedChanged; the polar triple goes to L*a*b* and then to XYZ with the same
    ''' white point.
    ''' </summary>
    Private Sub CalcolaFromLHabCabstar()
        Dim L, hab, Cab As Single
        Dim vtLab As CVC.ColorSpace.struct_Labstar

        '''''' STANDARD ''''''''
        L = CSng(txtPv1.Text) : hab = CSng(txtSv1.Text) : Cab = CSng(txtTv1.Text)

        vtLab = ColorSpace.ConvertLHabCabstarToLabstar(L, hab, Cab)
        XYZSt = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, vtLab.Lstar, vtLab.astar, vtLab.bstar, XYZN.X, XYZN.Y, XYZN.Z)

        '''''' BATCH '''''''''
        L = CSng(txtPv2.Text) : hab = CSng(txtSv2.Text) : Cab = CSng(txtTv2.Text)

        vtLab = ColorSpace.ConvertLHabCabstarToLabstar(L, hab, Cab)
        XYZBc = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, vtLab.Lstar, vtLab.astar, vtLab.bstar, XYZN.X, XYZN.Y, XYZN.Z)

    End Sub

    ''' <summary>
    ''' Same as CalcolaFromLabstar but through L*u*v*, with the same observer and white point.
    ''' </summary>
    Private Sub CalcolaFromLuvstar()
        Dim Lstar, ustar, vstar As Single

        '''''' STANDARD ''''''''
        Lstar = CSng(txtPv1.Text) : ustar = CSng(txtSv1.Text) : vstar = CSng(txtTv1.Text)

        XYZSt = CVC.ColorSpace.ConvertLuvstarToXYZ(ComboBoxOsservatore.Text, Lstar, ustar, vstar, XYZN.X, XYZN.Y, XYZN.Z)

        '''''' BATCH '''''''''
        Lstar = CSng(txtPv2.Text) : ustar = CSng(txtSv2.Text) : vstar = CSng(txtTv2.Text)

        XYZBc = CVC.ColorSpace.ConvertLuvstarToXYZ(ComboBoxOsservatore.Text, Lstar, ustar, vstar, XYZN.X, XYZN.Y, XYZN.Z)

    End Sub

    ''' <summary>
    ''' The boxes hold L*, hue huv and chroma Cuv*; the polar triple becomes L*u*v* and then XYZ.
    ''' </summary>
    Private Sub CalcolaFromLHuvCuvstar()
        Dim L, huv, Cuv As Single
        Dim vtLuv As CVC.ColorSpace.struct_Luvstar

        '''''' STANDARD ''''''''
        L = CSng(txtPv1.Text) : huv = CSng(txtSv1.Text) : Cuv = CSng(txtTv1.Text)

        vtLuv = ColorSpace.ConvertLHuvCuvstarToLuvstar(L, huv, Cuv)
        XYZSt = CVC.ColorSpace.ConvertLuvstarToXYZ(ComboBoxOsservatore.Text, vtLuv.Lstar, vtLuv.ustar, vtLuv.vstar, XYZN.X, XYZN.Y, XYZN.Z)

        '''''' BATCH '''''''''
        L = CSng(txtPv2.Text) : huv = CSng(txtSv2.Text) : Cuv = CSng(txtTv2.Text)

        vtLuv = ColorSpace.ConvertLHuvCuvstarToLuvstar(L, huv, Cuv)
        XYZBc = CVC.ColorSpace.ConvertLuvstarToXYZ(ComboBoxOsservatore.Text, vtLuv.Lstar, vtLuv.ustar, vtLuv.vstar, XYZN.X, XYZN.Y, XYZN.Z)

    End Sub

#End Region

#Region "PROCEDURE CALCOLA COLORE FROM FILE"

    ''' <summary>
    ''' Identical paths show an error and compute nothing; the caller repeats the comparison to know
    ''' it must not enable the display buttons.
    ''' </summary>
    Private Sub IniziaDaFile()
        '''''''Mi prendo i nomi die file del batch e dello standart''''''''
        sOpenFilePathSt = CStr(cmbStandard.SelectedItem)
        sOpenFilePathBc = CStr(cmbBatch.SelectedItem)

        'Condizione sul controllo che il file di input sia diverso sia per standard sia batch
        If sOpenFilePathSt = sOpenFilePathBc Then
            MessageBox.Show("Standard and Batch file must be different!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        PrendiStandard()
        PrendiBatch()

    End Sub

    ''' <summary>
    ''' sObs and sRW must be set before this call; the result is shared by both input paths.
    ''' </summary>
    Private Sub PrendiIlluminante()
        '''''''''ILLUMINANTE''''''''''
        Ill = CVC.ReferenceWhite.ReferenceWhite(sObs, sRW)
        XYZN = Ill.CIEColorSystems.XYZ

    End Sub

    ''' <summary>
    ''' Reads the standard spectrum, interpolates it over a range that covers at least 360 to 780,
    ''' cuts it to 360 to 780, and integrates it to XYZ.
    ''' </summary>
    Private Sub PrendiStandard()
        '''''''''STANDARD'''''''''
        Fist = DORVOVIK.Spectrum.ReadSpectrumFromFile(sOpenFilePathSt, True)
        WlSorgSt = Fist.WaveLength
        SorgSt = Fist.Value
        MaxSorgSt = Fist.MaxValue

        ''''''' INTERPOLAZIONE LAGRANGE E ABRIDGED''''''''
        Dim wavelS, wavelE As Integer

        ' The start is the smaller of the first wavelength and 360, the end the larger of the last
        ' wavelength and 780. For example, data from 400 to 700 are interpolated from 360 to 780,
        ' and data from 380 to 830 from 360 to 830.
        If WlSorgSt(0) > 360 Then
            wavelS = 360
        Else
            wavelS = CInt(WlSorgSt(0))
        End If

        If WlSorgSt(WlSorgSt.Length - 1) > 780 Then
            wavelE = CInt(WlSorgSt(WlSorgSt.Length - 1))
        Else
            wavelE = 780
        End If

        ' The interpolated spectrum replaces the raw one for all later steps; the raw spectrum
        ' survives only in Fist for plotting.
        List = DORVOVIK.Spectrum.GetLagrangeInterpolation(WlSorgSt, SorgSt, wavelS, wavelE)


        'CONTROLLO SUBSAMPLESPECTRUM
        List = DORVOVIK.Spectrum.SubsampleSpectrum(List, 360, 780)


        ' The two branches differ only in the Boolean passed, which follows the RB400700 radio
        ' button.
        If RB400700.Checked Then

            XYZSt = CVC.Utility.XYZNSLObjectFromSpectrum(sObs, sRW, List, True)

        Else

            XYZSt = CVC.Utility.XYZNSLObjectFromSpectrum(sObs, sRW, List, False)

        End If

    End Sub

    ''' <summary>
    ''' Mirrors PrendiStandard step by step for the batch file; a change to one should be made in
    ''' the other, or standard and batch would be computed differently.
    ''' </summary>
    Private Sub PrendiBatch()
        '''''''''BATCH''''''''''
        Fibc = DORVOVIK.Spectrum.ReadSpectrumFromFile(sOpenFilePathBc, True)
        WlSorgBc = Fibc.WaveLength
        SorgBc = Fibc.Value
        MaxSorgBc = Fibc.MaxValue

        ''''''' INTERPOLAZIONE LAGRANGE E ABRIDGED'''''''
        Dim wavelS, wavelE As Integer

        If WlSorgBc(0) > 360 Then
            wavelS = 360
        Else
            wavelS = CInt(WlSorgBc(0))
        End If

        If WlSorgBc(WlSorgBc.Length - 1) > 780 Then
            wavelE = CInt(WlSorgBc(WlSorgBc.Length - 1))
        Else
            wavelE = 780
        End If

        Libc = DORVOVIK.Spectrum.GetLagrangeInterpolation(WlSorgBc, SorgBc, wavelS, wavelE)


        'CONTROLLO SUBSAMPLESPECTRUM
        Libc = DORVOVIK.Spectrum.SubsampleSpectrum(Libc, 360, 780)


        If RB400700.Checked Then

            XYZBc = CVC.Utility.XYZNSLObjectFromSpectrum(sObs, sRW, Libc, True)

        Else

            XYZBc = CVC.Utility.XYZNSLObjectFromSpectrum(sObs, sRW, Libc, False)

        End If

    End Sub

    ''' <summary>
    ''' Order matters: observer and illuminant are read, the white point is loaded, then the chosen
    ''' path computes both colours.
    ''' </summary>
    Private Sub ButtonVisualizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisualizza.Click

        sObs = ComboBoxOsservatore.Text
        sRW = cmbIlluminant.Text

        ' Must come before either path, because the value conversions read XYZN.
        PrendiIlluminante()

        If FromVal Then
            Try
                IniziaDaValore()
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                ButtonColoreSt.Enabled = False
                ButtonColoreBc.Enabled = False
                ButtonShowDE.Enabled = False
                MessageBox.Show("Please enter valid numeric values.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        Else
            IniziaDaFile()
            ' IniziaDaFile exits early on equal paths without any signal, so the comparison is
            ' repeated here to skip enabling the buttons.
            If sOpenFilePathSt = sOpenFilePathBc Then Exit Sub
        End If

        ButtonColoreSt.Enabled = True
        ButtonColoreBc.Enabled = True
        ButtonShowDE.Enabled = True
    End Sub

#End Region

#Region "VISUALIZZA COLORE CON CVCCOLOR"

    ''' <summary>
    ''' Opens a colour dialog for the standard with the observer and white point used in the last
    ''' computation.
    ''' </summary>
    Private Sub ButtonColoreSt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColoreSt.Click
        'Mostro il valore colore standard

        Dim frmColor As New frmColor

        frmColor.ShowXYZ = True
        frmColor.ShowLABLUV = True
        frmColor.Showuv = True
        frmColor.ShowLightSource = True

        frmColor.InitializefrmColor(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZSt)

        frmColor.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as ButtonColoreSt_Click but for the batch colour.
    ''' </summary>
    Private Sub ButtonColoreBc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColoreBc.Click
        'Mostro il valore colore batch

        Dim frmColor As New frmColor

        frmColor.ShowXYZ = True
        frmColor.ShowLABLUV = True
        frmColor.Showuv = True
        frmColor.ShowLightSource = True

        frmColor.InitializefrmColor(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZBc)

        frmColor.ShowDialog()
    End Sub

#End Region

#Region "VISUALIZZA LE DIFFERENZE DEI 2 COLORI CON CVCDE"

    ''' <summary>
    ''' Passes both colours and the shared difference settings to the difference dialog.
    ''' </summary>
    Private Sub ButtonShowDE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowDE.Click

        Dim frmDE As New frmDE
        Dim DESet As CVC.ColorSpace.struct_DESetting
        DESet = ColorSpace.DESetting


        ' For CIE '64 with D65 the dialog gets the names; any other pair gets the numeric white
        ' point XYZN instead.
        If sObs = "CIE '64" And sRW = "D65" Then

            frmDE.InitializefrmDE(sObs, sRW, XYZSt, XYZBc, DESet)

        Else

            frmDE.InitializefrmDE(sObs, XYZN.X, XYZN.Y, XYZN.Z, XYZSt, XYZBc, DESet)
        End If

        frmDE.ShowDialog()

    End Sub

#End Region

#Region "CONTROLLI COMBO BOX E RADIO BUTTON"

    ''' <summary>
    ''' Invalidates the computed colours, stores the new observer and refreshes the suffix labels.
    ''' </summary>
    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged

        ButtonColoreSt.Enabled = False
        ButtonColoreBc.Enabled = False
        ButtonShowDE.Enabled = False

        sObs = ComboBoxOsservatore.Text

        VisualizzaPendici()

    End Sub

    Private Sub ResettaPendici()

        pendice1.Visible = False
        pendice2.Visible = False
        pendice3.Visible = False
        pendice4.Visible = False
        pendice5.Visible = False
        pendice6.Visible = False
    End Sub

    ''' <summary>
    ''' Sets the six suffix labels from sObs: "CIE '31" hides them, "CIE '64" shows "10", "CIE SDO
    ''' '31" "SDO", "CIE SDO '64" "SDO,10". Any other text leaves Pendici False and the labels as
    ''' they were.
    ''' </summary>
    Private Sub SetPendiciCIE()
        Dim Pendici As Boolean

        Select Case sObs
            Case "CIE '31"
                Pendici = False
                ResettaPendici()
            Case "CIE '64"
                Pendici = True
                pendice1.Text = "10"
                pendice2.Text = "10"
                pendice3.Text = "10"
                pendice4.Text = "10"
                pendice5.Text = "10"
                pendice6.Text = "10"
            Case "CIE SDO '31"
                Pendici = True
                pendice1.Text = "SDO"
                pendice2.Text = "SDO"
                pendice3.Text = "SDO"
                pendice4.Text = "SDO"
                pendice5.Text = "SDO"
                pendice6.Text = "SDO"
            Case "CIE SDO '64"
                Pendici = True
                pendice1.Text = "SDO,10"
                pendice2.Text = "SDO,10"
                pendice3.Text = "SDO,10"
                pendice4.Text = "SDO,10"
                pendice5.Text = "SDO,10"
                pendice6.Text = "SDO,10"
        End Select

        If Pendici Then
            pendice1.Visible = True
            pendice2.Visible = True
            pendice3.Visible = True
            pendice4.Visible = True
            pendice5.Visible = True
            pendice6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Public entry that refreshes the suffix labels from sObs, so sObs must be set before it is
    ''' called.
    ''' </summary>
    Public Sub VisualizzaPendici()
        Dim CIE As String = ""
        Select Case sObs
            Case "CIE '31"
                CIE = "CIE '31"
            Case "CIE '64"
                CIE = "CIE '64"
            Case "CIE SDO '31"
                CIE = "CIE SDO '31"
            Case "CIE SDO '64"
                CIE = "CIE SDO '64"
        End Select

        SetPendiciCIE()

    End Sub

    ''' <summary>
    ''' Each of these handlers disables the three display buttons so they cannot show values
    ''' computed with an older illuminant or file choice.
    ''' </summary>
    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIlluminant.SelectedIndexChanged
        ButtonColoreSt.Enabled = False
        ButtonColoreBc.Enabled = False
        ButtonShowDE.Enabled = False
    End Sub

    Private Sub cmbStandard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStandard.SelectedIndexChanged
        ButtonColoreSt.Enabled = False
        ButtonColoreBc.Enabled = False
        ButtonShowDE.Enabled = False
    End Sub

    Private Sub cmbBatch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBatch.SelectedIndexChanged
        ButtonColoreSt.Enabled = False
        ButtonColoreBc.Enabled = False
        ButtonShowDE.Enabled = False
    End Sub

    ''' <summary>
    ''' Reads RBFV.Checked instead of the sender, so whichever of the two buttons raises the event,
    ''' the form ends in the state of the checked one.
    ''' </summary>
    Private Sub RBInput_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBFF.CheckedChanged, RBFV.CheckedChanged
        If RBFV.Checked Then
            FromVal = True

            GBValue.Visible = True
            GBFile.Visible = False
            PanelCalcola.Visible = True

            FromIngr = "L*a*b*"
            ' Checking RBLabstar raises RBValIngr_CheckedChanged, which sets the matching L*, a*,
            ' b* labels.
            RBLabstar.Checked = True

            ButtonDEESpectra.Visible = False

            ImpostaValoriIniziali()
        Else
            FromVal = False

            GBValue.Visible = False
            GBFile.Visible = True
            PanelCalcola.Visible = False

            ' Switching to file input starts from empty lists, so file choices from an earlier
            ' session must be loaded again.
            ButtonReset_Click(Me, e)

            ButtonDEESpectra.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The sender's Text becomes FromIngr and picks the label triple for both rows; the Case
    ''' strings here must match those in CalcolaColore.
    ''' </summary>
    Private Sub RBValIngr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxyY.CheckedChanged, RBLabstar.CheckedChanged, RBLHabCabstar.CheckedChanged, RBLHuvCuv.CheckedChanged, RBXYZ.CheckedChanged, RBLuvstar.CheckedChanged

        Dim Rb As RadioButton = CType(sender, RadioButton)
        Dim valore As String = Rb.Text

        FromIngr = valore

        Select Case valore
            Case "XYZ"
                lblPv1.Text = "X"
                lblSv1.Text = "Y"
                lblTv1.Text = "Z"

                lblPv2.Text = "X"
                lblSv2.Text = "Y"
                lblTv2.Text = "Z"
            Case "xyY"
                lblPv1.Text = "x"
                lblSv1.Text = "y"
                lblTv1.Text = "Y"

                lblPv2.Text = "x"
                lblSv2.Text = "y"
                lblTv2.Text = "Y"
            Case "L*a*b*"
                lblPv1.Text = "L*"
                lblSv1.Text = "a*"
                lblTv1.Text = "b*"

                lblPv2.Text = "L*"
                lblSv2.Text = "a*"
                lblTv2.Text = "b*"
            Case "L*u*v*"
                lblPv1.Text = "L*"
                lblSv1.Text = "u*"
                lblTv1.Text = "v*"

                lblPv2.Text = "L*"
                lblSv2.Text = "u*"
                lblTv2.Text = "v*"
            Case "L*habCab*"
                lblPv1.Text = "L*"
                lblSv1.Text = "hab"
                lblTv1.Text = "Cab*"

                lblPv2.Text = "L*"
                lblSv2.Text = "hab"
                lblTv2.Text = "Cab*"
            Case "L*huvCuv*"
                lblPv1.Text = "L*"
                lblSv1.Text = "huv"
                lblTv1.Text = "Cuv*"

                lblPv2.Text = "L*"
                lblSv2.Text = "huv"
                lblTv2.Text = "Cuv*"
        End Select
    End Sub

    ''' <summary>
    ''' Changes made here are kept in CVC.ColorSpace and read by ButtonShowDE_Click.
    ''' </summary>
    Private Sub ButtonDESetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDESetting.Click
        CVC.ColorSpace.SetupDESetting()
    End Sub

    ''' <summary>
    ''' Shows the spectrum of the illuminant now selected, which may differ from the one used in the
    ''' last computation.
    ''' </summary>
    Private Sub ButtonVisualizzaIlluminante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisualizzaIlluminante.Click
        Dim frm As New frmIlluminantSpectra

        frm.InitializefrmIlluminantSpectra(cmbIlluminant.Text)


        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Plots the raw and interpolated spectra of standard and batch from the last file computation;
    ''' index 0 is the standard and 1 the batch, matching the legend.
    ''' </summary>
    Private Sub ButtonDEESpectra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDEESpectra.Click

        ''''''''''''''DCR Specta 2001000''''''''''''

        Dim frmSpectra2001000 As frmSpectra2001000

        Dim vtSpectFile(1), vtSpectLagrangeFile(1) As DORVOVIK.Spectrum.struct_Spectrum
        Dim Legend(1) As String
        Dim maxWL As Single


        frmSpectra2001000 = New frmSpectra2001000


        vtSpectFile(0) = Fist
        vtSpectFile(1) = Fibc

        vtSpectLagrangeFile(0) = List
        vtSpectLagrangeFile(1) = Libc

        Legend(0) = "Standard"
        Legend(1) = "Batch"

        ' The same limit goes to the initializer and to SetMaxGRLabel so the graph and its label
        ' agree.
        maxWL = 100

        PBDefaultColor = New CVC.BMPGraphics.struct_PBColorDefault("frmDEE")

        frmSpectra2001000.InitializefrmSpectra2001000(vtSpectFile, PBDefaultColor.Spectrum, PBDefaultColor.outSpectrum, vtSpectLagrangeFile, PBDefaultColor.LagrangeInterpolation, Legend, maxWL, True)
        frmSpectra2001000.SetMaxGRLabel(maxWL)

        frmSpectra2001000.ShowDialog()

    End Sub

#End Region

End Class
