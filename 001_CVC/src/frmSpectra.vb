''' <summary>
''' Shows one of four spectral data sets in the PBSpectra box and lets the user save it: an
''' illuminant spectrum, a set of colour-matching functions, 10 nm weights built from a
''' colour-matching set and an illuminant, or a spectrum held in FileSpectrum. FromIngr holds the
''' mode set by the radio buttons. ButtonVisualizza_Click runs that mode's Calcola method, which
''' fills the data, sets lblMaxSpectra and calls the matching Visualizza method. Each Visualizza
''' renders into OffBMP, which PBSpectra_Paint copies to the screen, so a change of background
''' colour only redraws and does not recompute. SaveFileDialog1_FileOk writes the data of modes 1 to
''' 3, and a mode change shows nothing new until ButtonVisualizza is clicked.
''' </summary>
Public Class frmSpectra

    ''' <summary>
    ''' Stays False until Load ends, so RBScelta_CheckedChanged ignores the radio changes raised
    ''' while the form is being built.
    ''' </summary>
    Dim INIZIO As Boolean
    '
    Dim Ill As struct_ReferenceWhite

    Dim CMF As struct_CMF

    ''' <summary>
    ''' Products of a 1 nm colour-matching curve and the illuminant, indexed directly by wavelength
    ''' in nm. R100 reads indices 341 to 800, but only 350 to 780 are ever written, so the rest stay
    ''' zero.
    ''' </summary>
    Dim CMFS(830) As Single
    Dim P(13) As Single
    Dim PP(4, 43) As Single
    Dim Prid(43) As Single
    ''' <summary>
    ''' XCMF, YCMF, ZCMF and S are indexed by wavelength in nm and are filled by CalcolaWeightedCMF.
    ''' </summary>
    Dim XCMF(830) As Single
    Dim YCMF(830) As Single
    Dim ZCMF(830) As Single
    Dim S(830) As Single
    ''' <summary>
    ''' STP is the 10 nm spacing of the weight grid, and R100 depends on it. SSTEP is the row stride
    ''' for SaveWCMF: 1 writes every row and 2 writes every other row.
    ''' </summary>
    Dim STP As Integer
    Dim WL10(42) As Integer
    Dim WL1(420) As Integer
    Dim WCMF As struct_CMF
    Dim SSTEP As Integer
    ''' <summary>
    ''' The largest weight or interpolated value, passed to CMFBMP as the vertical scale.
    ''' </summary>
    Dim MaxWB As Single
    Dim WCMFLI(2) As struct_Spectrum
    Dim MaxSpectra As Single
    Dim OffBMP As Bitmap
    Dim OffGraph As Graphics
    ''' <summary>
    ''' Holds 1 for illuminant, 2 for colour-matching functions, 3 for weighted functions and 4 for
    ''' the file spectrum. It is a String but is assigned and compared as a number.
    ''' </summary>
    Dim FromIngr As String
    Dim sSourceType As String
    Dim CDLRW As struct_Spectrum
    Dim CDLRWLI As struct_Spectrum
    Dim SorgFile As struct_Spectrum
    Dim SorgLI As struct_Spectrum
    Dim WlSorg() As Single
    Dim Sorg() As Single
    Dim MaxSorg As Single
    ''' <summary>
    ''' BGC is the background colour. MWL is the colour of lines and text drawn on it.
    ''' </summary>
    Dim BGC As Color
    Dim MWL As Color

    Dim sOpenFileName As String
    Dim sSaveFileName As String
    Dim sSaveFilePathIm As String
    '------------------------------------------------------------
    Private Sub frmSpectra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        AdjustForm(Me)

        Me.ShowIcon = False

        PlaceLabels()

        ComboBoxAddListRW(Me.cmbIlluminant)

        Dim ii As Integer
        Dim jj As Integer
        Dim iII As Integer
        ' The loop stops at Length - 2, so the last entry of ListReferenceWhite is not offered in
        ' ComboBoxIllWcmf.
        ii = ListReferenceWhite.Length
        For iII = 0 To ii - 2
            Me.ComboBoxIllWcmf.Items.Add(ListRW.NameRW(iII))
        Next iII

        Me.ComboBoxOsservatore.SelectedItem = Me.ComboBoxOsservatore.Items(0)

        ' The default weighting illuminant is the sixth item of cmbIlluminant's list.
        Me.ComboBoxIllWcmf.SelectedItem = Me.cmbIlluminant.Items(5)
        Me.ComboBoxOssWcmf.SelectedItem = Me.ComboBoxOsservatore.Items(0)
        '
        AddHandler Me.PBSpectra.Paint, AddressOf Me.PBSpectra_Paint
        '
        STP = 10 'nm
        SSTEP = 1 'nm
        ' WL10 becomes 360, 370, ..., 780, the 43 wavelengths of the WCMF grid.
        For jj = 0 To 42
            WL10(jj) = 360 + STP * jj
        Next
        '
        For jj = 0 To 420
            WL1(jj) = 360 + jj
        Next


        ' The form starts in illuminant mode and draws that spectrum at once.
        FromIngr = 1
        INIZIO = True
        ButtonVisualizza_Click(Me, e)

    End Sub
    Private Sub PlaceLabels()
        Dim LabelWaveLength As Integer
        Dim Px1nm As Single
        Dim InitialPos As New Point
        ' Pixels per nm across the 420 nm span from 360 to 780.
        Px1nm = PBSpectra.Width / 420

        LabelWaveLength = 780
        InitialPos.Y = PBSpectra.Location.Y + PBSpectra.Height + 4

        ' Each x is measured back from the right edge, which stands for 780 nm. With a width of
        ' 840, Px1nm is 2, so lbl500 sits at 840 - 280*2 = 280.
        InitialPos.X = PBSpectra.Width - (LabelWaveLength - 400) * Px1nm
        lbl400.Location = New Point(InitialPos.X, InitialPos.Y)
        InitialPos.X = PBSpectra.Width - (LabelWaveLength - 500) * Px1nm
        lbl500.Location = New Point(InitialPos.X, InitialPos.Y)
        InitialPos.X = PBSpectra.Width - (LabelWaveLength - 600) * Px1nm
        lbl600.Location = New Point(InitialPos.X, InitialPos.Y)
        InitialPos.X = PBSpectra.Width - (LabelWaveLength - 700) * Px1nm
        lbl700.Location = New Point(InitialPos.X, InitialPos.Y)

        InitialPos.X = PBSpectra.Width - (LabelWaveLength - 360) * Px1nm
        ' The end labels are moved inward so they stay inside the form.
        lbl360.Location = New Point(InitialPos.X + 10, InitialPos.Y)
        InitialPos.X = PBSpectra.Width - (LabelWaveLength - 780) * Px1nm
        lbl780.Location = New Point(InitialPos.X - 40, InitialPos.Y)


    End Sub

    Private Sub ButtonVisualizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisualizza.Click

        If FromIngr = 1 Then
            CalcolaIlluminante(cmbIlluminant.Text)
        ElseIf FromIngr = 2 Then
            CalcolaCMF(ComboBoxOsservatore.Text)
        ElseIf FromIngr = 3 Then
            CalcolaWeightedCMF(ComboBoxOssWcmf.Text, ComboBoxIllWcmf.Text)
        ElseIf FromIngr = 4 Then
            CalcolaFile()
        End If

    End Sub
    Private Sub CalcolaIlluminante(ByVal sIll As String)

        ' The illuminant is always fetched for "CIE '31", whatever ComboBoxOsservatore shows.
        Ill = ReferenceWhite.ReferenceWhite("CIE '31", sIll)

        lblMaxSpectra.Text = Ill.Spectrum.MaxValue

        VisualizzaIlluminante(sIll)

    End Sub
    Private Sub VisualizzaIlluminante(ByVal sIll As String)

        OffBMP = New Bitmap(PBSpectra.Width, PBSpectra.Height)
        OffBMP = ReferenceWhiteBMP(OffBMP, sIll, MWL)

        ' Drawing through CreateGraphics is lost on the next repaint (under Mono at once), so the
        ' box is also invalidated and PBSpectra_Paint redraws it from OffBMP.
        OffGraph = PBSpectra.CreateGraphics
        OffGraph.Clear(BGC)
        OffGraph.DrawImage(OffBMP, 0, 0)
        PBSpectra.Invalidate()

    End Sub
    Private Sub CalcolaCMF(ByVal sObs As String)

        Dim CMFtemp As Single

        ' Display names are mapped to CMFCC keys, and any other name is passed on unchanged.
        Select Case sObs
            Case "VOS"
                sObs = "VOS XYZ"
            Case "FUND CIE"
                sObs = "SS2 XYZ"
            Case "FUND CIE 10°"
                sObs = "SS10 XYZ"
            Case Else
        End Select

        CMF = CMFCC.CMF(sObs)

        ' The maximum starts at 0, so the label never shows a negative value.
        CMFtemp = 0
        If CMF.MaxXcmf > CMFtemp Then CMFtemp = CMF.MaxXcmf
        If CMF.MaxYcmf > CMFtemp Then CMFtemp = CMF.MaxYcmf
        If CMF.MaxZcmf > CMFtemp Then CMFtemp = CMF.MaxZcmf

        lblMaxSpectra.Text = CMFtemp

        VisualizzaCMF(sObs)

    End Sub
    Private Sub VisualizzaCMF(ByVal sObs As String)

        OffBMP = New Bitmap(PBSpectra.Width, PBSpectra.Height)
        OffBMP = CMFBMP(OffBMP, sObs, False, MWL, 10, MWL)
        OffGraph = PBSpectra.CreateGraphics
        OffGraph.Clear(BGC)
        OffGraph.DrawImage(OffBMP, 0, 0)
        PBSpectra.Invalidate()

    End Sub
    Private Sub CalcolaWeightedCMF(ByVal sObs As String, ByVal sIll As String)

        Dim CMFtemp As struct_CMF
        Dim IlluminantTemp As struct_ReferenceWhite

        Dim Ni As Integer
        Dim i As Integer

        Dim wlL As Integer
        Dim j As Integer
        Dim DATATEMP As Single
        Dim Y10() As Single

        CMFtemp = CMFCC.CMF(sObs)
        IlluminantTemp = ReferenceWhite.ReferenceWhite(sObs, sIll)

        Ni = IlluminantTemp.Spectrum.WaveLength.Length

        ' The loop counts illuminant entries but reads CMF wavelengths at the same index, so both
        ' tables must list the same wavelengths in the same order.
        For i = 0 To Ni - 1
            wlL = CMFtemp.WaveLength(i)
            XCMF(wlL) = CMFtemp.Xcmf(i)
            YCMF(wlL) = CMFtemp.Ycmf(i)
            ZCMF(wlL) = CMFtemp.Zcmf(i)
            S(wlL) = IlluminantTemp.Spectrum.Value(i)
        Next i

        WCMF = New struct_CMF(43)
        WCMF.WaveLength = WL10.Clone
        WCMF.WaveStep = 10

        ' DATATEMP is the sum of y*S over 350 to 780. Dividing by it makes the 1 nm Y products sum
        ' to 100. X and Z reuse the same divisor, so they keep their proportion to Y.
        DATATEMP = 0
        For j = 350 To 780
            CMFS(j) = YCMF(j) * S(j)
        Next j

        For j = 350 To 780
            DATATEMP = DATATEMP + CMFS(j)
        Next j

        For j = 350 To 780
            CMFS(j) = CMFS(j) * 100 / DATATEMP
        Next j
        '
        '
        Y10 = R100().Clone
        '
        '
        For j = 0 To 42
            ' Prid index 1 stands for 360 nm, so grid point j is taken from Y10(j+1).
            WCMF.Ycmf(j) = Y10(j + 1)
        Next

        For j = 350 To 780
            CMFS(j) = XCMF(j) * S(j) * 100 / DATATEMP
        Next j
        '
        Y10 = R100().Clone
        '
        For j = 0 To 42
            WCMF.Xcmf(j) = Y10(j + 1)
        Next
        '
        For j = 350 To 780
            CMFS(j) = ZCMF(j) * S(j) * 100 / DATATEMP
        Next j
        '
        Y10 = R100().Clone
        '
        For j = 0 To 42
            WCMF.Zcmf(j) = Y10(j + 1)
        Next

        Dim wlN As Integer
        Dim MaxXcmf As Single
        Dim MaxYcmf As Single
        Dim MaxZcmf As Single
        Dim ColX As Single
        Dim ColY As Single
        Dim ColZ As Single

        ' Each channel maximum starts at zero, as locals are zero on entry.
        wlN = WCMF.Xcmf.Length
        For i = 0 To wlN - 1
            ColX = WCMF.Xcmf(i)
            If ColX > MaxXcmf Then MaxXcmf = ColX
            ColY = WCMF.Ycmf(i)
            If ColY > MaxYcmf Then MaxYcmf = ColY
            ColZ = WCMF.Zcmf(i)
            If ColZ > MaxZcmf Then MaxZcmf = ColZ
        Next i

        WCMF.MaxXcmf = MaxXcmf
        WCMF.MaxYcmf = MaxYcmf
        WCMF.MaxZcmf = MaxZcmf

        MaxWB = 0
        If WCMF.MaxXcmf > MaxWB Then MaxWB = WCMF.MaxXcmf
        If WCMF.MaxYcmf > MaxWB Then MaxWB = WCMF.MaxYcmf
        If WCMF.MaxZcmf > MaxWB Then MaxWB = WCMF.MaxZcmf


        ' These Lagrange curves through the 43 points from 360 to 780 are used for drawing. MaxWB
        ' also covers any overshoot between the points.
        WCMFLI(0) = GetLagrangeInterpolation(ConvertFIntegerToSingle(WCMF.WaveLength), WCMF.Xcmf, 360, 780)
        WCMFLI(1) = GetLagrangeInterpolation(ConvertFIntegerToSingle(WCMF.WaveLength), WCMF.Ycmf, 360, 780)
        WCMFLI(2) = GetLagrangeInterpolation(ConvertFIntegerToSingle(WCMF.WaveLength), WCMF.Zcmf, 360, 780)

        If WCMFLI(0).MaxValue > MaxWB Then MaxWB = WCMFLI(0).MaxValue
        If WCMFLI(1).MaxValue > MaxWB Then MaxWB = WCMFLI(1).MaxValue
        If WCMFLI(2).MaxValue > MaxWB Then MaxWB = WCMFLI(2).MaxValue

        lblMaxSpectra.Text = MaxWB

        VisualizzaWeightedCMF()

    End Sub

    ''' <summary>
    ''' Turns the 1 nm curve in CMFS into 43 weights on the 10 nm grid. The 1 nm values of each 10
    ''' nm interval are shared among the four surrounding nodes in proportion to the cubic Lagrange
    ''' basis at each wavelength. It returns the Prid field itself, so callers clone it before the
    ''' next call overwrites it.
    ''' </summary>
    Private Function R100() As Single()
        '
        Dim A1(50) As Single
        Dim Y103(50) As Single
        Dim A2(50) As Single
        Dim Y104(50) As Single
        Dim A3(50) As Single
        Dim Y105(50) As Single
        Dim A4(50) As Single
        Dim Y106(50) As Single
        '
        Dim a1Barra As Single
        Dim a2Barra As Single
        Dim a3Barra As Single
        Dim a4Barra As Single
        '
        Dim LL As Integer
        Dim N As Integer
        Dim N2 As Integer
        Dim jj As Integer
        '
        Dim X1 As Integer
        Dim X2 As Integer
        Dim X3 As Integer
        Dim X4 As Integer
        Dim XXX As Integer
        '
        Dim i As Integer
        '
        LL = 330
        N = 43
        '
        For jj = 1 To N + 3
            '
            N2 = LL + (jj * STP)
            X1 = N2 - STP
            X2 = N2
            X3 = N2 + STP
            X4 = N2 + 2 * STP
            '
            a1Barra = (X1 - X2) * (X1 - X3) * (X1 - X4)
            a2Barra = (X2 - X3) * (X2 - X4) * (X2 - X1)
            a3Barra = (X3 - X4) * (X3 - X1) * (X3 - X2)
            '
            a4Barra = (X4 - X1) * (X4 - X2) * (X4 - X3)
            '
            '
            For i = 1 To STP
                XXX = X2 + i
                ' A1 to A4 are the basis values for nodes X1 to X4 at XXX, and they sum to 1 at
                ' each XXX. At XXX = X3, A3 is 1 and the others are 0.
                A1(i) = (XXX - X2) * (XXX - X3) * (XXX - X4) / a1Barra
                A2(i) = (XXX - X3) * (XXX - X4) * (XXX - X1) / a2Barra
                A3(i) = (XXX - X4) * (XXX - X1) * (XXX - X2) / a3Barra
                A4(i) = (XXX - X1) * (XXX - X2) * (XXX - X3) / a4Barra
            Next
            '
            Y103(jj) = 0
            Y104(jj) = 0
            Y105(jj) = 0
            Y106(jj) = 0
            '
            For i = 1 To STP
                ' The interval's share for node X1 goes to Y103, for X2 to Y104, for X3 to Y105,
                ' and for X4 to Y106.
                Y103(jj) = Y103(jj) + CMFS(X2 + i) * A1(i)
                Y104(jj) = Y104(jj) + CMFS(X2 + i) * A2(i)
                Y105(jj) = Y105(jj) + CMFS(X2 + i) * A3(i)
                Y106(jj) = Y106(jj) + CMFS(X2 + i) * A4(i)
            Next


            '
        Next


        '
        For i = 1 To N
            ' Prid(i) is the weight at 350 + 10*i nm. For i = 1 (360 nm) it adds the shares from
            ' the four intervals whose nodes include 360, which cover 341 to 380. Prid(0) is never
            ' written.
            Prid(i) = Y106(i) + Y105(i + 1) + Y104(i + 2) + Y103(i + 3)
        Next
        Return Prid
    End Function
    Private Sub VisualizzaWeightedCMF()

        ' The 10 nm weights as markers and their Lagrange interpolation (WCMFLI) as lines, once
        ' Data enter has computed them.
        OffBMP = New Bitmap(PBSpectra.Width, PBSpectra.Height)
        If Not WCMFLI(0).WaveLength Is Nothing Then
            Dim LICMF As New struct_CMF(0)
            ' LICMF wraps the interpolated curves in a CMF structure so CMFBMP can draw them next
            ' to the 10 nm points.
            LICMF.WaveLength = ConvertFSingleToInteger(WCMFLI(0).WaveLength)
            LICMF.Xcmf = WCMFLI(0).Value : LICMF.Ycmf = WCMFLI(1).Value : LICMF.Zcmf = WCMFLI(2).Value
            OffBMP = CMFBMP(OffBMP, WCMF, LICMF, MaxWB, MWL, 10, MWL)
        End If
        OffGraph = PBSpectra.CreateGraphics
        OffGraph.Clear(BGC)
        OffGraph.DrawImage(OffBMP, 0, 0)
        PBSpectra.Invalidate()

    End Sub
    Private Sub SaveWCMF(ByVal sSaveFilePath As String)

        Dim DATALine As String
        Dim ii As Integer
        Dim ListLen As Integer

        'Apre file per il salvataggio dei dati
        FileOpen(2, sSaveFilePath, OpenMode.Output)

        With WCMF
            ListLen = .Xcmf.Length
            ' The first line is the number of rows written: 43 for SSTEP 1, 22 for SSTEP 2.
            PrintLine(2, Trim((ListLen - 1) \ SSTEP + 1))

            ' With SSTEP 2 the rows written are 360, 380, ..., 780.
            For ii = 0 To ListLen - 1 Step SSTEP
                DATALine = .WaveLength(ii) & " , " _
                & .Xcmf(ii) & " , " _
                & .Ycmf(ii) & " , " _
                & .Zcmf(ii)
                PrintLine(2, DATALine)
            Next ii
        End With

        FileClose(2)

    End Sub

    Private Sub CalcolaFile()

        ' FileSpectrum and FileSpectrumLI are read as they stand; nothing here loads them.
        SorgFile = FileSpectrum
        SorgLI = FileSpectrumLI

        lblMaxSpectra.Text = SorgLI.MaxValue

        VisualizzaFile()

    End Sub
    Private Sub VisualizzaFile()

        OffBMP = New Bitmap(PBSpectra.Width, PBSpectra.Height)
        ' The file points are drawn in MWL, and their interpolation in silver, scaled to its own
        ' maximum.
        OffBMP = ReferenceWhiteBMP(OffBMP, SorgFile, MWL, SorgLI, Color.Silver, SorgLI.MaxValue, MWL)

        OffGraph = PBSpectra.CreateGraphics
        OffGraph.Clear(BGC)
        OffGraph.DrawImage(OffBMP, 0, 0)
        PBSpectra.Invalidate()

    End Sub

    Private Sub ButtonOpenF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpenF.Click

        OpenFileSpectrum()
    End Sub
    ''' <summary>
    ''' SSTEP is left unchanged, and only SaveWCMF reads it.
    ''' </summary>
    Private Sub ButtonSaveF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveF.Click
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub ButtonS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS10.Click
        SSTEP = 1
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub ButtonS20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonS20.Click
        SSTEP = 2
        SaveFileDialog1.ShowDialog()
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

        sSaveFileName = SaveFileDialog1.FileName

        ' Mode 4 has no branch, so accepting the dialog in that mode writes nothing.
        If FromIngr = 1 Then
            SaveReferenceWhiteSpectrum(sSaveFileName, Ill)
        ElseIf FromIngr = 2 Then
            SaveCMF(sSaveFileName, CMF)
        ElseIf FromIngr = 3 Then
            SaveWCMF(sSaveFileName)
        End If

    End Sub

    ''' <summary>
    ''' This fires for the button being cleared as well as the one being checked. Each run reads all
    ''' four buttons, so the end state is the same either way.
    ''' </summary>
    Private Sub RBScelta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBIll.CheckedChanged, RBFile.CheckedChanged, RBCMF.CheckedChanged, RBWCMF.CheckedChanged


        If INIZIO = False Then Return

        ButtonSaveF.Visible = False
        cmbIlluminant.Visible = False
        ComboBoxOsservatore.Visible = False
        PanelWCMF.Visible = False
        PanelFile.Visible = False
        '
        If RBIll.Checked = True Then
            FromIngr = 1
            cmbIlluminant.Visible = True
            ButtonSaveF.Visible = True
        ElseIf RBCMF.Checked = True Then
            FromIngr = 2
            ComboBoxOsservatore.Visible = True
            ButtonSaveF.Visible = True
        ElseIf RBWCMF.Checked = True Then
            FromIngr = 3
            PanelWCMF.Visible = True
        Else
            FromIngr = 4
            PanelFile.Visible = True
        End If

    End Sub
    Private Sub RBBGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBWhite.CheckedChanged, RBBlack.CheckedChanged

        ' The current OffBMP data are redrawn in the new colours without recomputing. In mode 3
        ' before any compute, this gives a blank box.
        If RBBlack.Checked Then
            BGC = Color.Black
            MWL = Color.White
            lblMaxSpectra.BackColor = BGC
            lblMaxSpectra.ForeColor = MWL

        Else
            BGC = Color.White
            MWL = Color.Black
            lblMaxSpectra.BackColor = BGC
            lblMaxSpectra.ForeColor = MWL
        End If


        If FromIngr = 1 Then
            VisualizzaIlluminante(cmbIlluminant.Text)
        ElseIf FromIngr = 2 Then
            VisualizzaCMF(ComboBoxOsservatore.Text)
        ElseIf FromIngr = 3 Then
            VisualizzaWeightedCMF()
        Else
            VisualizzaFile()
        End If


    End Sub
    Private Sub PBSpectra_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBSpectra.Paint

        ' Nothing is painted before the first Visualizza call creates OffBMP.
        If OffBMP Is Nothing Then Exit Sub

        Dim g As Graphics = e.Graphics

        g.Clear(BGC)

        'Copia il contenuto della bitmap grafica non visibile nella picbox.
        g.DrawImage(OffBMP, 0, 0)

    End Sub

    Private Sub lblMaxSpectra_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles lblMaxSpectra.Paint

        ' The colours are reapplied on every paint, so the label follows the background choice.
        lblMaxSpectra.BackColor = BGC
        lblMaxSpectra.ForeColor = MWL
    End Sub

    Private Sub ButtonSaveIm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveIm.Click
        ' The bitmap is saved exactly as last rendered, in the current colours.
        SaveImage(OffBMP)
    End Sub


End Class
