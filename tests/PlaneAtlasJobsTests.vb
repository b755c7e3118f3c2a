Imports System.Reflection
Imports ColorimetriceXercise

''' <summary>
''' DIN 6164 and Ostwald atlases, CIELAB and CIELUV planes: each window is opened from the main
''' menu, set as a user would, and a patch click is read back from the colour window it opens.
''' </summary>
Public Class PlaneAtlasJobsTests

    ''' <summary>
    ''' Picks a patch by name; the Ostwald form gives the same names to its two triangles and the
    ''' greys, so the leftmost one (the hue triangle) is taken.
    ''' </summary>
    Private Shared Function Patch(ByVal frm As Form, ByVal sName As String) As PictureBox
        Return frm.Controls.Find(sName, False).OfType(Of PictureBox).OrderBy(Function(p) p.Left).First()
    End Function

    <Fact>
    Public Sub DINAtlas_Farbton1And13_PatchShowsDunkelstufeLuminance()
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", "DIN 6164 atlas")
        Dim frm = StartPath.OpenForm(Of frmDINAtlas)()
        Try
            ' Load draws Farbton 1, whose table rows stop at Saettigung 5 (column 4).
            Assert.True(Patch(frm, "0-4").Visible)
            Assert.False(Patch(frm, "0-5").Visible)
            ' Row b = 12 is 10 - D = 2 + 0.5·12 = 8, so D = 2; column 2 is S = 3 (x 0.396, y
            ' 0.40726, Y0 88.695): Y = 88.695·(10^(8/6.1723) − 1)/40.7 = 88.695·18.7777/40.7 = 40.9149.
            Dim c = ClickPatch(Patch(frm, "12-2"))
            Assert.Equal(40.9149, Num(c, "lblYBig"), 3)
            Assert.Equal(0.396, Num(c, "lblxch"), 3)
            Assert.Equal(0.4073, Num(c, "lblych"), 3)
            Assert.Equal("2", Find(Of Control)(c, "lblDunkelstufe").Text)
            Assert.Equal("1", Find(Of Control)(c, "lblFarbton").Text)
            Assert.Equal("3", Find(Of Control)(c, "lblSaettigung").Text)

            Scroll(Find(Of ScrollBar)(frm, "ScrollBarDIN"), 13)
            Find(Of Button)(frm, "ButtonCalcola").PerformClick()
            Assert.True(Patch(frm, "0-11").Visible)
            Assert.False(Patch(frm, "0-12").Visible)
            ' D = 5 is row 6, S = 6 column 5 (x 0.19357, y 0.18913, Y0 36.366):
            ' Y = 36.366·(10^(5/6.1723) − 1)/40.7 = 36.366·5.4576/40.7 = 4.8764.
            c = ClickPatch(Patch(frm, "6-5"))
            Assert.Equal(4.8764, Num(c, "lblYBig"), 3)
            Assert.Equal(0.1936, Num(c, "lblxch"), 3)
            Assert.Equal("5", Find(Of Control)(c, "lblDunkelstufe").Text)
            Assert.Equal("13", Find(Of Control)(c, "lblFarbton").Text)
            ' A page outside the table's columns is an empty outline: clicking a faked patch (S =
            ' 8 lies outside the monitor gamut) opens nothing.
            Assert.Null(ClickPatch(Patch(frm, "6-7")))
        Finally
            CloseAll(Of CVC.frmColor)()
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OstwaldAtlas_Hue1And8_ShowAllPatches_GeOpensItsValues()
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", "Ostwald atlas")
        Dim frm = StartPath.OpenForm(Of frmOstwaldAtlas)()
        Try
            ' 28 + 28 patches of the two triangles and the 8 greys (faked ones show as outlines).
            Dim Pics = frm.Controls.OfType(Of PictureBox).ToList()
            Assert.Equal(64, Pics.Where(Function(p) p.Visible).Count())
            Scroll(Find(Of ScrollBar)(frm, "ScrollBarOSTW"), 8)
            Assert.Equal("8|20", Find(Of Label)(frm, "LabelOSTW").Text)
            Find(Of Button)(frm, "ButtonCalcola").PerformClick()
            Assert.Equal(64, Pics.Where(Function(p) p.Visible).Count())

            ' "ge" is PatchColorName(0, 2), shown by OP(2, 0); its name label sits centred just
            ' below it, as in the rhombus of white c... and black e... drawn by PreparaAssi.
            Dim ge = Patch(frm, "2-0")
            Dim lbl = Find(Of Label)(frm, "lblC02")
            Assert.Equal("ge", lbl.Text)
            Assert.InRange(lbl.Left + lbl.Width / 2 - (ge.Left + ge.Width / 2), -1, 1)
            Assert.InRange(lbl.Top - ge.Bottom, 0, 4)
            ' Row 207 of Ostwald Atlas: hue 8, ge, X Y Z = 0.301044 0.271689 0.286407 (×100).
            Dim c = ClickPatch(ge)
            Assert.Equal(30.1044, Num(c, "lblXt"), 3)
            Assert.Equal(27.1689, Num(c, "lblYBig"), 3)
            Assert.Equal(28.6407, Num(c, "lblZt"), 3)
            Assert.Equal("8", Find(Of Control)(c, "lblHue").Text)
            Assert.Equal("ge", Find(Of Control)(c, "lblPatchName").Text)
            ' The colour window's own Load wires its back arrow, which closes it.
            Find(Of Button)(c, "ButtonOK").PerformClick()
            Assert.True(c.IsDisposed)
            ' The bar moved without Show: the patch still drawn is hue 8's ge.
            Scroll(Find(Of ScrollBar)(frm, "ScrollBarOSTW"), 3)
            c = ClickPatch(ge)
            Assert.Equal("8", Find(Of Control)(c, "lblHue").Text)
            Assert.Equal(27.1689, Num(c, "lblYBig"), 3)
        Finally
            CloseAll(Of CVC.frmColor)()
            frm.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens a plane from the chooser as the menu item does.
    ''' </summary>
    Private Shared Function OpenPlane(Of T As Form)(ByVal sItem As String, ByVal iPlane As Integer) As T
        StartPath.Main()
        StartPath.ClickMenu("Colour atlases", sItem)
        Dim Choice = StartPath.OpenForm(Of frmCIELabLuvChoice)()
        Find(Of ComboBox)(Choice, "ComboBoxPlane").SelectedIndex = iPlane
        Find(Of Button)(Choice, "ButtonShow").PerformClick()
        Return StartPath.OpenForm(Of T)()
    End Function

    Private Shared Sub SetPlane(ByVal frm As Form, ByVal sObs As String, ByVal sIll As String, ByVal bSeparated As Boolean)
        Find(Of ComboBox)(frm, "ComboBoxOsservatore").SelectedItem = sObs
        Find(Of ComboBox)(frm, "cmbIlluminant").SelectedItem = sIll
        Find(Of RadioButton)(frm, If(bSeparated, "RBSeparati", "RBContatto")).Checked = True
    End Sub

    ''' <summary>
    ''' Runs both CIELAB or both CIELUV planes: hue angle 40° (CIE '31, D65, on contact, then
    ''' CIE '64, A, separated) and lightness 50 (the reverse), reading the clicked patch back.
    ''' </summary>
    Private Shared Sub RunPlanes(Of THAC As Form, TLC As Form)(ByVal sItem As String, ByVal s1 As String, ByVal s2 As String)
        Dim hac = OpenPlane(Of THAC)(sItem, 0)
        Try
            Scroll(Find(Of ScrollBar)(hac, "ScrollBarAng"), 40)
            Find(Of Button)(hac, "ButtonCalcola").PerformClick()
            ' Row 11 is L* = (11 − 1)·5 = 50, column 45 chroma (45 − 40)·10 = 50:
            ' 50·cos 40° = 38.3022, 50·sin 40° = 32.1394.
            Dim c = ClickPatch(Patch(hac, "11-45"))
            Assert.Equal(50, Num(c, "lblLstar"), 2)
            Assert.Equal(38.3022, Num(c, s1), 2)
            Assert.Equal(32.1394, Num(c, s2), 2)
            SetPlane(hac, "CIE '64", "A", True)
            Find(Of Button)(hac, "ButtonCalcola").PerformClick()
            Assert.Equal(18, Patch(hac, "11-42").Width)
            ' Column 42 is chroma 20: 15.3209, 12.8558.
            c = ClickPatch(Patch(hac, "11-42"))
            Assert.Equal("CIE '64", hac.Controls.Find("ComboBoxOsservatore", True)(0).Text)
            Assert.Equal(15.3209, Num(c, s1), 2)
            Assert.Equal(12.8558, Num(c, s2), 2)
        Finally
            CloseAll(Of CVC.frmColor)()
            hac.Close()
        End Try

        Dim lc = OpenPlane(Of TLC)(sItem, 1)
        Try
            SetPlane(lc, "CIE '64", "A", True)
            Find(Of ScrollBar)(lc, "ScrollBarL").Value = 50
            Find(Of RadioButton)(lc, "RBW2").Checked = True
            Find(Of Button)(lc, "ButtonCalcola").PerformClick()
            ' Patch (26, 21) is grid column 27, row 22: (27 − 25)·10 = 20, (22 − 25)·10 = −30.
            Dim c = ClickPatch(Patch(lc, "26-21"))
            Assert.Equal(50, Num(c, "lblLstar"), 2)
            Assert.Equal(20, Num(c, s1), 2)
            Assert.Equal(-30, Num(c, s2), 2)
            SetPlane(lc, "CIE '31", "D65", False)
            Find(Of RadioButton)(lc, "RBW3").Checked = True
            Find(Of Button)(lc, "ButtonCalcola").PerformClick()
            c = ClickPatch(Patch(lc, "26-21"))
            Assert.Equal(20, Num(c, s1), 2)
            Assert.Equal(-30, Num(c, s2), 2)
        Finally
            CloseAll(Of CVC.frmColor)()
            lc.Close()
        End Try
    End Sub

    <Fact>
    Public Sub CIELABPlanes_Hue40AndLightness50_PatchShowsItsLab()
        RunPlanes(Of frmCIELabstHAC, frmCIELabstLC)("CIELAB planes", "lblastar", "lblbstar")
    End Sub

    <Fact>
    Public Sub CIELUVPlanes_Hue40AndLightness50_PatchShowsItsLuv()
        RunPlanes(Of frmCIELuvstHAC, frmCIELuvstLC)("CIELUV planes", "lblustar", "lblvstar")
    End Sub

    ''' <summary>
    ''' No surface colour lies outside the MacAdam limit, so at L* = 50 (CIE '31, D65) the traced
    ''' limit must reach beyond the shown specimens on all four sides, on the patches' scale.
    ''' </summary>
    <Fact>
    Public Sub MacAdamLimit_EnclosesTheSpecimens_CIELABAndCIELUV()
        For Each sItem In {"CIELAB planes", "CIELUV planes"}
            Dim lc As Form = If(sItem = "CIELAB planes", CType(OpenPlane(Of frmCIELabstLC)(sItem, 1), Form), OpenPlane(Of frmCIELuvstLC)(sItem, 1))
            Try
                Find(Of ScrollBar)(lc, "ScrollBarL").Value = 50
                Find(Of Button)(lc, "ButtonCalcola").PerformClick()
                Dim Shown = lc.Controls.OfType(Of PictureBox).Where(Function(p) p.Visible AndAlso p.Name.Contains("-")).ToList()
                Assert.NotEmpty(Shown)
                Dim BMP As Bitmap = lc.GetType().GetField("BMPAxisMAL", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(lc)
                ' Black contour pixels, leaving out the two axes (2 px wide at 410 and 210).
                Dim xs As New List(Of Integer), ys As New List(Of Integer)
                For y = 0 To BMP.Height - 1
                    For x = 0 To BMP.Width - 1
                        If Math.Abs(x - 410) > 2 AndAlso Math.Abs(y - 210) > 2 AndAlso BMP.GetPixel(x, y).A > 0 Then
                            xs.Add(x) : ys.Add(y)
                        End If
                    Next
                Next
                Assert.True(xs.Min() < Shown.Min(Function(p) p.Left), sItem & " left")
                Assert.True(xs.Max() > Shown.Max(Function(p) p.Right), sItem & " right")
                Assert.True(ys.Min() < Shown.Min(Function(p) p.Top), sItem & " top")
                Assert.True(ys.Max() > Shown.Max(Function(p) p.Bottom), sItem & " bottom")
            Finally
                lc.Close()
            End Try
        Next
    End Sub

End Class
