Imports ColorimetriceXercise

''' <summary>
''' Vision menu: achromatic stimuli, after image, Nagel anomaloscope, colour scales, Landolt C.
''' </summary>
Public Class VisionJobsTests

    ''' <summary>
    ''' Moves a scroll bar as a drag does: Scroll (ThumbPosition) while Value still holds the old
    ''' position, then the new Value and Scroll (EndScroll).
    ''' </summary>
    Private Shared Sub Drag(ByVal frm As Form, ByVal sName As String, ByVal iValue As Integer)
        Dim sb = Find(Of ScrollBar)(frm, sName)
        Raise(sb, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, sb.Value, iValue))
        Scroll(sb, iValue)
    End Sub

    <Fact>
    Public Sub AchromaticStimuliShowTheWavelengthsOfTheCircleAndDrawBothOnTheDiagram()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "Achromatic spectral stimuli detection")
        Dim frm = StartPath.OpenForm(Of AchromaticSpectralStimuliDetection)()
        ' Hue 464 is (208, 47, 0); with the sRGB row's gamma 2.2 that is linear (0.627, 0.0296, 0),
        ' xy (0.6177, 0.3477). The line from D65 (0.3127, 0.3290) through it meets the 1 nm CIE 1931
        ' locus at 605.457 nm beyond the sample and at 490.793 nm on the other side.
        Drag(frm, "ScrollBarMatch", 464)
        Assert.Equal(Color.FromArgb(208, 47, 0).ToArgb(), Find(Of PictureBox)(frm, "PBMatch").BackColor.ToArgb())
        Assert.Equal("605.4571", Find(Of TextBox)(frm, "txtOD1").Text)
        Assert.Equal("490.7932", Find(Of TextBox)(frm, "txtCOD1").Text)
        Find(Of Button)(frm, "ButtonSetMatch").PerformClick()
        ' Hue 114 is (0, 114, 141): xy (0.2074, 0.2668), 484.138 nm and 583.830 nm.
        Drag(frm, "ScrollBarMatch", 114)
        Assert.Equal("484.1383", Find(Of TextBox)(frm, "txtOD1").Text)
        Assert.Equal("583.8303", Find(Of TextBox)(frm, "txtCOD1").Text)
        Find(Of Button)(frm, "ButtonSetMatch").PerformClick()

        ' Show opens the diagram with ShowDialog; a timer reads and closes it.
        Dim Shown As New List(Of String)
        Dim GreenMarks As New List(Of Integer)
        WhenShown(Of CVC.frmDWlGraphics)(Sub(dlg)
                                             For Each s In {"txtOD1", "txtCOD1", "txtOD2", "txtCOD2"}
                                                 Shown.Add(Find(Of TextBox)(dlg, s).Text)
                                             Next
                                             ' Each dominant point is a green dot at (50 + 570 x, 490 - 570 y).
                                             Dim bmp = Field(Of Bitmap)(dlg, "OffBMP")
                                             For Each n In {"1", "2"}
                                                 Dim x = CSng(Find(Of TextBox)(dlg, "txtxOD" & n).Text)
                                                 Dim y = CSng(Find(Of TextBox)(dlg, "txtyOD" & n).Text)
                                                 GreenMarks.Add(bmp.GetPixel(CInt(50 + 570 * x), CInt(490 - 570 * y)).ToArgb())
                                             Next
                                         End Sub)
        Find(Of Button)(frm, "ButtonShow").PerformClick()
        Assert.Equal({"605.4571", "490.7932", "484.1383", "583.8303"}, Shown)
        Assert.Equal({Color.Green.ToArgb(), Color.Green.ToArgb()}, GreenMarks)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AfterImageShowCoversTheSquaresWithWhiteAndResetUncoversThem()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "After image")
        Dim frm = StartPath.OpenForm(Of AfterImage)()
        Dim White = Find(Of PictureBox)(frm, "PBAI")
        Assert.False(White.Visible)
        Find(Of Button)(frm, "ButtonShow").PerformClick()
        Assert.True(White.Visible)
        Assert.Equal(Color.White.ToArgb(), White.BackColor.ToArgb())
        For Each s In {"PBUL", "PBUR", "PBLL", "PBRR"}
            Dim Square = Find(Of PictureBox)(frm, s)
            Assert.True(White.Bounds.Contains(Square.Bounds))
            Assert.True(frm.Controls.GetChildIndex(White) < frm.Controls.GetChildIndex(Square))
        Next
        Find(Of Button)(frm, "ButtonReset").PerformClick()
        Assert.False(White.Visible)
        ' Background 100: grey (100, 100, 100) and text in the opposite grey 155.
        Drag(frm, "ScrollBarGrigio", 100)
        Assert.Equal(Color.FromArgb(100, 100, 100).ToArgb(), frm.BackColor.ToArgb())
        Assert.Equal(Color.FromArgb(155, 155, 155).ToArgb(), Find(Of Label)(frm, "LabelBG").ForeColor.ToArgb())
        frm.Close()
    End Sub

    <Fact>
    Public Sub NagelComputationPlotsExactlyTheMatchesMadeAndSavesThePlot()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "Nagel anomaloscope")
        Dim frm = StartPath.OpenForm(Of NagelTest)()
        ' (yellow, green): red is 255 - green, so R/G and Y/G are (4.1, 2), (1.55, 1.5), (3.25, 3.33).
        Dim Matches = {({100, 50}), ({150, 100}), ({200, 60})}
        For Each m In Matches
            Drag(frm, "SBYellow", m(0))
            Drag(frm, "SBRedGreen", m(1))
            Find(Of Button)(frm, "ButtonProssimoPasso").PerformClick()
        Next
        Find(Of Button)(frm, "ButtonNagel").PerformClick()
        Dim Plot = StartPath.OpenForm(Of frmNagelGraphic)()
        Dim bmp = Field(Of Bitmap)(Plot, "OffBMPNagel")
        ' One ratio unit is a tenth of the plot; the grid lines are at R/G = 1 and Y/G = 1.
        Dim wx = bmp.Width / 10, hy = bmp.Height / 10
        Dim Pts = Matches.Select(Function(m) New PointF(CSng((255 - m(1)) / m(1) * wx), CSng(bmp.Height - m(0) / m(1) * hy))).ToList()
        For Each p In Pts
            Assert.Equal(255, bmp.GetPixel(CInt(p.X), CInt(p.Y)).A)
        Next
        ' Apart from the grid lines, nothing is drawn outside the box around the three points.
        Dim Box = RectangleF.FromLTRB(Pts.Min(Function(p) p.X) - 3, Pts.Min(Function(p) p.Y) - 3, Pts.Max(Function(p) p.X) + 3, Pts.Max(Function(p) p.Y) + 3)
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).A > 0 AndAlso Math.Abs(x - wx) > 1 AndAlso Math.Abs(y - 9 * hy) > 1 Then
                    Assert.True(Box.Contains(x, y), "stray point at " & x & "," & y)
                End If
            Next
        Next
        ' SAVE's file dialog hands its path to SaveBMPGraphics with the plot.
        Dim sFile = IO.Path.Combine(IO.Path.GetTempPath(), "VisionJobsTests-nagel.png")
        CVC.BMPGraphics.SaveBMPGraphics(bmp, sFile, Imaging.ImageFormat.Png)
        Using Saved As New Bitmap(sFile)
            Assert.Equal(bmp.Size, Saved.Size)
        End Using
        IO.File.Delete(sFile)
        Plot.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub ColourScalesDarkenByTheMonitorGammaAndFollowTheGapControls()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "Brightness contrast in colour scales")
        Dim frm = StartPath.OpenForm(Of frmColorScales)()
        Assert.Equal(2.2F, CVC.Monitor.f.Gamma.GammaR)
        ' Step k is 255 - 255 ((k + 1) / 12) ^ 2.2: 254, 250, 243, 232, 218, 200, 177, 150, 120.
        Dim Tone = {254, 250, 243, 232, 218, 200, 177, 150, 120}
        Dim Hue = {({1, 0, 0}), ({1, 1, 0}), ({0, 1, 0}), ({0, 1, 1}), ({0, 0, 1}), ({1, 0, 1}), ({1, 1, 1})}
        For i = 0 To 6
            For k = 0 To 8
                Dim Tile = Find(Of PictureBox)(frm, "PictureBox" & (9 * i + k + 1))
                Dim t = Tone(k)
                Assert.Equal(Color.FromArgb(Hue(i)(0) * t, Hue(i)(1) * t, Hue(i)(2) * t).ToArgb(), Tile.BackColor.ToArgb())
                Assert.Equal(New Size(65, 65), Tile.Size)
            Next
        Next
        Dim Corner = Find(Of PictureBox)(frm, "PictureBox63")
        ' Next from the start: no gap, then a horizontal gap of 10 only.
        Find(Of Button)(frm, "ButtonNext").PerformClick()
        Assert.Equal(New Size(70, 70), Corner.Size)
        Find(Of Button)(frm, "ButtonNext").PerformClick()
        Assert.Equal(New Size(60, 70), Corner.Size)
        Drag(frm, "HScrollBar2", 20)
        Assert.Equal(New Size(60, 50), Corner.Size)
        Find(Of Button)(frm, "ButtonReset").PerformClick()
        Assert.Equal(New Size(65, 65), Corner.Size)
        Assert.Equal(5, Find(Of HScrollBar)(frm, "HScrollBar2").Value)
        Drag(frm, "ScrollBarGrigio", 200)
        Assert.Equal(Color.FromArgb(200, 200, 200).ToArgb(), frm.BackColor.ToArgb())
        frm.Close()
    End Sub

    <Fact>
    Public Sub LandoltCFollowsItsBarsAndSavesThePicture()
        StartPath.Main()
        StartPath.ClickMenu("Vision", "Brightness and chromatic contrast (Landolt C)")
        Dim frm = StartPath.OpenForm(Of frmLandoltC)()
        ' Start: upper (128,128,128), lower (0,0,0), C (64,64,64).
        Drag(frm, "SBsupR", 188)
        ' Each move of a luminance bar shifts its three channels by one, whatever the distance.
        Drag(frm, "SBColoreSuperiore", 49000)
        Drag(frm, "SBColoreInferiore", 1)
        Drag(frm, "SBColoreInferiore", 2)
        Drag(frm, "SBC", 1)
        Assert.Equal({"187", "127", "127"}, {Find(Of Label)(frm, "lblRU").Text, Find(Of Label)(frm, "lblGU").Text, Find(Of Label)(frm, "lblBU").Text})
        Assert.Equal("2", Find(Of Label)(frm, "lblRL").Text)
        Assert.Equal("65", Find(Of Label)(frm, "lblRC").Text)
        Dim bmp = Field(Of Bitmap)(frm, "OffBMP")
        ' Upper half, lower half, and the ring 185 px above the centre (radii 130 to 240).
        Dim hr = CInt(bmp.Height / 2)
        Assert.Equal(Color.FromArgb(187, 127, 127).ToArgb(), bmp.GetPixel(5, 5).ToArgb())
        Assert.Equal(Color.FromArgb(2, 2, 2).ToArgb(), bmp.GetPixel(5, bmp.Height - 5).ToArgb())
        Assert.Equal(Color.FromArgb(65, 65, 65).ToArgb(), bmp.GetPixel(CInt(bmp.Width / 2), hr - 185).ToArgb())
        ' SAVE's file dialog hands its path to SaveBMPGraphics with this picture.
        Dim sFile = IO.Path.Combine(IO.Path.GetTempPath(), "VisionJobsTests-landolt.png")
        CVC.BMPGraphics.SaveBMPGraphics(bmp, sFile, Imaging.ImageFormat.Png)
        Using Saved As New Bitmap(sFile)
            Assert.Equal(Color.FromArgb(65, 65, 65).ToArgb(), Saved.GetPixel(CInt(bmp.Width / 2), hr - 185).ToArgb())
        End Using
        IO.File.Delete(sFile)
        frm.Close()
    End Sub

End Class
