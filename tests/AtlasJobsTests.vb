Imports ColorimetriceXercise

''' <summary>
''' The Munsell, NCS and OSA-UCS atlases (E17, E18, E19): each is opened from the main menu, a page
''' or plane is shown and a patch is clicked; the colour window it opens must show that patch's row.
''' </summary>
Public Class AtlasJobsTests

    ''' <summary>
    ''' The hue-circle picture as shown; True if column x holds colour C between rows y0 and y1.
    ''' </summary>
    Private Shared Function IndicatorPasses(ByVal Angle As PictureBox, ByVal C As Color, ByVal x As Integer, ByVal y0 As Integer, ByVal y1 As Integer) As Boolean
        Dim Bmp As New Bitmap(Angle.Width, Angle.Height)
        Angle.DrawToBitmap(Bmp, New Rectangle(0, 0, Angle.Width, Angle.Height))
        Return Enumerable.Range(y0, y1 - y0 + 1).Any(Function(y) Bmp.GetPixel(x, y).ToArgb() = C.ToArgb())
    End Function

    <Fact>
    Public Sub MunsellPage5RShowsItsPatchesAndOpens5R_4_14()
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", "Munsell atlas")
        Dim Atlas = StartPath.OpenForm(Of frmMunsellAtlas)()
        Find(Of ComboBox)(Atlas, "ComboBoxTinta").SelectedIndex = 1
        Find(Of Button)(Atlas, "ButtonCalcola").PerformClick()
        Assert.Equal("5.0R", Find(Of ComboBox)(Atlas, "ComboBoxTinta").Text)

        ' Patch "value-chroma/2": 5R/4/14 sits at 4-7; 5R/1/12 and 5R/10/2 are not in the data.
        Assert.True(Find(Of PictureBox)(Atlas, "4-7").Visible)
        Assert.False(Find(Of PictureBox)(Atlas, "1-6").Visible)
        Assert.False(Find(Of PictureBox)(Atlas, "10-1").Visible)

        ' Row 5.0R/4/14: X 0.225083, Y 0.12, Z 0.0474583 (x100); x = 22.5083 / 39.2541 = 0.5734,
        ' y = 12 / 39.2541 = 0.3057.
        Dim Colour = ClickPatch(Atlas, "4-7")
        Assert.Equal(12.0, Num(Colour, "lblYBig"), 4)
        Assert.Equal(0.5734, Num(Colour, "lblxch"), 4)
        Assert.Equal(0.3057, Num(Colour, "lblych"), 4)
        Assert.Equal("5.0R/4/14", Find(Of TextBox)(Colour, "lblPatch").Text)
        ' Its Load wires the back button, which closes it.
        Find(Of Button)(Colour, "ButtonOK").PerformClick()
        Application.DoEvents()
        Assert.False(Application.OpenForms.OfType(Of CVC.frmColor).Contains(Colour))

        ' Grey scale column 0, value 4: V = 0.12 of the C white, so Y = 100 * 0.12 = 12, named
        ' hue/value/chroma with chroma 0.
        Colour = ClickPatch(Atlas, "4-0")
        Assert.Equal(12.0, Num(Colour, "lblYBig"), 4)
        Assert.Equal("5.0R/4/0", Find(Of TextBox)(Colour, "lblPatch").Text)
        Colour.Close()
        Atlas.Close()
    End Sub

    <Fact>
    Public Sub NCSHuesY90RAndBOpenTheirRowsAndMoveTheHueIndicator()
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", "NCS atlas")
        Dim Atlas = StartPath.OpenForm(Of frmNCSAtlas)()
        Dim Tinta = Find(Of ComboBox)(Atlas, "ComboBoxTinta")
        Dim Osservatore = Find(Of ComboBox)(Atlas, "ComboBoxOsservatore")
        Dim Angle = Find(Of PictureBox)(Atlas, "PBAngle")

        ' Picture "r-j" shows blackness s = 5 * (20 - r), chromaticness c = 5 * j.
        ' S 2030-Y90R under CIE '31: row X31 35.598, Y31 26.193, Z31 15.75.
        Osservatore.SelectedIndex = 0
        Tinta.SelectedIndex = 9
        Find(Of Button)(Atlas, "ButtonCalcola").PerformClick()
        Assert.Equal("Y90R", Tinta.Text)
        Dim Colour = ClickPatch(Atlas, "16-6")
        Assert.Equal(26.193, Num(Colour, "lblYBig"), 3)
        Assert.Equal(35.598, Num(Colour, "lblXt"), 3)
        Assert.Equal("Y90R", Find(Of TextBox)(Colour, "lblHNCS").Text)
        Assert.Equal(20.0, Num(Colour, "lblsNCS"))
        Assert.Equal(30.0, Num(Colour, "lblcNCS"))
        Colour.Close()
        ' Radius 60 from the centre. Y90R is 9 degrees above R: at cx + 50 the yellow radius is
        ' 50 * tan 9 = 7.9 pixels above the centre.
        Dim cx As Integer = Angle.Width \ 2, cy As Integer = Angle.Height \ 2
        Assert.True(IndicatorPasses(Angle, Color.Yellow, cx + 50, cy - 10, cy - 6))

        ' S 1050-B under CIE '64: row X64 37.307, Y64 43.8, Z64 88.739.
        Osservatore.SelectedIndex = 1
        Tinta.SelectedIndex = 20
        Find(Of Button)(Atlas, "ButtonCalcola").PerformClick()
        Colour = ClickPatch(Atlas, "18-10")
        Assert.Equal(43.8, Num(Colour, "lblYBig"), 3)
        Assert.Equal(37.307, Num(Colour, "lblXt"), 3)
        Assert.Equal(88.739, Num(Colour, "lblZt"), 3)
        Assert.Equal(10.0, Num(Colour, "lblsNCS"))
        Assert.Equal(50.0, Num(Colour, "lblcNCS"))
        Colour.Close()
        ' B points straight down: the blue radius runs below the centre, and nothing is left at
        ' the Y90R place.
        Assert.True(IndicatorPasses(Angle, Color.Blue, cx, cy + 20, cy + 40))
        Assert.False(IndicatorPasses(Angle, Color.Yellow, cx + 50, cy - 10, cy - 6))
        Atlas.Close()
    End Sub

    <Fact>
    Public Sub NCSClickIsRefusedOnlyForItsOwnOutOfGamutPatch()
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", "NCS atlas")
        Dim Atlas = StartPath.OpenForm(Of frmNCSAtlas)()
        Find(Of ComboBox)(Atlas, "ComboBoxOsservatore").SelectedIndex = 0
        Find(Of ComboBox)(Atlas, "ComboBoxTinta").SelectedIndex = 10
        Find(Of Button)(Atlas, "ButtonCalcola").PerformClick()
        ' Hue R, CIE '31: S 0505-R (picture 19-1) lies outside the monitor gamut and opens
        ' nothing. Chromatic data are kept in the mirrored row (21 - 19 = 2), where picture 2-1
        ' shows S 9005-R, a dark patch that must open with its own row: Y31 0.91175.
        Assert.Equal(BorderStyle.FixedSingle, Find(Of PictureBox)(Atlas, "19-1").BorderStyle)
        Assert.Null(ClickPatch(Atlas, "19-1"))
        Dim Colour = ClickPatch(Atlas, "2-1")
        Assert.NotNull(Colour)
        Assert.Equal(0.91175, Num(Colour, "lblYBig"), 4)
        Assert.Equal(90.0, Num(Colour, "lblsNCS"))
        Assert.Equal(5.0, Num(Colour, "lblcNCS"))
        Colour.Close()
        Atlas.Close()
    End Sub

    <Fact>
    Public Sub OSAPlanesOpenThePatchWithItsLjgAndRow()
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", "OSA-UCS atlas")
        Dim Atlas = StartPath.OpenForm(Of frmOSAAtlas)()
        ' Plane radio, value, patch "row-column", then L, j, g and the row's Y, x, y.
        ' L plane: cell (6 + j, 12 + g); j, g planes and j + g: row 7 + L, column 13 + g
        ' (13 - j on the g plane).
        Dim Cases = {
            New Object() {"RBL", 0, "6-12", 0, 0, 0, 29.9979, 0.31379, 0.33097},
            New Object() {"RBj", 2, "9-13", 2, 2, 0, 43.6617, 0.33785, 0.36047},
            New Object() {"RBg", -2, "5-13", -2, 0, -2, 19.7174, 0.34388, 0.32012},
            New Object() {"RBjg", 0, "7-10", 0, 3, -3, 30.2182, 0.39784, 0.36355}}
        For Each c In Cases
            Find(Of RadioButton)(Atlas, CStr(c(0))).Checked = True
            Find(Of HScrollBar)(Atlas, "LjgScrollBar").Value = CInt(c(1))
            Find(Of Label)(Atlas, "LabelValue").Text = CStr(c(1))
            Find(Of Button)(Atlas, "ButtonCalcola").PerformClick()
            Dim Colour = ClickPatch(Atlas, CStr(c(2)))
            Assert.Equal(CDbl(c(3)), Num(Colour, "lblLOSA"))
            Assert.Equal(CDbl(c(4)), Num(Colour, "lbljOSA"))
            Assert.Equal(CDbl(c(5)), Num(Colour, "lblgOSA"))
            Assert.Equal(CDbl(c(6)), Num(Colour, "lblYBig"), 3)
            Assert.Equal(CDbl(c(7)), Num(Colour, "lblxch"), 3)
            Assert.Equal(CDbl(c(8)), Num(Colour, "lblych"), 3)
            Colour.Close()
        Next
        Atlas.Close()
    End Sub

End Class
