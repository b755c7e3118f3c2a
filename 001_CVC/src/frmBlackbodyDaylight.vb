Public Class frmBlackbodyDaylight
    Private ColorePunti As Color()
    Private SUN As Global.CVC.LightSource.struct_SpectrumDayLight 'spettro della luce naturale
    Private Ill As Global.CVC.ReferenceWhite.struct_ReferenceWhite 'illuminante 
    Private MaxIll As Single
    Private OffBmpIll As Bitmap
    Private OffGraphIll As Graphics
    Private FromIngr As String
    Private sSourceType As String 'enum SourceType (Reflective, Emissive, Transmissive, Sconosciuto)
    Private CDL As Spectrum.struct_Spectrum
    Private CDLLI As Spectrum.struct_Spectrum
    Private CBB As Spectrum.struct_Spectrum
    Private CBBLI As Spectrum.struct_Spectrum
    Private MaxH As Single
    Private BGC As Color 'background color.
    Private MWL As Color 'main writing line Color.
    Private sSaveFileNameBB As String
    Private sSaveFileNameDL As String
    Private sSaveFilePathIm As String
    Private INIZIO As Boolean
    Private Const ZEROLINE As Single = 10.0F '[Pixel].

    Private Sub frmBlackbodyDaylight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        PlaceLabels()
        SUN = Global.CVC.LightSource.SpectrumDayLight300
        ' Repaints redraw from OffBmpIll. Anything drawn through CreateGraphics alone would be
        ' lost when the box is invalidated.
        AddHandler PBSpectra.Paint, AddressOf PictureBoxIlluminante_Paint
        INIZIO = True
        ' Builds the first plot from the designer default of 4000 K, so the daylight curve also
        ' appears at start.
        ButtonVisualizza_Click(Me, e)
    End Sub
    Private Sub PlaceLabels()
        Dim MaxWaveLength As Integer
        Dim fZoom As Single 'fattore di scala da nanometri a pixel.
        Dim N As System.Drawing.Point

        MaxWaveLength = 1000
        'posiziona le etichette a partire dall'ultima e poi procedi a ritroso.
        fZoom = CSng(PBSpectra.Width / 800) 'larghezza totale in relazione ai nanometri da visualizzare.
        N.Y = PBSpectra.Location.Y + PBSpectra.Height + 4
        ' The scale is fZoom = Width/800 px per nm, with the right edge at 1000 nm. With width
        ' 992, 300 nm lands at 992 - 700*1.24 = 124.
        N.X = PBSpectra.Width - (MaxWaveLength - 300) * fZoom
        lbl300.Location = New Point(N.X, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 400) * fZoom
        lbl400.Location = New Point(N.X + 10, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 500) * fZoom
        lbl500.Location = New Point(N.X, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 600) * fZoom
        lbl600.Location = New Point(N.X, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 700) * fZoom
        lbl700.Location = New Point(N.X, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 800) * fZoom
        lbl800.Location = New Point(N.X + 10, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 900) * fZoom
        lbl900.Location = New Point(N.X, N.Y)
        'poni i Labels a sinistra esattamente a inizio spettro
        N.X = PBSpectra.Width - (MaxWaveLength - 360) * fZoom
        ' The extra offsets only nudge the text so that the labels line up with the plotted edges.
        lbl360.Location = New Point(N.X - 5, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 780) * fZoom
        lbl780.Location = New Point(N.X - 15, N.Y)

        N.X = PBSpectra.Width - (MaxWaveLength - 200) * fZoom
        lbl200.Location = New Point(N.X + 10, N.Y)
        N.X = PBSpectra.Width - (MaxWaveLength - 1000) * fZoom
        lbl1000.Location = New Point(N.X - 40, N.Y)
    End Sub

    Private Sub ButtonVisualizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisualizza.Click
        Dim Temperature As Single

        ' The button is hidden on every computation and shown again only when a daylight spectrum
        ' exists, at 4000 K or more.
        ButtonSaveDL.Visible = False

        Temperature = txtTC.Value
        'Black body:
        CalcolaBlackBody()
        'Daylight (Solo se TC>=4000 °K)
        If Temperature >= 4000.0F Then
            ButtonSaveDL.Visible = True
            CalcoloSpettroDaylight()
        End If
        ' Under Mono the CreateGraphics drawing made here is lost, so the box is also repainted
        ' from OffBmpIll by its Paint handler.
        PBSpectra.Invalidate()
    End Sub
    Private Sub CalcolaBlackBody()
        Dim LMIN As Integer
        Dim LMAX As Integer
        Dim Tc As Single, c2 As Single, l As Single
        Dim x As Single, x5 As Single, y As Single
        Dim b As Single
        Dim Ic() As Single, Dl() As Single
        Dim MaxY As Single
        Dim i As Integer
        Dim NrPunti As Integer

        LMIN = 300 'frequenza minima dello spettro visibile.
        LMAX = 780 'frequenza massima dello spettro visibile.
        c2 = 14388.0F
        ' The range 300..780 is inclusive, so there are 481 points, one per nanometre.
        NrPunti = LMAX - LMIN + 1

        'Calcolo della temperatura di colore.
        Tc = CSng(txtTC.Value)
        x = Tc / c2
        l = 0.56 'in micron. 
        ' Planck's law relative to 560 nm. With c2 = 14388 µm·K, 1/(l*x) is c2/(l*Tc); at 4000 K
        ' and 0.56 µm that is 14388/2240 ≈ 6.42.
        y = CSng(Math.Exp(1 / (l * x)) - 1)
        x5 = CSng(1 / Math.Pow(l, 5.0) / y)
        ReDim Dl(NrPunti - 1)
        ReDim Ic(NrPunti - 1)
        MaxY = 0.0F
        For i = 0 To NrPunti - 1
            Dl(i) = 300 + i
            ' Wavelength in micron, because c2 is in µm·K. i = 0 gives 0.300 and i = 480 gives
            ' 0.780.
            l = (300 + 1 * i) / 1000
            y = CSng(Math.Exp(1 / (l * x)) - 1)
            b = CSng(1 / Math.Pow(l, 5.0) / y)
            ' The curve is scaled so that 560 nm always reads 100, because b equals x5 there.
            ' Other wavelengths can rise above 100.
            Ic(i) = b / x5 * 100
            If Ic(i) > MaxY Then MaxY = Ic(i)
        Next
        CBB.WaveLength = Dl
        CBB.Value = Ic
        CBB.MaxValue = MaxY
        CBBLI = Spectrum.GetLagrangeInterpolation(CBB, LMIN, LMAX)
        MaxH = 300.0F
        lblMaxIll.Text = CStr(300)
        VisualizzaBlackBody()
    End Sub
    Private Sub VisualizzaBlackBody()
        Dim offg As Graphics 'graphics object for the bitmap
        Dim MaxWLength As Integer
        Dim fZoom As Single 'fattore di scala da nanometri a pixel.
        Dim N As System.Drawing.PointF 'rappresenta le coordinate dei due punti che dovranno individuare la retta verticale.
        Dim M As System.Drawing.PointF
        Dim fYZoom As Single
        Dim Ip As Pen  'punta della matita per disegnare il segnale

        ' A new bitmap is made for each black body computation. VisualizzaDaylight then draws onto
        ' this same bitmap.
        If OffBmpIll IsNot Nothing Then OffBmpIll.Dispose()
        OffBmpIll = New Bitmap(PBSpectra.Width, PBSpectra.Height)
        ' Drawn on the MaxH scale of the label, the reference lines and the daylight curve.
        OffBmpIll = BMPGraphics.Spectrum200To1000(OffBmpIll, Nothing, Color.White, Color.White, CBBLI, Color.Red, MaxH, Color.LightGray, Color.Gray, ZEROLINE, MWL)
        offg = Graphics.FromImage(OffBmpIll)
        MaxWLength = 1000
        MaxH = 300.0F 'valore corrispondente all'altezza massima (Pixel).
        fZoom = CSng(PBSpectra.Width / 800) 'larghezza totale in relazione ai nanometri da visualizzare.
        fYZoom = (PBSpectra.Height - ZEROLINE) / MaxH 'altezza totale in relazione ai valori max da visualizzare.
        'punta della matita per disegnare le linee di riferimento
        Ip = New Pen(Color.LightGray, 1.0F)
        ' This vertical reference line sits at 560 nm, where the black body is normalised to 100.
        N.X = PBSpectra.Width - (MaxWLength - 560) * fZoom
        N.Y = 0
        M.X = PBSpectra.Width - (MaxWLength - 560) * fZoom
        M.Y = CSng(PBSpectra.Height)
        offg.DrawLine(Ip, N.X, N.Y, M.X, M.Y) 'righe verticali
        N.X = 0
        ' The horizontal reference line is at value 100, not 100 pixels. With height 399 it is at
        ' 399 - 100*(389/300) - 10 ≈ 259.
        N.Y = PBSpectra.Height - 100 * fYZoom - ZEROLINE 'linea a 100 Pixel
        M.X = CSng(PBSpectra.Width)
        M.Y = PBSpectra.Height - 100 * fYZoom - ZEROLINE
        offg.DrawLine(Ip, N.X, N.Y, M.X, M.Y)
        Ip.Dispose()
        offg.Dispose()
        OffGraphIll = PBSpectra.CreateGraphics 'initialize Graphics object.
        OffGraphIll.Clear(BGC)
        OffGraphIll.DrawImage(OffBmpIll, 0, 0) '<- DrawImage by displaying the Bitmap Grfx  through Grfx inizialized on PictureBox.
        OffGraphIll.Dispose()
    End Sub
    Private Sub CalcoloSpettroDaylight()
        Dim TC1 As Single, TC2 As Single, TC3 As Single, Xd As Single, M2 As Single, S1 As Single, S2 As Single, M1 As Single
        Dim j As Integer, TC As Single
        Dim Sm As Integer 'lunghezza array degli spettri in input e in output.
        Dim OutSun() As Single 'spettro in uscita.
        Dim MaxY As Single 'valore massimo dell'ordinata dello spettro.

        TC = CSng(txtTC.Value)
        Sm = SUN.WaveLength.Length
        ReDim OutSun(Sm - 1)
        'Calcolo delle coordinate cromatiche xD e yD
        TC1 = TC / 1000
        TC2 = TC1 * TC1
        TC3 = TC2 * TC1
        ' These are the CIE daylight xD formulas. The caller runs this only from 4000 K, and txtTC
        ' caps at 25000, so Xd is always set.
        If TC >= 4000 And TC <= 7000 Then
            Xd = CSng(-4.607 / TC3 + 2.9678 / TC2 + 0.09911 / TC1 + 0.244063)
        ElseIf TC > 7000 And TC <= 25000 Then
            Xd = CSng(-2.0064 / TC3 + 1.9018 / TC2 + 0.24748 / TC1 + 0.23704)
        End If
        'calcolo dei fattori moltiplicativi.
        M1 = CSng(-3 * (Xd ^ 2) + 2.87 * Xd - 0.275)
        M2 = CSng(0.0241 + 0.2562 * Xd - 0.7341 * M1)
        S1 = CSng((-1.3515 - 1.7703 * Xd + 5.9114 * M1) / M2)
        S2 = CSng((0.03 - 31.4424 * Xd + 30.0717 * M1) / M2)
        'Calcolo dello spettro relativo.
        MaxY = 0.0F
        For j = 0 To Sm - 1
            ' Relative daylight S = S0 + S1*SUN.S1 + S2*SUN.S2. The S0, S1 and S2 tables must
            ' match SUN.WaveLength in length.
            OutSun(j) = (SUN.S0(j) + S1 * SUN.S1(j) + S2 * SUN.S2(j))
            If OutSun(j) > MaxY Then MaxY = OutSun(j)
        Next
        CDL.WaveLength = Utility.ConvertFIntegerToSingle(SUN.WaveLength)
        CDL.Value = OutSun
        CDL.MaxValue = MaxY
        ' Resampled to 300..780 nm to match the black body range, and it is this interpolated
        ' spectrum that gets saved.
        CDLLI = Spectrum.GetLagrangeInterpolation(CDL, 300, 780)
        VisualizzaDaylight()
    End Sub
    Private Sub VisualizzaDaylight()

        ' This draws over the black body bitmap on the same MaxH scale, so VisualizzaBlackBody
        ' must run first.
        OffBmpIll = BMPGraphics.Spectrum200To1000(OffBmpIll, CDL, MWL, Color.White, CDLLI, Color.Green, MaxH, Color.LightGray, Color.Gray, ZEROLINE, MWL)
        OffGraphIll = PBSpectra.CreateGraphics 'initialize Graphics object.
        OffGraphIll.DrawImage(OffBmpIll, 0, 0) '<- DrawImage by displaying the Bitmap Grfx  through Grfx inizialized on PictureBox.
        OffGraphIll.Dispose()
    End Sub

    Private Sub RBBGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBBlack.CheckedChanged, RBWhite.CheckedChanged
        Dim Temperature As Single
        If Me.RBBlack.Checked Then
            BGC = Color.Black
            MWL = Color.White
            lblMaxIll.BackColor = BGC
            lblMaxIll.ForeColor = MWL
        Else
            BGC = Color.White
            MWL = Color.Black
            lblMaxIll.BackColor = BGC
            lblMaxIll.ForeColor = MWL
        End If
        Temperature = txtTC.Value
        ' Black body first, then daylight, because the daylight curve is layered onto the black
        ' body bitmap.
        Me.VisualizzaBlackBody()
        If Temperature >= 4000.0F Then
            VisualizzaDaylight()
        End If
    End Sub
    Private Sub PictureBoxIlluminante_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim offG As Graphics

        ' A paint can arrive before the first bitmap is built.
        If Me.OffBmpIll Is Nothing Then Exit Sub
        offG = e.Graphics
        offG.Clear(BGC)
        offG.DrawImage(OffBmpIll, 0, 0)
    End Sub
    Private Sub lblMaxIll_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        lblMaxIll.BackColor = BGC
        lblMaxIll.ForeColor = MWL
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        CVCCommonRoutines.SaveImage(OffBmpIll)
    End Sub
    Private Sub ButtonSaveBB_Click(sender As Object, e As EventArgs) Handles ButtonSaveBB.Click

        'salva lo spettro della black body su file.
        CVCCommonRoutines.SaveFileSpectrum(CBBLI)
    End Sub

    Private Sub ButtonSaveDL_Click(sender As Object, e As EventArgs) Handles ButtonSaveDL.Click
        'salva lo spettro della luce diurna su file.
        CVCCommonRoutines.SaveFileSpectrum(CDLLI)
    End Sub
End Class
