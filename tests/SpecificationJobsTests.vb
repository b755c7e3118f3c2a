Imports CVC
Imports ColorimetriceXercise

''' <summary>
''' The colour specification jobs: CIE systems, RGB systems, specification from spectra and ΔE.
''' Hand computations were made in python from the built CVC2015.db (CMF CIE31, ILL_D65 at 1 nm,
''' 360-780) with the CIE formulas.
''' </summary>
Public Class SpecificationJobsTests

    ''' <summary>
    ''' Clicks btn, which opens a modal window (ShowDialog or a MessageBox); the window is closed,
    ''' which leaves it undisposed, and returned to be read.
    ''' </summary>
    Private Shared Function ClickThroughDialog(ByVal btn As Button) As Form
        Return WithModal(AddressOf btn.PerformClick, Function(f) f.Modal)
    End Function

    ''' <summary>
    ''' A reflectance file as Spectrum.ReadSpectrumFromFile reads it: the count, then "wavelength ,
    ''' value" lines, here 380-780 nm every 10 nm, fractions (read as percent), a + b exp(-((l - c) / d)^2).
    ''' </summary>
    Private Shared Function ReflectanceFile(ByVal sName As String, ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal d As Double) As String
        Dim sPath = IO.Path.Combine(IO.Path.GetTempPath(), "SpecificationJobsTests_" & sName & ".txt")
        Dim Lines = Enumerable.Range(0, 41).Select(Function(i) String.Format(Globalization.CultureInfo.InvariantCulture, "{0} , {1:0.0000}", 380 + 10 * i, a + b * Math.Exp(-((380 + 10 * i - c) / d) ^ 2)))
        IO.File.WriteAllLines(sPath, {"41"}.Concat(Lines))
        Return sPath
    End Function

    <Fact>
    Public Sub CIESystemsLabUnderD65GivesSwatchAndColourWindow()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "CIE systems")
        Dim frm = StartPath.OpenForm(Of frmCIESystems)()
        ' Load leaves CIE '31, D65 and L*a*b* chosen.
        SetText(frm, {"txtPv", "txtSv", "txtTv"}, {"50", "20", "-30"})
        Find(Of Button)(frm, "ButtonDataEnter").PerformClick()
        ' D65 white 95.047, 100, 108.883; L* 50 -> Y = 18.419; fx = 0.5018 -> X = 21.464; fz = 0.5718
        ' -> Z = 40.465. sRGB primaries, gamma 2.2: linear 0.2107, 0.1543, 0.4021 -> 126, 109, 169.
        Dim Swatch = Color.FromArgb(126, 109, 169).ToArgb()
        Assert.Equal(Swatch, Find(Of PictureBox)(frm, "PBColor").BackColor.ToArgb())
        Dim C = ClickThroughDialog(Find(Of Button)(frm, "ButtonOutput"))
        Assert.InRange(Num(C, "lblXt"), 21.2, 21.6)
        Assert.InRange(Num(C, "lblYBig"), 18.2, 18.6)
        Assert.InRange(Num(C, "lblZt"), 40.3, 40.7)
        ' x = X / (X + Y + Z) = 0.2671, y = 0.2292; u* = 13 L* (u' - u'n) = 4.551, v* = -47.347.
        Assert.InRange(Num(C, "lblxch"), 0.267, 0.2672)
        Assert.InRange(Num(C, "lblych"), 0.2291, 0.2293)
        Assert.InRange(Num(C, "lblustar"), 4.54, 4.56)
        Assert.InRange(Num(C, "lblvstar"), -47.36, -47.33)
        ' The colour window's own swatches are painted by its Load.
        Assert.Equal(Swatch, Find(Of PictureBox)(C, "PictureBoxColore1").BackColor.ToArgb())
        C.Dispose()
        ' A box left empty is refused with a message; the swatch keeps the last colour.
        SetText(frm, {"txtPv"}, {""})
        WithModal(Sub() Find(Of Button)(frm, "ButtonDataEnter").PerformClick(), AddressOf IsMessageBox)
        Assert.Equal(Swatch, Find(Of PictureBox)(frm, "PBColor").BackColor.ToArgb())
        frm.Close()
    End Sub

    <Fact>
    Public Sub RGBSystemsDataEnterFillsMonitorListAndOutputOpensColourWindow()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "RGB systems")
        Dim frm = StartPath.OpenForm(Of frmRGBSystems)()
        Assert.Equal("D65", Find(Of ComboBox)(frm, "cmbIlluminant").Text)
        SetText(frm, {"txtPv", "txtSv", "txtTv"}, {"50", "20", "-30"})
        Find(Of Button)(frm, "ButtonCalcola").PerformClick()
        ' Same colour as in CIE systems: monitor R, G, B = 126, 109, 169 (sRGB monitor of the DB).
        Dim LV = Find(Of ListView)(frm, "ListViewRGB")
        Assert.Equal({"R 126", "G 109", "B 169"}, LV.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToArray())
        Assert.Equal(Color.FromArgb(126, 109, 169).ToArgb(), Find(Of PictureBox)(frm, "PictureBoxColore").BackColor.ToArgb())
        Dim C = ClickThroughDialog(Find(Of Button)(frm, "ButtonColore"))
        Assert.InRange(Num(C, "lblXt"), 21.2, 21.6)
        Assert.InRange(Num(C, "lblYBig"), 18.2, 18.6)
        Assert.InRange(Num(C, "lblZt"), 40.3, 40.7)
        C.Dispose()
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColorSpecificationIntegratesReflectanceAndLightSourceOfTheLists()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "CIE colour specification from spectra")
        Dim frm = StartPath.OpenForm(Of frmColorSpecification)()
        ' Load computes the first light source (Incandescent). By hand: sum over 360-780 nm of
        ' S(l) xbar, ybar, zbar, scaled to Y = 100 -> 110.4584, 100, 34.6124.
        Dim C = ClickThroughDialog(Find(Of Button)(frm, "ButtonOutput"))
        Assert.InRange(Num(C, "lblXt"), 110.45, 110.47)
        Assert.InRange(Num(C, "lblZt"), 34.6, 34.62)
        C.Dispose()
        ' Reflectance TCS01 (the list's first) under D65: R (x100, 360-700 every 20 nm, cubic
        ' Lagrange to 1 nm 360-780) -> sum R S xbar / sum S ybar = 32.9849, 29.7816, 24.5448.
        Find(Of RadioButton)(frm, "RBCorpoOpaco").Checked = True
        Assert.Equal("D65", Find(Of ComboBox)(frm, "cmbIlluminant").Text)
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        C = ClickThroughDialog(Find(Of Button)(frm, "ButtonOutput"))
        Assert.InRange(Num(C, "lblXt"), 32.975, 32.995)
        Assert.InRange(Num(C, "lblYBig"), 29.772, 29.792)
        Assert.InRange(Num(C, "lblZt"), 24.535, 24.555)
        C.Dispose()
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColorSpecificationGivesLMSForAFundamentalObserver()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "CIE colour specification from spectra")
        Dim frm = StartPath.OpenForm(Of frmColorSpecification)()
        Find(Of ComboBox)(frm, "ComboBoxOsservatore").SelectedItem = "fund CIE 2°"
        Find(Of RadioButton)(frm, "RBCorpoOpaco").Checked = True
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        Dim C = ClickThroughDialog(Find(Of Button)(frm, "ButtonOutput"))
        ' The cone excitations are shown, and for these observers L + M = Y (ColorSpace).
        Assert.True(Num(C, "lblL") > 1)
        Assert.InRange(Num(C, "lblL") + Num(C, "lblM") - Num(C, "lblYBig"), -0.01, 0.01)
        C.Dispose()
        frm.Close()
    End Sub

    <Fact>
    Public Sub DeltaEOfLabPairsInTheDEWindow()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "Colour difference (ΔE)")
        Dim frm = StartPath.OpenForm(Of frmDeltaE)()
        Dim Boxes = {"txtPv1", "txtSv1", "txtTv1", "txtPv2", "txtSv2", "txtTv2"}
        Dim Results = {"lblCIE76", "lblCMC", "lblCIE94", "lblCIEDE00"}
        SetText(frm, Boxes, {"50", "0", "0", "50", "10", "0"})
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        ' ΔE*ab = 10; CMC(1:1): SC = 0.638 for the neutral standard -> 10 / 0.638 = 15.674;
        ' CIE94: SC = 1 -> 10; CIEDE2000: a' = 1.4998 a -> ΔC' 14.998, SC 1.3375 -> 11.205.
        Dim D = ClickThroughDialog(Find(Of Button)(frm, "ButtonShowDE"))
        Assert.Equal({10.0, 15.674, 10.0, 11.205}, Results.Select(Function(s) Math.Round(CDbl(Num(D, s)), 3)).ToArray())
        ' The D65 white shown by the DE window's Load.
        Assert.Equal(0.3127F, CSng(Num(D, "lblxN")))
        D.Dispose()
        ' A pair of our own, 50, 20, -30 and 55, 15, -25 (formulas worked in python):
        ' ΔE*ab 8.6603, CMC 5.6714, CIE94 5.7382, CIEDE2000 5.6366.
        SetText(frm, Boxes, {"50", "20", "-30", "55", "15", "-25"})
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        D = ClickThroughDialog(Find(Of Button)(frm, "ButtonShowDE"))
        Assert.Equal({8.66, 5.671, 5.738, 5.637}, Results.Select(Function(s) Math.Round(CDbl(Num(D, s)), 3)).ToArray())
        D.Dispose()
        ' A box left empty is refused with a message, and the output buttons are disabled.
        SetText(frm, {"txtPv2"}, {""})
        WithModal(Sub() Find(Of Button)(frm, "ButtonVisualizza").PerformClick(), AddressOf IsMessageBox)
        Assert.False(Find(Of Button)(frm, "ButtonShowDE").Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub SpectraFromTextFilesInColorSpecificationAndDeltaE()
        StartPath.Main()
        Dim sStandard = ReflectanceFile("standard", 0.2, 0.5, 470, 50)
        Dim sBatch = ReflectanceFile("batch", 0.25, 0.45, 490, 60)
        ' Cubic Lagrange to 1 nm 360-780 (extrapolated below 380) under D65, by hand (python):
        ' standard 26.9027, 28.9613, 64.3634 -> L*a*b* 60.747, -2.519, -35.527;
        ' batch 32.9510, 42.1635, 60.0446 -> 70.984, -23.681, -14.038.
        StartPath.ClickMenu("Colour specification", "CIE colour specification from spectra")
        Dim frm = StartPath.OpenForm(Of frmColorSpecification)()
        ' A truncated tile file, then a truncated reflectance file, are refused with a message.
        Dim sBad = IO.Path.Combine(IO.Path.GetTempPath(), "SpecificationJobsTests_bad.txt")
        IO.File.WriteAllLines(sBad, {"5", "380 , 1", "390 , 2"})
        Find(Of RadioButton)(frm, "RBReflectedLight").Checked = True
        AnswerFileDialog(sBad)
        Find(Of ComboBox)(frm, "ComboBoxSWTile").SelectedItem = "From File ..."
        WithModal(Sub() Find(Of Button)(frm, "ButtonVisualizza").PerformClick(), AddressOf IsMessageBox)
        Find(Of RadioButton)(frm, "RBCorpoOpaco").Checked = True
        Dim Cmb = Find(Of ComboBox)(frm, "ComboBoxCorpoOpaco")
        AnswerFileDialog(sBad)
        Cmb.SelectedItem = "From File ..."
        WithModal(Sub() Find(Of Button)(frm, "ButtonVisualizza").PerformClick(), AddressOf IsMessageBox)
        Assert.False(Find(Of Button)(frm, "ButtonOutput").Enabled)
        Cmb.SelectedIndex = 0
        AnswerFileDialog(sStandard)
        Cmb.SelectedItem = "From File ..."
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        Dim C = ClickThroughDialog(Find(Of Button)(frm, "ButtonOutput"))
        Assert.Equal({26.903, 28.961, 64.363}, {"lblXt", "lblYBig", "lblZt"}.Select(Function(s) Math.Round(CDbl(Num(C, s)), 3)).ToArray())
        C.Dispose()
        frm.Close()
        ' The same two spectra as standard and batch of the ΔE window: ΔE*ab 31.850, CMC 23.494,
        ' CIE94 21.751, CIEDE2000 18.977.
        StartPath.ClickMenu("Colour specification", "Colour difference (ΔE)")
        Dim frmD = StartPath.OpenForm(Of frmDeltaE)()
        Find(Of RadioButton)(frmD, "RBFF").Checked = True
        AnswerFileDialog(sStandard)
        Find(Of Button)(frmD, "ButtonFile").PerformClick()
        AnswerFileDialog(sBatch)
        Find(Of Button)(frmD, "ButtonFile").PerformClick()
        Find(Of Button)(frmD, "ButtonVisualizza").PerformClick()
        Dim D = ClickThroughDialog(Find(Of Button)(frmD, "ButtonShowDE"))
        Assert.Equal({31.85, 23.49, 21.75, 18.98}, {"lblCIE76", "lblCMC", "lblCIE94", "lblCIEDE00"}.Select(Function(s) Math.Round(CDbl(Num(D, s)), 2)).ToArray())
        D.Dispose()
        frmD.Close()
        IO.File.Delete(sStandard) : IO.File.Delete(sBatch) : IO.File.Delete(sBad)
    End Sub

    <Fact>
    Public Sub ParametricFactorsAreSavedReadBackAndUsedByDeltaE()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "Colour difference (ΔE)")
        Dim frm = StartPath.OpenForm(Of frmDeltaE)()
        Find(Of Button)(frm, "ButtonDESetting").PerformClick()
        Dim Setting = StartPath.OpenForm(Of frmDESetting)()
        Find(Of TextBox)(Setting, "txtCMCl").Text = "2"
        Find(Of TextBox)(Setting, "txtCIEDE00kL").Text = "2,0"
        ClickThroughDialog(Find(Of Button)(Setting, "cmdSave")).Dispose()
        Setting.Close()
        ' Read back from the database by the window the main menu opens.
        StartPath.ClickMenu("Monitor", "ΔE parametric factors")
        Setting = StartPath.OpenForm(Of frmDESetting)()
        Assert.Equal({"2", "2"}, {Find(Of TextBox)(Setting, "txtCMCl").Text, Find(Of TextBox)(Setting, "txtCIEDE00kL").Text})
        Setting.Close()
        ' 50, 20, -30 / 55, 15, -25 with CMC 2:1 -> 4.0416 and CIEDE2000 kL = 2 -> 3.6999 (python).
        SetText(frm, {"txtPv1", "txtSv1", "txtTv1", "txtPv2", "txtSv2", "txtTv2"}, {"50", "20", "-30", "55", "15", "-25"})
        Find(Of Button)(frm, "ButtonVisualizza").PerformClick()
        Dim D = ClickThroughDialog(Find(Of Button)(frm, "ButtonShowDE"))
        Assert.Equal({4.042, 3.7}, {Math.Round(CDbl(Num(D, "lblCMC")), 3), Math.Round(CDbl(Num(D, "lblCIEDE00")), 3)})
        D.Dispose()
        ' Closing the ΔE window writes the factors back to 1.
        frm.Close()
        Assert.Equal(1.0F, ColorSpace.DESetting.CMCl)
        Assert.Equal(1.0F, ColorSpace.DESetting.CIEDE00kL)
    End Sub

End Class
