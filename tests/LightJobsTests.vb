Imports ColorimetriceXercise
Imports DORVOVIK

''' <summary>
''' Light and diagram jobs: chromaticity diagrams, colour rendering index, tristimulus values and
''' cone activation, daylight simulator, black body and daylight spectra. Each test opens its
''' window from the main menu after the real start path and drives its controls.
''' </summary>
Public Class LightJobsTests

    Private Shared ReadOnly Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "LightJobsTests")

    ''' <summary>
    ''' Writes a spectrum in the text format ReadSpectrumFromFile reads (count, then "wl , value"),
    ''' at the given wavelengths; values outside the spectrum's range are 0.
    ''' </summary>
    Private Shared Function WriteSpectrum(ByVal sName As String, ByVal wl() As Single, ByVal v() As Single, ByVal Wls As IEnumerable(Of Integer)) As String
        IO.Directory.CreateDirectory(Dir)
        Dim sPath = IO.Path.Combine(Dir, sName)
        Dim Lines = Wls.Select(Function(w) w & " , " & If(Array.IndexOf(wl, CSng(w)) < 0, 0, v(Array.IndexOf(wl, CSng(w)))).ToString(Globalization.CultureInfo.InvariantCulture)).ToList()
        IO.File.WriteAllLines(sPath, {Lines.Count.ToString()}.Concat(Lines))
        Return sPath
    End Function

    Private Shared Function NonWhite(ByVal bmp As Bitmap, ByVal x As Double, ByVal y As Double) As Boolean
        For i = -2 To 2
            For j = -2 To 2
                Dim p = bmp.GetPixel(CInt(x) + i, CInt(y) + j)
                If p.A > 0 AndAlso (p.R < 200 OrElse p.G < 200 OrElse p.B < 200) Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub ChromaticityDiagramsDrawEachProjectionWithOverlaysAndSavePng()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "Chromaticity diagrams")
        Dim frm = StartPath.OpenForm(Of frmChromaticityDiagram)()
        For Each s In {"CB1", "CB2", "CB3", "CB4"}
            Find(Of CheckBox)(frm, s).Checked = True
        Next
        Find(Of TextBox)(frm, "txtPv").Text = "0.3127" : Find(Of TextBox)(frm, "txtSv").Text = "0.3290"
        Dim Pictures As New List(Of String)
        For Each i In {1, 2, 3, 4, 5, 6, 7, 9, 10, 11}     ' RB8 (Neugebauer) is hidden
            Find(Of RadioButton)(frm, "RB" & i).Checked = True
            Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
            Dim Bmp As Bitmap = Field(frm, "OffBMP")
            Dim Drawn = 0
            For x = 0 To Bmp.Width - 1 Step 2
                For y = 0 To Bmp.Height - 1 Step 2
                    If Bmp.GetPixel(x, y).A > 0 Then Drawn += 1
                Next
            Next
            Assert.True(Drawn > 500, "projection " & i)
            Using Ms As New IO.MemoryStream
                Bmp.Save(Ms, Imaging.ImageFormat.Png)
                Pictures.Add(Convert.ToBase64String(Ms.ToArray()))
            End Using
            If i = 1 Then
                ' (x,y): scale 450 px per unit, origin (150, 400). Point x 0.3127, y 0.3290 at
                ' (290.7, 251.9); 520 nm (0.0743, 0.8338) at (183.4, 24.8); sRGB red (0.64, 0.33)
                ' at (438, 251.5); Planckian 2856 K (0.4476, 0.4074) at (351.4, 216.7); the first
                ' MacAdam ellipse centre.
                Assert.True(NonWhite(Bmp, 290.7, 251.9))
                Assert.True(NonWhite(Bmp, 183.4, 24.8))
                Assert.True(NonWhite(Bmp, 438, 251.5))
                Assert.True(NonWhite(Bmp, 351.4, 216.7))
                Dim MAE = CVC.MacAdam.MacAdamEllipse
                Assert.Equal(25, MAE.xPos.Length)
                Assert.True(NonWhite(Bmp, 150 + MAE.xPos(0) * 450, 400 - MAE.yPos(0) * 450))
                Assert.False(NonWhite(Bmp, 500, 100))     ' outside the locus (x 0.78, y 0.67)
            End If
            If i = 11 Then
                ' (u',v'): scale 650, origin (75, 400); D65 u' 0.1978, v' 0.4683 at (203.6, 95.6).
                Assert.True(NonWhite(Bmp, 203.6, 95.6))
            End If
        Next
        Assert.Equal(10, Pictures.Distinct().Count())

        Dim sPng = IO.Path.Combine(Dir, "diagram.png")
        IO.Directory.CreateDirectory(Dir) : IO.File.Delete(sPng)
        AnswerFileDialog(sPng)
        Find(Of Button)(frm, "ButtonSave").PerformClick()
        Using Img = Image.FromFile(sPng)
            Assert.Equal(Find(Of PictureBox)(frm, "PBGrafico").Width, Img.Width)
        End Using
        frm.Close()
    End Sub

    Private Shared Function Ra8(ByVal frm As Form) As String
        ' Row 14 is Ra8; column 2 is "With adaptation" (von Kries, as CIE 13.3).
        Return Find(Of ListView)(frm, "LVCRI").Items(14).SubItems(2).Text
    End Function

    Private Shared Function Tc(ByVal frm As Form) As Integer
        Return CInt(Find(Of Label)(frm, "lblTC").Text.Replace(" K", ""))
    End Function

    <Fact>
    Public Sub ColourRenderingIndexOfCieIlluminantsAndItsSamples()
        StartPath.Main()
        StartPath.ClickMenu("Light", "Colour rendering index")
        Dim frm = StartPath.OpenForm(Of frmColorRenderingIndex)()
        Dim Cmb = Find(Of ComboBox)(frm, "cmbIlluminant")
        ' CIE 13.3 values: F2 4230 K, Ra 64; F7 6500 K, Ra 90; F11 4000 K, Ra 83; A 2856 K, Ra 100.
        For Each Ill In {({"F2", "4230", "64"}), ({"F7", "6500", "90"}), ({"F11", "4000", "83"}), ({"A", "2856", "100"})}
            Cmb.SelectedItem = Ill(0)
            Find(Of Button)(frm, "ButtonCalcola").PerformClick()
            Assert.InRange(Tc(frm), CInt(Ill(1)) - 10, CInt(Ill(1)) + 10)
            Assert.Equal(Ill(2), Ra8(frm))
        Next
        Assert.Equal("Planckian", Find(Of Label)(frm, "lblIllRif").Text)

        ' ◄ / ► step through the 14 samples; each sample's reflectance curve is drawn.
        Dim Fwd = Find(Of Button)(frm, "ButtonAvanti"), Back = Find(Of Button)(frm, "ButtonIndietro")
        Assert.NotNull(Fwd.Image) : Assert.NotNull(Back.Image)
        Dim Curves As Bitmap() = Field(frm, "PatchMPBMP")
        For i = 1 To 13
            Fwd.PerformClick()
            Assert.Equal(i, Field(frm, "CurrentMPn"))
            Dim Lit = 0
            For x = 0 To Curves(i).Width - 1
                For y = 0 To Curves(i).Height - 1
                    If Curves(i).GetPixel(x, y).A > 0 Then Lit += 1
                Next
            Next
            ' Two full-height grid lines plus a curve across the width.
            Assert.True(Lit > 2 * Curves(i).Height + Curves(i).Width / 2, "sample " & i)
        Next
        Assert.Equal("5 GY/4/4", Find(Of GroupBox)(frm, "GBR").Text)
        Assert.False(Fwd.Enabled)
        Back.PerformClick()
        Assert.Equal("5 YR/8/4", Find(Of GroupBox)(frm, "GBR").Text)

        ' Test colour, reference colour and both illuminants open (modal windows).
        Dim Shown As New List(Of String)
        WhenShown(Of CVC.frmColor)(Sub(f) Shown.Add("test"))
        Find(Of Button)(frm, "ButtonColoreTest").PerformClick()
        WhenShown(Of CVC.frmColor)(Sub(f) Shown.Add("reference"))
        Find(Of Button)(frm, "ButtonColoreRif").PerformClick()
        WhenShown(Of CVC.frmIlluminantSpectra)(Sub(f) Shown.Add("illuminants"))
        Find(Of Button)(frm, "ButtonShowIllSpectra").PerformClick()
        Assert.Equal({"test", "reference", "illuminants"}, Shown)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColourRenderingIndexFromFileFromWhiteTileAndOutOfRange()
        StartPath.Main()
        Dim F7 = CVC.ReferenceWhite.ReferenceWhite("CIE '31", "F7").Spectrum
        Dim sF7 = WriteSpectrum("F7.txt", F7.WaveLength, F7.Value, Enumerable.Range(380, 401))
        ' Black bodies at 700 K and 40000 K, 380-780 nm, peak 100: outside the 800-25000 K the
        ' form computes indices for.
        Dim Wl = Enumerable.Range(380, 401).Select(Function(w) CSng(w)).ToArray()
        Dim Planck = Function(T As Double) Wl.Select(Function(w) CSng(1 / ((w / 1000) ^ 5 * (Math.Exp(14388 / (w / 1000 * T)) - 1)))).ToArray()
        Dim Bb = Planck(700), Bbh = Planck(40000)
        Dim Mx = Bb.Max(), Mxh = Bbh.Max()
        Dim sBb = WriteSpectrum("BB700.txt", Wl, Bb.Select(Function(v) v / Mx * 100).ToArray(), Enumerable.Range(380, 401))
        Dim sBbh = WriteSpectrum("BB40000.txt", Wl, Bbh.Select(Function(v) v / Mxh * 100).ToArray(), Enumerable.Range(380, 401))

        Dim sBad = IO.Path.Combine(Dir, "bad.txt")
        IO.File.WriteAllLines(sBad, {"5", "380 , 1", "390 , 2"})

        StartPath.ClickMenu("Light", "Colour rendering index")
        Dim frm = StartPath.OpenForm(Of frmColorRenderingIndex)()
        Dim Cmb = Find(Of ComboBox)(frm, "cmbIlluminant")
        Dim Calc As Action = Sub() Find(Of Button)(frm, "ButtonCalcola").PerformClick()
        ' Handplot with nothing drawn, a truncated illuminant file and a truncated tile file are
        ' each refused with a message.
        Cmb.SelectedItem = "Handplot"
        WithModal(Calc, AddressOf IsMessageBox)
        Assert.False(Find(Of Button)(frm, "ButtonAvanti").Enabled)
        AnswerFileDialog(sBad)
        Cmb.SelectedItem = "From File ..."
        WithModal(Calc, AddressOf IsMessageBox)
        Cmb.SelectedItem = "D65"
        Find(Of RadioButton)(frm, "RBReflectedLight").Checked = True
        AnswerFileDialog(sBad)
        Find(Of ComboBox)(frm, "ComboBoxSWTile").SelectedItem = "From File ..."
        WithModal(Calc, AddressOf IsMessageBox)
        Find(Of RadioButton)(frm, "RBDirectLight").Checked = True

        Dim NoMessage = WhenShown(AddressOf IsMessageBox)
        AnswerFileDialog(sF7)
        Cmb.SelectedItem = "From File ..."
        Calc()
        Assert.True(NoMessage.Enabled, "the file after a truncated one was refused")
        NoMessage.Dispose()
        Assert.InRange(Tc(frm), 6490, 6510)
        Assert.Equal("90", Ra8(frm))

        ' F2 reflected from the white tile: the tile's slight colour moves Tc (4224 -> 4244 K),
        ' Ra stays 64.
        Find(Of RadioButton)(frm, "RBReflectedLight").Checked = True
        Cmb.SelectedItem = "F2"
        Find(Of Button)(frm, "ButtonCalcola").PerformClick()
        Assert.Equal("ColorChecker White 9.5", Find(Of ComboBox)(frm, "ComboBoxSWTile").Text)
        Assert.InRange(Tc(frm), 4235, 4255)
        Assert.Equal("64", Ra8(frm))
        ' A tile file that starts below 360 nm is divided wavelength by wavelength: the linear
        ' tile w - 330 read from 340 nm gives what it gives read from 360 nm.
        Dim TcRa As New List(Of String)
        For Each iStart In {360, 340}
            Dim Wt = Enumerable.Range(0, (780 - iStart) \ 5 + 1).Select(Function(i) CSng(iStart + 5 * i)).ToArray()
            AnswerFileDialog(WriteSpectrum("tile" & iStart & ".txt", Wt, Wt.Select(Function(w) w - 330).ToArray(), Wt.Select(Function(w) CInt(w))))
            Find(Of ComboBox)(frm, "ComboBoxSWTile").SelectedIndex = 0
            Find(Of ComboBox)(frm, "ComboBoxSWTile").SelectedItem = "From File ..."
            Calc()
            TcRa.Add(Tc(frm) & " " & Ra8(frm))
        Next
        Assert.Equal(TcRa(0), TcRa(1))

        Find(Of RadioButton)(frm, "RBDirectLight").Checked = True
        AnswerFileDialog(sBb)
        Cmb.SelectedItem = "From File ..."
        Find(Of Button)(frm, "ButtonCalcola").PerformClick()
        Assert.Equal("Tc lower than 800 K", Find(Of Label)(frm, "lblWarningTC").Text)
        Assert.False(Find(Of Panel)(frm, "PBValori").Visible)
        AnswerFileDialog(sBbh)
        Cmb.SelectedItem = "Handplot"      ' so that choosing "From File ..." again opens the dialog
        Cmb.SelectedItem = "From File ..."
        Find(Of Button)(frm, "ButtonCalcola").PerformClick()
        Assert.Equal("Tc greater than 25000 K", Find(Of Label)(frm, "lblWarningTC").Text)
        Assert.False(Find(Of Panel)(frm, "PBValori").Visible)
        frm.Close()
    End Sub

    <Fact>
    Public Sub DrawnSpectrumKeepsEachClickedPointInWavelengthOrder()
        ' Five clicks, out of order, in the 421-slot buffer of the custom-draw window. Draw keeps
        ' the filled slots (0 to SpectrumIndex - 1), sorts them and interpolates over 360-780 nm.
        Dim S As New DORVOVIK.Spectrum.struct_Spectrum(421)
        Dim Clicks = {500.0F, 360.0F, 780.0F, 600.0F, 450.0F}
        For i = 0 To 4
            S.WaveLength(i) = Clicks(i) : S.Value(i) = 0.5F
        Next
        S = DORVOVIK.Spectrum.SortSpectrum(DORVOVIK.Spectrum.CompressSpectrum(S, 0, 4))
        Assert.Equal({360.0F, 450.0F, 500.0F, 600.0F, 780.0F}, S.WaveLength)
        Dim LI = DORVOVIK.Spectrum.GetLagrangeInterpolation(S, 360, 780)
        Assert.Equal(421, LI.Value.Length)
        Assert.All(LI.Value, Sub(v) Assert.Equal(0.5, v, 3))
    End Sub

    <Fact>
    Public Sub TristimulusValuesAndConeActivationOfTwoSamples()
        StartPath.Main()
        StartPath.ClickMenu("Light", "Tristimulus values and cone activation")
        Dim frm = StartPath.OpenForm(Of frmTristimulusConeActivation)()
        ' Hand sums over the form's own 400-700 nm tables (5 nm), sum(cmf * RFL/100 * S):
        ' A, 5R 7/8: X 1505.78, Y 1071.52, Z 223.99 -> x 0.53753, y 0.38251; L, M, S shares
        ' 52.4, 37.1, 10.5 %. F11, 5B 7/8: X 96.967, Y 117.694, Z 122.474 -> x 0.28762, y 0.34910;
        ' shares 31.7, 34.9, 33.4 %.
        For Each Case1 In {({"A", "5 R/7/8", "0.53753", "0.38251", "52", "37", "11"}), ({"F11", "5 B/7/8", "0.28762", "0.3491", "32", "35", "33"})}
            Find(Of ComboBox)(frm, "cmbIlluminant").SelectedItem = Case1(0)
            Find(Of ComboBox)(frm, "ComboBoxRiflessione").SelectedItem = Case1(1)
            Assert.Equal(CDbl(Case1(2)), CDbl(Find(Of Label)(frm, "lblxch").Text), 4)
            Assert.Equal(CDbl(Case1(3)), CDbl(Find(Of Label)(frm, "lblych").Text), 4)
            Assert.Equal(Case1(4), Find(Of Label)(frm, "lblAL").Text)
            Assert.Equal(Case1(5), Find(Of Label)(frm, "lblAM").Text)
            Assert.Equal(Case1(6), Find(Of Label)(frm, "lblAS").Text)
        Next
        ' The swatch of the blue sample under F11 is bluish-green: blue and green above red.
        Dim Sw = Find(Of PictureBox)(frm, "PictureBoxColore").BackColor
        Assert.True(Sw.B > Sw.R AndAlso Sw.G > Sw.R)
        frm.Close()
    End Sub

    <Fact>
    Public Sub DaylightSimulatorMetamerismIndicesAgainstD65AndD50()
        StartPath.Main()
        ' Simulator files, 300-780 nm every 5 nm (the grid the results window indexes): D65 itself
        ' and F7 from the database (0 below 380 nm).
        Dim D65 = CVC.DaylightSimulator.IllSD("CIE '64", "D65").Spectrum
        Dim sD65 = WriteSpectrum("D65.txt", D65.WaveLength, D65.Power, Enumerable.Range(0, 97).Select(Function(i) 300 + 5 * i))
        Dim F7 = CVC.ReferenceWhite.ReferenceWhite("CIE '31", "F7").Spectrum
        Dim sF7 = WriteSpectrum("F7-5nm.txt", F7.WaveLength, F7.Value, Enumerable.Range(0, 97).Select(Function(i) 300 + 5 * i))

        StartPath.ClickMenu("Light", "Daylight simulator")
        Dim frm = StartPath.OpenForm(Of CVC.frmDaylightSimulator)()
        ' Data enter before any file is added computes nothing and leaves the results disabled.
        Find(Of Button)(frm, "ButtonCalcola").PerformClick()
        Assert.False(Find(Of Button)(frm, "ButtonOutput").Enabled)
        Dim Results As New Dictionary(Of String, String())
        Dim Spectra As New List(Of String)
        For Each Run In {({"D65", sD65}), ({"D65", sF7}), ({"D50", sF7})}
            AnswerFileDialog(Run(1))
            Find(Of Button)(frm, "ButtonReset").PerformClick()
            Find(Of Button)(frm, "ButtonFile").PerformClick()
            Find(Of ComboBox)(frm, "cmbIlluminant").SelectedItem = Run(0)
            Find(Of Button)(frm, "ButtonCalcola").PerformClick()
            WhenShown(Of CVC.frmSpectra2001000)(Sub(f) Spectra.Add(f.Text))
            Find(Of Button)(frm, "ButtonShowSpectra").PerformClick()
            Dim Key = Run(0) & " " & IO.Path.GetFileName(Run(1))
            WhenShown(Of CVC.frmDSResults)(Sub(r)
                                              Dim Vis = Find(Of ListView)(r, "LVVisReg").Items(5), Uv = Find(Of ListView)(r, "LVUVReg").Items(3)
                                              Results(Key) = {Vis.SubItems(2).Text, Find(Of TextBox)(r, "txtVisRegGrade").Text, Uv.SubItems(2).Text, Find(Of TextBox)(r, "txtUVRegGrade").Text, Find(Of TextBox)(r, "txtuvDist").Text}
                                              For Each b In {"ButtonShowNonFlR", "ButtonShowUVRRFBeta", "ButtonShowUVFRFQ", "ButtonShowUVRFEF", "ButtonShowUVTRFBeta"}
                                                  WhenShown(Of CVC.frmSpectra2001000)(Sub(f) Spectra.Add(b))
                                                  Find(Of Button)(r, b).PerformClick()
                                              Next
                                          End Sub)
            Find(Of Button)(frm, "ButtonOutput").PerformClick()
        Next
        ' D65 against itself: the CIE 51 metamers match exactly and the fluorescent samples'
        ' total radiance factors equal the T8_D65 table, so both indices are 0 (grade A).
        Assert.Equal({"0", "A", "0", "A", "0"}, Results("D65 D65.txt"))
        ' F7: visible-range index (mean ΔE*uv of the five metamers) 1.28, grade C; F7 has no
        ' radiation below 380 nm, so the UV-range index is large (grade E); u'v' distance 0.007.
        Assert.Equal({"1.28", "C", "18.47", "E", "0.007"}, Results("D65 F7-5nm.txt"))
        Assert.Equal({"1.78", "D", "11.29", "E", "0.025"}, Results("D50 F7-5nm.txt"))
        Assert.Equal(18, Spectra.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub BlackBodyAndDaylightSpectraAndTheirFiles()
        StartPath.Main()
        StartPath.ClickMenu("Light", "Black body and daylight spectra")
        Dim frm = StartPath.OpenForm(Of CVC.frmBlackbodyDaylight)()
        Dim TcBox = Find(Of NumericUpDown)(frm, "txtTC")
        TcBox.Value = 2856
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        Dim Bb As Spectrum.struct_Spectrum = Field(frm, "CBBLI")
        ' 300-780 nm at 1 nm; Planck at 2856 K relative to 560 nm: 780 nm 2.411 (illuminant A
        ' 2.417), 400 nm 0.147 (A 0.147).
        Assert.Equal(481, Bb.WaveLength.Length)
        Assert.Equal(100, Bb.Value(260), 3)
        Assert.Equal(2.41, Bb.Value(480) / 100, 2)
        Assert.Equal(0.147, Bb.Value(100) / 100, 3)
        Assert.False(Find(Of Button)(frm, "ButtonSaveDL").Visible)     ' no daylight below 4000 K
        ' The plot's top is 300 (lblMaxIll), 800 nm across: the red curve passes where the 560 nm
        ' and value-100 reference lines cross, and reaches 241 at 780 nm.
        Dim Plot As Bitmap = Field(frm, "OffBmpIll")
        Dim W = Plot.Width, H = Plot.Height
        Dim Red = Function(x As Double, v As Double) Enumerable.Range(-3, 7).Any(Function(d) Enumerable.Range(-3, 7).Any(Function(d2)
                                                                                                                      Dim p = Plot.GetPixel(CInt(x) + d, CInt(H - v * (H - 10) / 300 - 10) + d2)
                                                                                                                      Return p.R > 150 AndAlso p.G < 80
                                                                                                                  End Function))
        Assert.True(Red(W - 440 * W / 800, 100))
        Assert.True(Red(W - 220 * W / 800 - 2, 241.1))

        TcBox.Value = 6504
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        Dim Dl As Spectrum.struct_Spectrum = Field(frm, "CDLLI")
        Dim D65 = CVC.DaylightSimulator.IllSD("CIE '64", "D65").Spectrum
        For w = 300 To 775 Step 5
            Assert.InRange(Dl.Value(w - 300) - D65.Power(Array.IndexOf(D65.WaveLength, CSng(w))), -0.1, 0.1)
        Next

        Dim sBb = IO.Path.Combine(Dir, "bb.txt"), sDl = IO.Path.Combine(Dir, "dl.txt")
        IO.Directory.CreateDirectory(Dir) : IO.File.Delete(sBb) : IO.File.Delete(sDl)
        AnswerFileDialog(sBb)
        Find(Of Button)(frm, "ButtonSaveBB").PerformClick()
        AnswerFileDialog(sDl)
        Find(Of Button)(frm, "ButtonSaveDL").PerformClick()
        For Each Saved In {({sBb, Field(frm, "CBBLI")}), ({sDl, Field(frm, "CDLLI")})}
            Dim Back = Spectrum.ReadSpectrumFromFile(Saved(0), False)
            Dim Orig As Spectrum.struct_Spectrum = Saved(1)
            Assert.Equal(481, Back.WaveLength.Length)
            Assert.Equal(300.0F, Back.WaveLength(0))
            Assert.Equal(Orig.Value(200), Back.Value(200), 3)
        Next

        ' Out of range: a typed 30000 K is brought back to the box's maximum, 25000 K.
        TcBox.Text = "30000"
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        Assert.Equal(25000D, TcBox.Value)
        frm.Close()
    End Sub

End Class
