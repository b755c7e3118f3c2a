Imports System.IO
Imports System.Reflection
Imports ColorimetriceXercise
Imports CVC

''' <summary>
''' Dominant wavelength, fundamental systems, transformation matrix, the colour window and the
''' spectral data window, each driven through its real window.
''' </summary>
Public Class ColourWindowJobsTests

    Private Shared Sub Click(ByVal frm As Form, ByVal sButton As String)
        Find(Of Button)(frm, sButton).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Picks sPath in the file dialog Dialog (as a user would, FileOk is raised) once the dialog
    ''' opened by the next call is shown, then closes the dialog.
    ''' </summary>
    Private Shared Sub ChooseFileWhenShown(ByVal Dialog As FileDialog, ByVal sPath As String)
        WhenShown(Function(f) f.GetType().Namespace = "System.Windows.Forms" AndAlso Not IsMessageBox(f),
                  Sub(f)
                      Dialog.FileName = sPath
                      GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Dialog, {New ComponentModel.CancelEventArgs()})
                  End Sub)
    End Sub

    ''' <summary>
    ''' Opens the dominant wavelength job, types neutral and sample, clicks "Compute and show" and
    ''' returns the modal result window's fields.
    ''' </summary>
    Private Shared Function DominantWavelength(ByVal iObserver As Integer, ByVal xn As String, ByVal yn As String, ByVal x As String, ByVal y As String) As Dictionary(Of String, String)
        StartPath.ClickMenu("Colour specification", "Dominant wavelength and purity")
        Dim frm = StartPath.OpenForm(Of frmDominantWavelength)()
        Find(Of ComboBox)(frm, "ComboBoxOsservatore").SelectedIndex = iObserver
        SetText(frm, {"txtxN", "txtyN", "txtxC", "txtyC"}, {xn, yn, x, y})
        Dim R As New Dictionary(Of String, String)
        WhenShown(Of frmDWlGraphics)(Sub(g)
                                         For Each s In {"txtOD1", "txtCOD1", "txtPE1", "txtPC1", "txtxOD1", "txtyOD1"}
                                             R(s) = Find(Of Control)(g, s).Text
                                         Next
                                     End Sub)
        Click(frm, "ButtonCalcola")
        frm.Close()
        Return R
    End Function

    <Fact>
    Public Sub DominantWavelengthAndPurityOfTheIssueSamples()
        StartPath.Main()
        ' CIE '31, N (0.3127, 0.3290), Q (0.45, 0.40): the line N->Q meets the locus between 585
        ' and 586 nm at about (0.548, 0.451); excitation purity |NQ| / |ND| = 0.1546 / 0.2654 = 0.58,
        ' colorimetric purity 0.58 * 0.451 / 0.40 = 0.66.
        Dim R = DominantWavelength(0, "0.3127", "0.3290", "0.45", "0.40")
        Assert.InRange(CDbl(R("txtOD1")), 585, 587)
        Assert.InRange(CDbl(R("txtPE1")), 0.57, 0.59)
        Assert.InRange(CDbl(R("txtPC1")), 0.64, 0.67)
        ' (0.20, 0.50): dominant near 512 nm, the other end of the line lies on the purple line.
        R = DominantWavelength(0, "0.3127", "0.3290", "0.20", "0.50")
        Assert.InRange(CDbl(R("txtOD1")), 511, 513)
        Assert.Equal("", R("txtCOD1"))
        ' A purple (0.40, 0.30) has no dominant wavelength, only the complementary one (about 497 nm).
        R = DominantWavelength(0, "0.3127", "0.3290", "0.40", "0.30")
        Assert.Equal("", R("txtOD1"))
        Assert.InRange(CDbl(R("txtCOD1")), 495, 499)
        ' An empty box is refused with a message; no plot window opens.
        StartPath.ClickMenu("Colour specification", "Dominant wavelength and purity")
        Dim frm = StartPath.OpenForm(Of frmDominantWavelength)()
        SetText(frm, {"txtxC"}, {""})
        WithModal(Sub() Click(frm, "ButtonCalcola"), AddressOf IsMessageBox)
        Assert.Empty(Application.OpenForms.OfType(Of frmDWlGraphics))
        frm.Close()
    End Sub

    <Fact>
    Public Sub DominantWavelengthSkipsTheZeroPaddedStartOfVosAndFundObservers()
        StartPath.Main()
        ' VOS (from 380 nm) and fund 2° (from 390 nm) tables are zero-padded from 360 nm; a locus
        ' built over the padding ran through (0, 0) and gave a "dominant wavelength" there.
        For Each iObs In {2, 3, 4}
            ' Purple sample: only a complementary wavelength (near 493-497 nm), purity on the purple line.
            Dim R = DominantWavelength(iObs, "0.3127", "0.3290", "0.40", "0.30")
            Assert.Equal("", R("txtOD1"))
            Assert.InRange(CDbl(R("txtCOD1")), 485, 505)
            Assert.InRange(CDbl(R("txtPE1")), 0.1, 0.9)
            ' Green sample: dominant wavelength near 510 nm, not on the padding.
            R = DominantWavelength(iObs, "0.3127", "0.3290", "0.20", "0.50")
            Assert.InRange(CDbl(R("txtOD1")), 500, 520)
            Assert.True(CDbl(R("txtyOD1")) > 0.6)
        Next
    End Sub

    <Fact>
    Public Sub FundamentalSystemsOutputShowsLMS()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "Fundamental (cone) systems")
        Dim frm = StartPath.OpenForm(Of frmFundSystems)()
        Dim Values As New Dictionary(Of String, String)
        Dim ReadColour As Action(Of Form) = Sub(g)
                                                 For Each s In {"lblXt", "lblYBig", "lblZt", "lblL", "lblM", "lblS"}
                                                     Values(s) = Find(Of Control)(g, s).Text
                                                 Next
                                             End Sub
        ' VOS, X'Y'Z' 30, 50, 20 -> Smith-Pokorny: L = 0.15516*30 + 0.54308*50 - 0.03287*20 = 31.1514,
        ' M = -0.15516*30 + 0.45692*50 + 0.03287*20 = 18.8486, S = 0.01608*20 = 0.3216.
        Find(Of ComboBox)(frm, "cmbObserver").SelectedIndex = 0
        SetText(frm, {"txtPv", "txtSv", "txtTv"}, {"30", "50", "20"})
        Click(frm, "ButtonDataEnter")
        WhenShown(Of frmColor)(ReadColour)
        Click(frm, "ButtonOutput")
        Assert.Equal(31.1514, CDbl(Values("lblL")), 3)
        Assert.Equal(18.8486, CDbl(Values("lblM")), 3)
        Assert.Equal(0.3216, CDbl(Values("lblS")), 3)
        ' Input LMS for fund 2° and 10°: LMS -> XYZ -> LMS must give the typed values back.
        For Each iObs In {1, 2}
            Find(Of ComboBox)(frm, "cmbObserver").SelectedIndex = iObs
            Find(Of RadioButton)(frm, "RBLMS").Checked = True
            SetText(frm, {"txtPv", "txtSv", "txtTv"}, {"40", "35", "20"})
            Click(frm, "ButtonDataEnter")
            Values.Clear()
            WhenShown(Of frmColor)(ReadColour)
            Click(frm, "ButtonOutput")
            Assert.Equal(40, CDbl(Values("lblL")), 2)
            Assert.Equal(35, CDbl(Values("lblM")), 2)
            Assert.Equal(20, CDbl(Values("lblS")), 2)
        Next
        ' A box left empty is refused with a message, and Output is disabled.
        SetText(frm, {"txtPv"}, {""})
        WithModal(Sub() Click(frm, "ButtonDataEnter"), AddressOf IsMessageBox)
        Assert.False(Find(Of Button)(frm, "ButtonOutput").Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TransformationMatrixOfSRGBPrimaries()
        StartPath.Main()
        StartPath.ClickMenu("Colour specification", "Transformation matrix (new primaries)")
        Dim frm = StartPath.OpenForm(Of frmMatrix)()
        Find(Of ComboBox)(frm, "ComboBoxOsservatore").SelectedIndex = 0
        SetText(frm, {"txtAx", "txtAy", "txtBx", "txtBy", "txtCx", "txtCy", "txtxW", "txtyW"}, {"0.64", "0.33", "0.30", "0.60", "0.15", "0.06", "0.3127", "0.3290"})
        Click(frm, "ButtonCalcola")
        ' The sRGB (IEC 61966-2-1) XYZ -> RGB matrix.
        Dim Expected = {3.241, -1.537, -0.499, -0.969, 1.876, 0.042, 0.056, -0.204, 1.057}
        Dim Names = {"txtXRI", "txtXGI", "txtXBI", "txtYRI", "txtYGI", "txtYBI", "txtZRI", "txtZGI", "txtZBI"}
        For i = 0 To 8
            Assert.Equal(Expected(i), Num(frm, Names(i)), 2)
        Next
        Dim Lum = Find(Of Control)(frm, "lblEquation").Text.Split({"*A+", "*B+", "*C"}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) Double.Parse(s, Globalization.CultureInfo.InvariantCulture)).ToArray()
        Assert.Equal(0.2126, Lum(0), 3)
        Assert.Equal(0.7152, Lum(1), 3)
        Assert.Equal(0.0722, Lum(2), 3)
        ' Diagrams and CMFs in the new primaries open; the CMFs save. Summed over 360-830 nm the
        ' new r, g, b CMFs relate to the summed y like equal-energy white (X = Y = Z = 1) in sRGB:
        ' R = 3.2406 - 1.5372 - 0.4986 = 1.2048, G = 0.9484, B = 0.9087.
        Click(frm, "ButtonGrafici")
        Dim Graph = StartPath.OpenForm(Of frmMCMGraph)()
        Assert.True(Graph.Visible)
        Click(frm, "ButtonCMF")
        Dim Cmf = StartPath.OpenForm(Of frmMCMcmf)()
        Dim sFile = Path.Combine(Path.GetTempPath(), "i5b-mcmcmf.txt")
        Cmf.SaveCMF(sFile)
        Dim Lines = File.ReadAllLines(sFile)
        Assert.Equal("471", Lines(0))
        Dim Sums(2) As Double
        For Each l In Lines.Skip(1)
            Dim p = l.Split(","c).Select(Function(s) Double.Parse(s.Trim(), Globalization.CultureInfo.InvariantCulture)).ToArray()
            For k = 0 To 2 : Sums(k) += p(k + 1) : Next
        Next
        Dim SumY = CMFCC.CMF("CIE '31").Ycmf.Sum()
        Assert.InRange(Sums(0) / SumY, 1.2028, 1.2068)
        Assert.InRange(Sums(1) / SumY, 0.9464, 0.9504)
        Assert.InRange(Sums(2) / SumY, 0.9067, 0.9107)
        File.Delete(sFile)
        Cmf.Close() : Graph.Close() : frm.Close()
    End Sub

    ''' <summary>
    ''' Saves the colour window Col to a .cvc file, reopens it as File > "Open colour file ..."
    ''' does and returns the reopened window.
    ''' </summary>
    Private Shared Function SaveAndReopen(ByVal Col As frmColor, ByVal sFile As String) As frmColor
        WhenShown(AddressOf IsMessageBox)
        Col.SaveCVCFile(sFile)
        Utility.OpenCVCFile(sFile)
        Dim Reopened = StartPath.OpenForm(Of frmColor)()
        Assert.NotSame(Col, Reopened)
        Return Reopened
    End Function

    <Fact>
    Public Sub ColourWindowOpensItsWindowsAndReopensASavedFile()
        StartPath.Main()
        ' CIE '31, D65, XYZ 41.24, 21.26, 1.93 (sRGB red).
        Dim Col As New frmColor
        Col.ShowXYZ = True : Col.ShowLABLUV = True : Col.Showuv = True : Col.ShowWTIndex = True
        Col.InitializefrmColor("CIE '31", "D65", New ColorSpace.struct_XYZ With {.X = 41.24, .Y = 21.26, .Z = 1.93})
        Col.Show()
        Application.DoEvents()
        Dim LabShown = Num(Col, "lblLstar")
        Assert.Equal(53.2, LabShown, 0)
        ' The graph window's and the colour window's Load hook their back buttons.
        Dim GraphClosedByBack As Boolean
        WhenShown(Of frmCIEGraphics)(Sub(g)
                                         AddHandler g.FormClosing, Sub() GraphClosedByBack = True
                                         Find(Of Button)(g, "ButtonOK").PerformClick()
                                     End Sub)
        Click(Col, "ButtonDiagrammi")
        Assert.True(GraphClosedByBack)
        ' The diagram windows also take the white by name or as a reference white structure.
        Dim Red As New ColorSpace.struct_XYZ With {.X = 41.24, .Y = 21.26, .Z = 1.93}
        Dim W31 = ReferenceWhite.ReferenceWhite("CIE '31", "D65"), WVos = ReferenceWhite.ReferenceWhite("VOS XYZ", "D65")
        Dim FundRef As New frmFundGraphics
        FundRef.InitializefrmVOSGraphics("VOS XYZ", WVos.CIEColorSystems.XYZ.X, WVos.CIEColorSystems.XYZ.Y, WVos.CIEColorSystems.XYZ.Z, Red)
        For Each ByName In {True, False}
            Dim G As New frmCIEGraphics With {.ShowLABLUV = True}
            If ByName Then G.InitializefrmCIEGraphics("CIE '31", "D65", Red) Else G.InitializefrmCIEGraphics("CIE '31", W31, Red)
            Assert.Equal(LabShown, Num(G, "lblLstar"))
            Dim F As New frmFundGraphics
            If ByName Then F.InitializefrmVOSGraphics("VOS XYZ", "D65", Red) Else F.InitializefrmVOSGraphics("VOS XYZ", WVos, Red)
            Assert.Equal(Find(Of Control)(FundRef, "PBCD").BackColor, Find(Of Control)(F, "PBCD").BackColor)
            G.Dispose() : F.Dispose()
        Next
        FundRef.Dispose()
        Click(Col, "ButtonMRGB")
        Dim RGBw = StartPath.OpenForm(Of frmRGB)()
        Assert.True(RGBw.Visible)
        Click(Col, "ButtonWTI")
        Dim WTI = StartPath.OpenForm(Of frmWTIndex)()
        ' x = 41.24 / 64.43 = 0.64007, y = 0.32997; D65 white (0.3127, 0.3290):
        ' W = 21.26 + 800 (0.3127 - 0.64007) + 1700 (0.3290 - 0.32997) = -242.3,
        ' T = 1000 (0.3127 - 0.64007) - 650 (0.3290 - 0.32997) = -326.7.
        Assert.InRange(Num(WTI, "lblW"), -242.8, -241.8)
        Assert.InRange(Num(WTI, "lblTW"), -327.2, -326.2)
        RGBw.Close() : WTI.Close()

        Dim sFile = Path.Combine(Path.GetTempPath(), "i5b-cie31.cvc")
        Dim Reopened = SaveAndReopen(Col, sFile)
        For Each s In {"lblXt", "lblYBig", "lblZt", "lblLstar", "lblastar", "lblbstar", "lbluap", "lblvap"}
            Assert.Equal(Find(Of Control)(Col, s).Text, Find(Of Control)(Reopened, s).Text)
        Next
        Reopened.Close()
        ' A truncated file fails to open; the next file still opens.
        Dim sCut = Path.Combine(Path.GetTempPath(), "i5b-cut.cvc")
        File.WriteAllLines(sCut, File.ReadAllLines(sFile).Take(2))
        Assert.ThrowsAny(Of Exception)(Sub() Utility.OpenCVCFile(sCut))
        SaveAndReopen(Col, sFile).Close()
        Click(Col, "ButtonOK")
        Assert.True(Col.IsDisposed)
        File.Delete(sFile) : File.Delete(sCut)
    End Sub

    <Fact>
    Public Sub ColourFileOfAnLMSObserverReopens()
        StartPath.Main()
        ' A VOS / fund file has a short SHOW line (XYZ and LMS flags, no OPTIONS); reading it as
        ' a CIE file ran past the end of the file.
        For Each sObs In {"VOS XYZ", "SS10 XYZ"}
            Dim Col As New frmColor
            Col.ShowXYZ = True : Col.ShowLMS = True
            Col.InitializefrmColor(sObs, "D65", New ColorSpace.struct_XYZ With {.X = 30, .Y = 50, .Z = 20})
            Col.Show()
            Application.DoEvents()
            Dim sFile = Path.Combine(Path.GetTempPath(), "i5b-lms.cvc")
            Dim Reopened = SaveAndReopen(Col, sFile)
            For Each s In {"lblXt", "lblYBig", "lblZt", "lblL", "lblM", "lblS"}
                Assert.Equal(Find(Of Control)(Col, s).Text, Find(Of Control)(Reopened, s).Text)
            Next
            Assert.True(Find(Of Control)(Reopened, "PLMS").Visible)
            Reopened.Close() : Col.Close()
            File.Delete(sFile)
        Next
    End Sub

    Private Shared Function RedCurveAboveZero(ByVal Bmp As Bitmap) As Boolean
        For y = 0 To Bmp.Height - 30
            For x = 0 To Bmp.Width - 1 Step 2
                Dim p = Bmp.GetPixel(x, y)
                If p.A > 0 AndAlso p.R > 200 AndAlso p.G < 60 AndAlso p.B < 60 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub SpectralDataWindowShowsAndSavesSpectraAndCMFs()
        StartPath.Main()
        StartPath.ClickMenu("Light", "Spectral data and weighted CMF")
        Dim frm = StartPath.OpenForm(Of frmSpectra)()
        Dim Dlg = Field(Of SaveFileDialog)(frm, "_SaveFileDialog1")
        Dim sDir = Path.GetTempPath()
        ' Illuminant D65, saved at 1 nm: 421 values, 100 at 560 nm (normalisation point).
        Find(Of ComboBox)(frm, "cmbIlluminant").Text = "D65"
        Click(frm, "ButtonVisualizza")
        Dim sIll = Path.Combine(sDir, "i5b-d65.txt")
        ChooseFileWhenShown(Dlg, sIll)
        Click(frm, "ButtonSaveF")
        Dim Lines = File.ReadAllLines(sIll)
        Assert.Equal("421", Lines(0).Trim())
        Assert.Equal(100, Double.Parse(Lines(201).Split(","c)(1), Globalization.CultureInfo.InvariantCulture), 1)
        ' CIE '31 CMFs at 1 nm: 471 rows; ybar(555) = 1.
        Find(Of RadioButton)(frm, "RBCMF").Checked = True
        Find(Of ComboBox)(frm, "ComboBoxOsservatore").SelectedIndex = 0
        Click(frm, "ButtonVisualizza")
        ' The plot shows xbar (red) too, not only a flat red line on the zero line.
        Assert.True(RedCurveAboveZero(Field(Of Bitmap)(frm, "OffBMP")))
        Dim sCmf = Path.Combine(sDir, "i5b-cmf.txt")
        ChooseFileWhenShown(Dlg, sCmf)
        Click(frm, "ButtonSaveF")
        Lines = File.ReadAllLines(sCmf)
        Assert.Equal("471", Lines(0))
        Assert.Equal(1, Double.Parse(Lines(196).Split(","c)(2), Globalization.CultureInfo.InvariantCulture), 3)
        ' Weighted CMF, CIE '31 under D65: the weighted ybar sums to 100 (Y of the white), and
        ' the weighted xbar and zbar to the white's X = 95.04 and Z = 108.88; 10 nm gives 43 rows,
        ' 20 nm every second one (22).
        Find(Of RadioButton)(frm, "RBWCMF").Checked = True
        Click(frm, "ButtonVisualizza")
        Assert.True(RedCurveAboveZero(Field(Of Bitmap)(frm, "OffBMP")))
        Dim s10 = Path.Combine(sDir, "i5b-w10.txt")
        ChooseFileWhenShown(Dlg, s10)
        Click(frm, "ButtonS10")
        Dim Rows = File.ReadAllLines(s10).Skip(1).Select(Function(l) l.Split(","c).Select(Function(v) Double.Parse(v.Trim(), Globalization.CultureInfo.InvariantCulture)).ToArray()).ToArray()
        Assert.Equal(43, Rows.Length)
        Assert.Equal(100, Rows.Sum(Function(r) r(2)), 0)
        Assert.Equal(95.04, Rows.Sum(Function(r) r(1)), 0)
        Assert.Equal(108.88, Rows.Sum(Function(r) r(3)), 0)
        Dim s20 = Path.Combine(sDir, "i5b-w20.txt")
        ChooseFileWhenShown(Dlg, s20)
        Click(frm, "ButtonS20")
        Assert.Equal(1 + 22, File.ReadAllLines(s20).Length)
        ' A spectrum from a file (format of Spectrum.ReadSpectrumFromFile: count, then
        ' "wavelength , value" lines), 400-700 nm at 10 nm, peak 0.8 at 550 nm -> 80 %.
        Dim sSpec = Path.Combine(sDir, "i5b-spectrum.txt")
        File.WriteAllLines(sSpec, {"31"}.Concat(Enumerable.Range(0, 31).Select(Function(i) (400 + 10 * i) & " , " & (0.8 - Math.Abs(i - 15) * 0.04).ToString(Globalization.CultureInfo.InvariantCulture))).ToArray())
        Find(Of RadioButton)(frm, "RBFile").Checked = True
        ChooseFileWhenShown(Field(Of OpenFileDialog)(GetType(CVCCommonRoutines), "_OpenFileDiag"), sSpec)
        Click(frm, "ButtonOpenF")
        Click(frm, "ButtonVisualizza")
        Assert.Equal(80, Num(frm, "lblMaxSpectra"), 0)
        frm.Close()
        For Each f In {sIll, sCmf, s10, s20, sSpec}
            File.Delete(f)
        Next
    End Sub

End Class
