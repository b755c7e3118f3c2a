''' <summary>
''' Pigments and printing: four-pigment mixing (frm4PigmentMix, frm4Graph, frm4MixColors), the
''' spectral functions of two pigments (frm2Graph, opened from frm4PigmentMix) and half-tone
''' printing (frmScreenPlatePrinting, frmSPPGamut, CVC.frmUserInks).
''' </summary>
Public Class PigmentPrintingJobsTests

    <Fact>
    Public Sub FourPigmentMixingShowsPigmentsCurvesAndTheGridOfMixtures()
        StartPath.Main()
        StartPath.ClickMenu("Pigments and printing", "Four-pigment mixing")
        Dim Mix = StartPath.OpenForm(Of frm4PigmentMix)()
        Try
            Dim Names = {"White a", "Yellow h", "Red a", "Blue a"}
            PickPigments(Mix, "RBbiancoa", "RBGialloh", "RBRossoa", "RBBlua")
            ' Each slot shows its pigment mixed 50/50 with White a.
            Dim Slots = {"PBprimoPigmento", "PBsecondoPigmento", "PBterzoPigmento", "PBquartoPigmento"}
            For k = 0 To 3
                Dim Half = CVC.KMSMixture.GetKMS2PigmentsMixture("CIE '31", "D65", Names(k), "White a", 50, 50)
                Assert.Equal(Half.ColorIM(0).ToArgb, Find(Of PictureBox)(Mix, Slots(k)).BackColor.ToArgb)
            Next

            ' "Show four pigment characteristics": one dot per pigment on the CIE 1931 diagram, at
            ' (40 + x·size, height - 20 - y·size) with size = height - 40, in the pigment's colour.
            Find(Of Button)(Mix, "ButtonMiscela").PerformClick()
            Dim Diagram As Bitmap = Field(Mix, "OffBmpSpectrum")
            Dim H = Find(Of PictureBox)(Mix, "PBSpectrum").Height
            For Each Name In Names
                Dim PM = CVC.KMSMixture.Pigment("CIE '31", "D65", Name)
                Dim Px = Diagram.GetPixel(CInt(40 + PM.CIEColorSystems.xyY.x * (H - 40)), CInt(H - 20 - PM.CIEColorSystems.xyY.y * (H - 40)))
                Assert.Equal(PM.ColorP.ToArgb, Px.ToArgb)
            Next
            ' Pure White a is near white on the monitor (it showed grey before GetPigment scaled
            ' by the white's XYZ).
            Assert.True(CVC.KMSMixture.Pigment("CIE '31", "D65", "White a").ColorP.G >= 250)

            ' "Show spectral functions": S of Yellow h peaks at 520 nm (0.329322), sample 6 of the
            ' 16 from 400 to 700 nm, so x = 6·width/15 and y = height - 20 - 0.329322·120.
            WithModal(Of frm4Graph)(Sub() Find(Of Button)(Mix, "ButtonShowGraph").PerformClick(),
                Sub(G)
                    Dim S As Bitmap = Field(G, "OffBmpDiff")
                    Dim Yellow = CVC.KMSMixture.Pigment("CIE '31", "D65", "Yellow h")
                    Assert.True(HasPixelNear(S, 6 * S.Width / 15, S.Height - 20 - 0.329322 * 120, Yellow.ColorP))
                End Sub)

            ' "Show colours of the selected pigment mixtures".
            WithModal(Of frm4MixColors)(Sub() Find(Of Button)(Mix, "ButtonVisualizzaMiscele").PerformClick(),
                Sub(Grid)
                    ' Blue a at 10 %, D65, CIE '31, no specular component.
                    Find(Of ScrollBar)(Grid, "SBPigm4").Value = 10
                    Find(Of Button)(Grid, "Button1").PerformClick()
                    ' 231 patches, column i = White a at 5i %, row j = Yellow h at 5j %; the
                    ' library's mixtures are indexed (row, column).
                    Assert.Equal(231, Enumerable.Range(0, 441).Count(Function(k) Grid.Controls.Find((k Mod 21) & "-" & (k \ 21), True).Length = 1))
                    Dim Expected = CVC.KMSMixture.GetKMS4PigmentsMixture("CIE '31", "D65", "White a", "Yellow h", "Red a", "Blue a", 10, False, 1)
                    Assert.Equal(Expected.ColorIM(0, 10).ToArgb, Find(Of PictureBox)(Grid, "10-0").BackColor.ToArgb)
                    ' Column 10, row 0: White a 50 % and Red a 50 % of the 90 % left by Blue a.
                    Dim Patch = ClickPatch(Grid, "10-0")
                    Assert.Equal(Expected.XYZIM(0, 10).Y, CDbl(Find(Of Control)(Patch, "lblYBig").Text), 3)
                    Assert.Equal({"White a", "45%", "Yellow h", "0%", "Red a", "45%", "Blue a", "10%"},
                                 {"lblI1Name4", "lblI1Conc4", "lblI2Name4", "lblI2Conc4", "lblI3Name4", "lblI3Conc4", "lblI4Name4", "lblI4Conc4"}.Select(Function(n) Find(Of Control)(Patch, n).Text).ToArray)

                    ' A, CIE '64, specular included, n = 1.5, Blue a at 0 %: the corner 20-0 is pure
                    ' White a. By hand from the pigment's own reflectance R (CVC.KMSMixture.Pigment):
                    ' Ps = (0.5/2.5)^2 = 0.04, R' = 0.04 + 0.96·0.6·R/(1 - 0.4·R), and X, Y, Z =
                    ' sum of R'·(Wx, Wy, Wz) over 400..700 nm with the [KMS O64W] weights for A.
                    Find(Of ComboBox)(Grid, "ComboBoxOsservatore").SelectedItem = "CIE '64"
                    Find(Of ComboBox)(Grid, "cmbIlluminant").SelectedItem = "A"
                    Find(Of CheckBox)(Grid, "CBComponenteSpeculare").Checked = True
                    Find(Of NumericUpDown)(Grid, "txtIndiceRifrazione").Value = 1.5D
                    Find(Of ScrollBar)(Grid, "SBPigm4").Value = 0
                    Find(Of Button)(Grid, "Button1").PerformClick()
                    Dim R = CVC.KMSMixture.Pigment("CIE '64", "A", "White a").ReflectionP
                    Dim W = CVC.CVCDatabase.DoSelectQuery("SELECT * FROM [KMS O64W]").Tables(0).Select("Ill = 'A' AND WaveLength >= 400 AND WaveLength <= 700", "WaveLength")
                    Dim Rs = R.Select(Function(v) 0.04 + 0.96 * 0.6 * v / (1 - 0.4 * v)).ToArray
                    Patch = ClickPatch(Grid, "20-0")
                    Assert.Equal("100%", Find(Of Control)(Patch, "lblI1Conc4").Text)
                    Assert.Equal(Enumerable.Range(0, 16).Sum(Function(i) Rs(i) * CDbl(W(i)("Wx"))), CDbl(Find(Of Control)(Patch, "lblXt").Text), 2)
                    Assert.Equal(Enumerable.Range(0, 16).Sum(Function(i) Rs(i) * CDbl(W(i)("Wy"))), CDbl(Find(Of Control)(Patch, "lblYBig").Text), 2)
                    Assert.Equal(Enumerable.Range(0, 16).Sum(Function(i) Rs(i) * CDbl(W(i)("Wz"))), CDbl(Find(Of Control)(Patch, "lblZt").Text), 2)
                End Sub)
        Finally
            CloseAll(Of CVC.frmColor)()
            Mix.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TwoPigmentButtonShowsTheElevenMixturesOfTheFirstTwoPigments()
        StartPath.Main()
        Dim Mix As New frm4PigmentMix
        Mix.Show()
        Application.DoEvents()
        Try
            PickPigments(Mix, "RBGialloh", "RBBlua")
            Dim Expected = CVC.KMSMixture.GetKMS2PigmentsMixture("CIE '31", "D65", "Yellow h", "Blue a")
            WithModal(Of frm2Graph)(Sub() Find(Of Button)(Mix, "ButtonShow2Graph").PerformClick(),
                Sub(G)
                    Dim Colours As Color() = Field(G, "CIG")
                    Dim Xs As Single() = Field(G, "XXG")
                    Dim Ys As Single() = Field(G, "YYG")
                    Assert.Equal(11, Colours.Length)
                    Assert.Equal(Expected.ColorIM, Colours)
                    Assert.Equal(Expected.xyzccIM.Select(Function(c) c.xcc).ToArray, Xs)
                    Assert.Equal(Expected.xyzccIM.Select(Function(c) c.ycc).ToArray, Ys)
                    Assert.Equal(Expected.ReflIM, CType(Field(G, "RRG"), Single(,)))
                    Assert.Equal(Expected.LogFIM, CType(Field(G, "LOGFG"), Single(,)))
                    ' Point 0 is pure Blue a and point 10 pure Yellow h: same colour and
                    ' chromaticity as KMSMixture's single pigments.
                    Dim Blue = CVC.KMSMixture.Pigment("CIE '31", "D65", "Blue a")
                    Dim Yellow = CVC.KMSMixture.Pigment("CIE '31", "D65", "Yellow h")
                    Assert.Equal(Blue.ColorP, Colours(0))
                    Assert.Equal(Yellow.ColorP, Colours(10))
                    Assert.Equal(Blue.CIEColorSystems.xyY.x, Xs(0), 4)
                    Assert.Equal(Yellow.CIEColorSystems.xyY.y, Ys(10), 4)
                    ' Pure Yellow h at 640 nm (sample 12): R = 1/(1 + a + sqrt(a² + 2a)) with
                    ' a = K/S = 0.000128328/0.202317; ln a = -7.37. The reflectance chart puts it at
                    ' (12·w/15, h - 20 - 160·R), the log chart at (12·w/15, h/2 + 7·ln a).
                    Dim a = 0.000128328 / 0.202317
                    Dim Refl As Bitmap = Field(G, "OffBmpRifl")
                    Dim LogC As Bitmap = Field(G, "OffBmpLog")
                    Assert.True(HasPixelNear(Refl, 12 * Refl.Width / 15, Refl.Height - 20 - 160 / (1 + a + Math.Sqrt(a * a + 2 * a)), Colours(10)))
                    Assert.True(HasPixelNear(LogC, 12 * LogC.Width / 15, LogC.Height / 2 + 7 * Math.Log(a), Colours(10)))
                End Sub)
        Finally
            Mix.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HalfTonePrintingGridsGamutAndUserInks()
        StartPath.Main()
        StartPath.ClickMenu("Pigments and printing", "Half-tone printing")
        Dim SPP = StartPath.OpenForm(Of frmScreenPlatePrinting)()
        Try
            Find(Of RadioButton)(SPP, "RBcianoX").Checked = True
            Find(Of RadioButton)(SPP, "RBmagentaY").Checked = True
            Dim Third = Find(Of ScrollBar)(SPP, "SBInchiostro")

            ' Yellow at 0 %: the 0 %/0 % corner is the paper white of each set.
            Third.Value = 0
            Compute(SPP, "RBInkISO5")
            Assert.Equal(CVC.ScreenPlatePrinting.ISOInkSPP.ISOInkColorSet.WhiteIC.ColorI, Find(Of PictureBox)(SPP, "0-0").BackColor)
            Dim Paper = ClickPatch(SPP, "0-0")
            Assert.Equal(72.065, CDbl(Find(Of Control)(Paper, "lblYBig").Text), 3)
            ' The colour window's Load wires its back arrow.
            Find(Of Button)(Paper, "ButtonOK").PerformClick()
            Assert.True(Paper.IsDisposed)

            ' Yellow at 20 %: 11 × 11 grid, cyan on the abscissa and magenta on the ordinate. Patch
            ' weights (Demichel): white (1-c)(1-m)(1-y), cyan c(1-m)(1-y), ... black c·m·y.
            ' Ideal inks, c = m = 0.5, y = 0.2: Y = 0.2(W + C + M + B) + 0.05(Y + R + G + K)
            '   D65: 0.2(100 + 71.362 + 33.5023 + 4.8643) + 0.05(95.1357 + 28.638 + 66.4977) = 51.4593
            '   A:   0.2(100 + 57.4467 + 44.3826 + 1.8293) + 0.05(98.1707 + 42.5533 + 55.6174) = 50.5488
            ' Others at c = m = 0: Y = 0.8·Ywhite + 0.2·Yyellow
            '   CEI and ISO 1: 0.8·87.618 + 0.2·74.164 = 84.9272; ISO 5: 0.8·72.065 + 0.2·67.987 = 71.2494
            '   User inks (L* 93 and 88, Yn = 100): 0.8·100(109/116)³ + 0.2·100(104/116)³ = 80.7867
            Third.Value = 20
            Dim Cases = {("RBInchiostriIdeali", "D65", "5-5", 51.4593, "50%"), ("RBInchiostriIdeali", "A", "5-5", 50.5488, "50%"),
                         ("RBInchiostriStandard", "", "0-0", 84.9272, "0%"), ("RBInkISO1", "", "0-0", 84.9272, "0%"),
                         ("RBInkISO5", "", "0-0", 71.2494, "0%"), ("RBInkPersonal", "", "0-0", 80.7867, "0%")}
            For Each C In Cases
                If C.Item2 <> "" Then Find(Of ComboBox)(SPP, "cmbIlluminant").SelectedItem = C.Item2
                Compute(SPP, C.Item1)
                Assert.Equal(121, SPP.Controls.OfType(Of PictureBox).Count(Function(p) p.Name Like "*#-#*"))
                Dim Patch = ClickPatch(SPP, C.Item3)
                Assert.Equal(C.Item4, CDbl(Find(Of Control)(Patch, "lblYBig").Text), 3)
                Assert.Equal({C.Item5, C.Item5, "20%"}, {"lblCyan", "lblMagenta", "lblYellow"}.Select(Function(n) Find(Of Control)(Patch, n).Text).ToArray)
                If C.Item2 = "A" Then
                    ' The gamut of the ideal inks under A: the cyan ink's dot at
                    ' (70 + 440·0.246378, 400 - 440·0.465557), under the hexagon's lines.
                    WithModal(Of frmSPPGamut)(Sub() Find(Of Button)(SPP, "ButtonGamut").PerformClick(),
                        Sub(G)
                            Assert.Equal("A", Find(Of Label)(G, "lblIlluminante").Text)
                            Dim Plot As Bitmap = Field(G, "OffBmp")
                            Assert.True(HasPixelNear(Plot, 70 + 440 * 0.246378, 400 - 440 * 0.465557, Color.Cyan))
                        End Sub)
                End If
            Next

            ' User inks: a non-numeric value is refused before anything is written; cyan L* = 60
            ' is saved (Y = 100·(76/116)³ = 28.1233); closing the printing window writes the
            ' defaults back.
            WithModal(Of CVC.frmUserInks)(Sub() Find(Of Button)(SPP, "ButtonUIEdit").PerformClick(),
                Sub(U)
                    Find(Of TextBox)(U, "txtPvC").Text = "abc"
                    Assert.Throws(Of ArgumentException)(Sub() Find(Of Button)(U, "cmdSave").PerformClick())
                    Assert.Equal(54.0, UserCyan1())
                    Find(Of TextBox)(U, "txtPvC").Text = "60"
                    Using Closer = CloseMessageBoxes()
                        Find(Of Button)(U, "cmdSave").PerformClick()
                    End Using
                End Sub)
            Assert.Equal(60.0, UserCyan1())
            Assert.Equal(28.1233, CVC.ScreenPlatePrinting.UserInkSPP.UserInkColorSet.CyanIC.CIEColorSystems.XYZ.Y, 3)
        Finally
            CloseAll(Of CVC.frmColor)()
            SPP.Close()
        End Try
        Assert.Equal(54.0, UserCyan1())
    End Sub

#Region "Helpers"

    ''' <summary>
    ''' Checks the slot radio button, then the pigment, for the first, second ... slot.
    ''' </summary>
    Private Shared Sub PickPigments(ByVal Mix As frm4PigmentMix, ByVal ParamArray Pigments() As String)
        Dim SlotButtons = {"RBprimoPigmento", "RBsecondoPigmento", "RBTerzoPigmento", "RBquartoPigmento"}
        For k = 0 To Pigments.Length - 1
            Find(Of RadioButton)(Mix, SlotButtons(k)).Checked = True
            Dim B = Find(Of RadioButton)(Mix, Pigments(k))
            ' A button that is already checked raises nothing, so it is cleared first.
            B.Checked = False
            B.Checked = True
        Next
    End Sub

    Private Shared Sub Compute(ByVal SPP As frmScreenPlatePrinting, ByVal InkButton As String)
        Find(Of RadioButton)(SPP, InkButton).Checked = True
        Find(Of Button)(SPP, "ButtonMiscela").PerformClick()
    End Sub

    Private Shared Function HasPixelNear(ByVal Bmp As Bitmap, ByVal X As Double, ByVal Y As Double, ByVal C As Color) As Boolean
        For dx = -1 To 1
            For dy = -1 To 1
                If Bmp.GetPixel(CInt(X) + dx, CInt(Y) + dy).ToArgb = C.ToArgb Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' A timer that closes the message boxes shown while it lives.
    ''' </summary>
    Private Shared Function CloseMessageBoxes() As Timer
        Dim Tmr As New Timer With {.Interval = 50}
        AddHandler Tmr.Tick, Sub()
                                 For Each Box In Application.OpenForms.Cast(Of Form).Where(AddressOf IsMessageBox).ToList()
                                     Box.Close()
                                 Next
                             End Sub
        Tmr.Start()
        Return Tmr
    End Function

    Private Shared Function UserCyan1() As Double
        Return CDbl(CVC.CVCDatabase.DoSelectQuery("SELECT Cyan1 FROM [User Inks] WHERE Attuale = 1").Tables(0).Rows(0)(0))
    End Function

#End Region

End Class
