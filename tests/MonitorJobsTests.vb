Imports ColorimetriceXercise

''' <summary>
''' The order test and RGB synthesis (E20, E22), the monitor set-up and gamma evaluation (L1, L2)
''' and the About window (L8), each opened from the main menu.
''' </summary>
Public Class MonitorJobsTests

    Private Shared Function PixelAt(ByVal Pic As Control, ByVal x As Integer, ByVal y As Integer) As Color
        Dim Bmp As New Bitmap(Pic.Width, Pic.Height)
        Pic.DrawToBitmap(Bmp, New Rectangle(0, 0, Pic.Width, Pic.Height))
        Return Bmp.GetPixel(x, y)
    End Function

    ''' <summary>
    ''' Copies the database the library uses, runs the test body, then puts the file back and
    ''' reloads the library from it.
    ''' </summary>
    Private Shared Sub WithDatabaseRestored(ByVal Body As Action)
        Dim sDB As String = IO.Path.Combine(Application.StartupPath, "CVC2015.db")
        Dim sCopy As String = sDB & ".monitorjobs"
        IO.File.Copy(sDB, sCopy, True)
        Try
            Body()
        Finally
            IO.File.Copy(sCopy, sDB, True)
            IO.File.Delete(sCopy)
            StartPath.Main().LoadCVC()
        End Try
    End Sub

    <Fact>
    Public Sub OrderTestPlacesUndoesAndDrawsTheUsersOrder()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "Colour order test")
        Dim Test = StartPath.OpenForm(Of frmOrderTest)()
        Assert.Equal(CVC.FarnsworthTest.FTBackGround, Test.BackColor)
        Dim PBIn = Find(Of GroupBox)(Test, "GroupBox1").Controls.Cast(Of PictureBox).ToArray()
        Dim PBOut = Find(Of GroupBox)(Test, "GroupBox2").Controls.Cast(Of PictureBox).ToArray()
        ' Caps are clicked by the panel they show: slot i shows panel Disordine(i); the pilot (0)
        ' is placed by Load.
        Dim Place = Sub(iPanel As Integer) Raise(PBIn(Array.IndexOf(Test.Disordine, iPanel)), "OnClick", EventArgs.Empty)
        Assert.Equal(0, Test.UserChoice(0))
        For k As Integer = 1 To 12
            Place(k)
        Next
        Assert.Equal(Enumerable.Range(0, 13), Test.UserChoice)

        ' Only the last placed cap is taken back; the pilot never.
        Raise(PBOut(5), "OnClick", EventArgs.Empty)
        Assert.Equal(13, Test.Position)
        For k As Integer = 12 To 0 Step -1
            Raise(PBOut(k), "OnClick", EventArgs.Empty)
        Next
        Assert.Equal(1, Test.Position)
        Assert.Equal(-1, Test.UserChoice(1))
        Assert.False(PBOut(1).Visible)
        ' A wrong order: the last cap (5P) straight after the pilot, then the others.
        Place(12)
        For k As Integer = 1 To 11
            Place(k)
        Next
        Assert.Equal(New Integer() {0, 12, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11}, Test.UserChoice)

        ' The result window (opened modally by the button) is shown with the same state. Chart
        ' (x, y) is drawn at (130 + 416x, 456 - 416y): pilot (0.228, 0.254) at (224.8, 350.3), cap
        ' 5P (0.295, 0.261) at (252.7, 347.4), filled circles of radius 5 (lines start at their
        ' centres); the wrong order joins them, the midpoint
        ' (238.8, 348.9) is on that line, far from the pilot's right-order line to (0.235, 0.277).
        Dim ResultOf = Function(Order As Integer()) As frmTestResult
                           Dim R As New frmTestResult
                           R.BGCR = Test.BGCO
                           R.OrdineUtente = Order
                           R.Show()
                           Application.DoEvents()
                           Return R
                       End Function
        Dim Wrong = ResultOf(Test.UserChoice)
        Dim Diagram = Find(Of PictureBox)(Wrong, "PictureBox1")
        Assert.Equal(CVC.FarnsworthTest.PanelFT(1, 25).ColorFT.ToArgb(), PixelAt(Diagram, 222, 352).ToArgb())
        Assert.Equal(CVC.FarnsworthTest.PanelFT(13, 25).ColorFT.ToArgb(), PixelAt(Diagram, 255, 349).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), PixelAt(Diagram, 239, 349).ToArgb())
        ' Protan lines meet at chart (0.747, 0.253), drawn at (440.8, 350.8).
        Find(Of RadioButton)(Wrong, "RBprotanope").Checked = True
        Application.DoEvents()
        Assert.Equal(Color.Red.ToArgb(), PixelAt(Diagram, 440, 351).ToArgb())
        Wrong.Close()
        Dim Right = ResultOf(Enumerable.Range(0, 13).ToArray())
        Assert.Equal(Color.White.ToArgb(), PixelAt(Find(Of PictureBox)(Right, "PictureBox1"), 239, 349).ToArgb())
        Right.Close()
        Test.Close()
    End Sub

    <Fact>
    Public Sub RGBSynthesisSwatchFollowsTheBarsAndTheGamma()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "RGB additive synthesis")
        Dim Synth = StartPath.OpenForm(Of frmRGBSynthesis)()
        ' Monitor gamma g = 2.2 (sRGB row). Colora: r' = 255 (v/255)^(1/g); ChangeGamma with slider
        ' G: 255 (CInt(r')/255)^(g/G). v = 125, G = 2.2: r' = 184.4 -> 184. G = 0.9: 255 (184/255)^
        ' 2.444 = 114.9 -> 115. B v = 64: b' = 255 (64/255)^(1/2.2) = 136.0 -> 136, G = 0.9: 255
        ' (136/255)^2.444 = 54.9 -> 55; G = 255 stays 255.
        Scroll(Find(Of HScrollBar)(Synth, "SBcR"), 125, ScrollEventType.ThumbPosition)
        Dim Swatch = Find(Of PictureBox)(Synth, "PBColor")
        Assert.Equal("125", Find(Of Label)(Synth, "lblRC").Text)
        Assert.Equal(Color.FromArgb(184, 0, 0).ToArgb(), Swatch.BackColor.ToArgb())
        Scroll(Find(Of HScrollBar)(Synth, "SBGamma"), 9, ScrollEventType.ThumbPosition)
        Assert.Equal("0.9", Find(Of Label)(Synth, "lblGamma").Text)
        Assert.Equal(Color.FromArgb(115, 0, 0).ToArgb(), Swatch.BackColor.ToArgb())
        Scroll(Find(Of HScrollBar)(Synth, "SBcG"), 255, ScrollEventType.ThumbPosition)
        Scroll(Find(Of HScrollBar)(Synth, "SBcB"), 64, ScrollEventType.ThumbPosition)
        Assert.Equal(Color.FromArgb(115, 255, 55).ToArgb(), Swatch.BackColor.ToArgb())
        Synth.Close()
    End Sub

    <Fact>
    Public Sub MonitorSetUpSavesCustom1RedAndTheMatrixFollows()
        WithDatabaseRestored(
            Sub()
                StartPath.Main()
                StartPath.ClickMenu("Monitor", "Monitor set-up")
                Dim Setup = StartPath.OpenForm(Of CVC.frmSetupMonitor)()
                Find(Of ComboBox)(Setup, "ComboMonitor").SelectedIndex = 1
                Application.DoEvents()
                Assert.Equal("Custom 1", Find(Of TextBox)(Setup, "txtModel").Text)
                Find(Of TextBox)(Setup, "txtxRCIE31").Text = "0.68"
                Find(Of TextBox)(Setup, "txtyRCIE31").Text = "0.31"
                WithModal(Sub() Find(Of Button)(Setup, "cmdSave").PerformClick(), AddressOf IsMessageBox)
                ' An edit after saving asks again on OK; leaving without saving drops only the edit.
                Find(Of TextBox)(Setup, "txtyRCIE31").Text = "0.32"
                WithModal(Sub() Find(Of Button)(Setup, "cmdOK").PerformClick(), AddressOf IsMessageBox,
                          Sub(Box) Box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Yes").PerformClick())
                Application.DoEvents()

                ' Reopening the program reads the active monitor back from the database.
                StartPath.Main().LoadCVC()
                Assert.Equal("Custom 1", CVC.Monitor.f.Type)
                Assert.Equal(0.68F, CVC.Monitor.f.Phosphores.xRCIE31)
                Assert.Equal(0.31F, CVC.Monitor.f.Phosphores.yRCIE31)
                StartPath.ClickMenu("Monitor", "Monitor set-up")
                Setup = StartPath.OpenForm(Of CVC.frmSetupMonitor)()
                Assert.Equal("Custom 1", Find(Of ComboBox)(Setup, "ComboMonitor").Text)
                Assert.Equal("0.68", Find(Of TextBox)(Setup, "txtxRCIE31").Text)
                Assert.Equal("0.31", Find(Of TextBox)(Setup, "txtyRCIE31").Text)
                Assert.Equal("0.64", Find(Of TextBox)(Setup, "txtxRCIE64").Text)
                Find(Of Button)(Setup, "cmdCancel").PerformClick()
                ' XYZ->RGB for R (0.68, 0.31), G (0.3, 0.6), B (0.15, 0.06), D65 white (0.3127,
                ' 0.329), by hand: row R keeps sRGB's 3.2410 -1.5374 -0.4986 (it depends only on G,
                ' B and white); row G -0.78880 1.72968 0.01840; row B 0.08283 -0.21536 1.04369.
                Dim Mx As New CVC.frmShowMatrix
                Mx.Show()
                Application.DoEvents()
                Dim M = Function(s As String) CDbl(Find(Of TextBox)(Mx, s).Text)
                Assert.Equal(3.241, M("txtXR"), 3)
                Assert.Equal(-0.7888, M("txtYR"), 4)
                Assert.Equal(1.72968, M("txtYG"), 4)
                Assert.Equal(0.08283, M("txtZR"), 4)
                Assert.Equal(1.04369, M("txtZB"), 4)
                Mx.Close()

                ' Screen from the Windows API stand-in (the tests' X screen is 1366x768x24).
                Dim Settings As New CVC.frmShowSettings
                Settings.Show()
                Application.DoEvents()
                Assert.Equal("1366", Find(Of TextBox)(Settings, "txtHR").Text)
                Assert.Equal("768", Find(Of TextBox)(Settings, "txtVR").Text)
                Assert.Equal("24", Find(Of TextBox)(Settings, "txtCD").Text)
                Settings.Close()

                ' Gamut at (65 + 350x, 330 - 350y): (0.66, 0.32) lies inside the new triangle but
                ' outside sRGB's (red x 0.64), so it is filled, not the black background.
                Dim Gamut As New CVC.frmShowGamut
                Gamut.Show()
                Application.DoEvents()
                Assert.NotEqual(Color.Black.ToArgb(), PixelAt(Find(Of PictureBox)(Gamut, "PBGrafico"), 296, 218).ToArgb())
                Gamut.Close()
            End Sub)
        Assert.Equal("sRGB", CVC.Monitor.f.Type)
        Assert.Equal(0.64F, CVC.Monitor.f.Phosphores.xRCIE31)
    End Sub

    <Fact>
    Public Sub GammaEvaluationFitsFourPhosphorsAndUpdatesTheRecord()
        WithDatabaseRestored(
            Sub()
                StartPath.Main()
                StartPath.ClickMenu("Monitor", "Monitor gamma evaluation")
                Dim Eval = StartPath.OpenForm(Of CVC.frmGammaEvaluation)()
                Dim Bar = Find(Of HScrollBar)(Eval, "SBLuminosita")
                ' Step i matches half the previous luminance: level 255 (0.5^i)^(1/gamma). Gamma
                ' 2.2: 186 136 99 72; 2.0: 180 128 90 64; 2.4: 191 143 107 80. Fit: sum(XY)/sum(X^2)
                ' with X = -ln(level/255), Y = i ln 2; for 186 136 99 72 it is 2.196 -> 2.2, for
                ' 180.. 2.0, for 191.. 2.39.
                Dim Graphs As New List(Of String)
                Dim Fit = Sub(sRadio As String, Levels As Integer())
                              Find(Of RadioButton)(Eval, sRadio).Checked = True
                              Application.DoEvents()
                              For Each L In Levels
                                  Scroll(Bar, L, ScrollEventType.ThumbPosition)
                                  Find(Of Button)(Eval, "ButtonProssimoPasso").PerformClick()
                              Next
                              WithModal(Of DORVOVIK.frmGammaGraphic)(Sub() Find(Of Button)(Eval, "ButtonGamma").PerformClick(),
                                                  Sub(g) Graphs.Add(Find(Of Control)(g, "LabelGamma").Text))
                          End Sub
                Fit("RBRosso", {186, 136, 99, 72})
                Fit("RBVerde", {180, 128, 90, 64})
                ' The striped field repaints in the chosen phosphor's colour, not the red it
                ' started with.
                Dim Mezza = Find(Of PictureBox)(Eval, "PBMezza")
                Assert.False(Enumerable.Range(0, 8).Any(Function(y) PixelAt(Mezza, 10, y).R > 0))
                Fit("RBBlu", {191, 143, 107, 80})
                Fit("RBBianco", {191, 143, 107, 80})
                Assert.Equal(New String() {"2.2", "2", "2.39", "2.39"}, Graphs)
                Dim Rows = Find(Of ListView)(Eval, "ListViewRisultati").Items.Cast(Of ListViewItem)
                Assert.Equal(New String() {"Red", "Green", "Blue", "White"}, Rows.Select(Function(r) r.Text))

                ' The general test shows each channel's patches at 255 (1/2)^(1/gamma): green
                ' 180, and its back button closes it.
                WithModal(Of CVC.frmGammaTest)(Sub() Find(Of Button)(Eval, "ButtonShowTest").PerformClick(),
                               Sub(t)
                                   Assert.Equal("2.00", Find(Of Label)(t, "LabelGammaVerde").Text)
                                   Assert.Equal(180, Find(Of PictureBox)(t, "PBVerde2").BackColor.G)
                                   Dim bClosing As Boolean = False
                                   AddHandler t.FormClosing, Sub() bClosing = True
                                   Find(Of Button)(t, "ButtonOK").PerformClick()
                                   Assert.True(bClosing)
                               End Sub)

                WithModal(Sub() Find(Of Button)(Eval, "ButtonGammaCalcolato").PerformClick(), AddressOf IsMessageBox)
                Eval.Close()
                StartPath.Main().LoadCVC()
                Assert.Equal(2.2F, CVC.Monitor.f.Gamma.GammaR)
                Assert.Equal(2.0F, CVC.Monitor.f.Gamma.GammaG)
                Assert.Equal(2.39F, CVC.Monitor.f.Gamma.GammaB)
                Assert.Equal(2.39F, CVC.Monitor.f.Gamma.GammaW)
            End Sub)
        Assert.Equal(2.2F, CVC.Monitor.f.Gamma.GammaB)
    End Sub

    <Fact>
    Public Sub AboutOpensAndCloses()
        StartPath.Main()
        StartPath.ClickMenu("File", "About")
        Dim About = StartPath.OpenForm(Of CVC.frmAbout)()
        Assert.True(About.Visible)
        Assert.Contains("Colorimetric eXercise", About.Controls.OfType(Of Label).Single().Text)
        About.Controls.OfType(Of Button).Single().PerformClick()
        Application.DoEvents()
        Assert.DoesNotContain(About, Application.OpenForms.Cast(Of Form))
    End Sub

End Class
