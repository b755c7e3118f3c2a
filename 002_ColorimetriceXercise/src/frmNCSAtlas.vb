''' <summary>
''' Displays one NCS hue page as a triangle of clickable colour patches, with blackness and
''' chromaticness in steps of 5, plus a chroma 2 column, a hue-angle drawing and an adjustable grey
''' background. Load builds the axes bitmap, the hidden PictureBox grid and the axis labels, then
''' runs ButtonCalcola_Click. That handler fetches the D65 reference white for the chosen observer,
''' fills the patches through CVC.NCS.NCSPatch, draws the hue angle and sets the grey. The patch
''' arrays, DRW and rgbfct are shared state that patch clicks read to open a CVC.frmColor. The hue
''' and observer combos only take effect on the next ButtonCalcola click.
''' </summary>
Public Class frmNCSAtlas

    'variabili patch
    Private DP(,) As struct_Patch
    ''' <summary>
    ''' Single-column companion to DP for chromaticness 2. Row r holds blackness 5 * (20 - r), and
    ''' its data and picture share the same index.
    ''' </summary>
    Private DPT(,) As struct_Patch
    ''' <summary>
    ''' In DP column 0 and in DPT, a patch's data and its picture share one index. In DP columns 1
    ''' to 20 they do not: NCSH writes the data for blackness s at row s / 5 + 1 and the picture at
    ''' row 20 - s / 5. Patch_Click maps a picture row r back to data row 21 - r.
    ''' </summary>
    Private Structure struct_Patch
        Dim Pic As PictureBox
        Dim XYZv As CVC.ColorSpace.struct_XYZ
        Dim Fakedv As Boolean
        Dim Bscv As CVC.NCS.struct_Bsc
    End Structure

    ''' <summary>
    ''' Reference white for the current observer under D65. Recomputed by CalcolaBiancoIlluminante
    ''' and passed to every CVC.frmColor opened from a patch.
    ''' </summary>
    Private DRW As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' Monitor scaling factor derived from the reference white. Every XYZ to RGB conversion in
    ''' LabelGrigio_TextChanged needs it.
    ''' </summary>
    Private rgbfct As Single

    'dichiarazioni legate all'attuale monitor
    Private Const Larghezza As Integer = 20
    ''' <summary>
    ''' Patch size in pixels; the patches are centred on their triangle positions.
    ''' </summary>
    Private Const Altezza As Integer = 20

    'dichiarazione assi
    Private BMPAxis As Bitmap

    'dichiarazioni scroll sfondo grigio
    Private BGGrigio As Color
    ''' <summary>
    ''' Last hue-angle drawing, kept so PBAngle_Paint can repaint it. It stays Nothing until
    ''' DrawAngle first runs.
    ''' </summary>
    Private OffBMPAngle As Bitmap
    ''' <summary>
    ''' Set only after the reference white exists, so LabelGrigio_TextChanged ignores text changes
    ''' raised during form setup.
    ''' </summary>
    Private INIZIO As Boolean
    Private px, py As Single
    ''' <summary>
    ''' Axis labels: lblx(n) sits under the chromaticness 10n line, and lbly(n) sits beside the
    ''' blackness 10 * (10 - n) line.
    ''' </summary>
    Private lblx(10), lbly(10) As Label

    ''' <summary>
    ''' Side of the NCS triangle in pixels. The black corner is at StartY + Lside = 510, the literal
    ''' used in PreparaAssi.
    ''' </summary>
    Private Const Lside As Integer = 490
    Private Const StartX As Integer = 80
    Private Const StartY As Integer = 20

    ''' <summary>
    ''' The order matters: labels must exist before PreparaAssi places them, the patches before NCS
    ''' fills them, and the white before INIZIO lets the grey be computed.
    ''' </summary>
    Private Sub frmNCSAtlas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler PBAngle.Paint, AddressOf PBAngle_Paint
        PreparaLabels()
        PreparaAssi()
        ImpostaCaselle()
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)
        ComboBoxTinta.SelectedItem = ComboBoxTinta.Items(10)
        CalcolaBiancoIlluminante()
        INIZIO = True
        ButtonCalcola_Click(Me, e)
    End Sub

    Private Sub frmNCSAtlas_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim myGraphics As Graphics = e.Graphics
        myGraphics.DrawImage(BMPAxis, 0, 0)
    End Sub

    ''' <summary>
    ''' The form background first shows the white itself; LabelGrigio_TextChanged later replaces it
    ''' with the chosen grey.
    ''' </summary>
    Private Sub CalcolaBiancoIlluminante()
        DRW = CVC.ReferenceWhite.ReferenceWhite(ComboBoxOsservatore.Text, "D65")
        Me.BackColor = DRW.ColorRW
        rgbfct = CVC.ColorSpace.RGBFactor(ComboBoxOsservatore.Text, DRW.CIEColorSystems.XYZ.X, DRW.CIEColorSystems.XYZ.Y, DRW.CIEColorSystems.XYZ.Z)
    End Sub

    Private Sub PreparaLabels()
        lblx(0) = lbl0x
        lblx(1) = lbl1x
        lblx(2) = lbl2x
        lblx(3) = lbl3x
        lblx(4) = lbl4x
        lblx(5) = lbl5x
        lblx(6) = lbl6x
        lblx(7) = lbl7x
        lblx(8) = lbl8x
        lblx(9) = lbl9x
        lblx(10) = lbl10x
        lbly(0) = lbl0y
        lbly(1) = lbl1y
        lbly(2) = lbl2y
        lbly(3) = lbl3y
        lbly(4) = lbl4y
        lbly(5) = lbl5y
        lbly(6) = lbl6y
        lbly(7) = lbl7y
        lbly(8) = lbl8y
        lbly(9) = lbl9y
        lbly(10) = lbl10y
    End Sub

    ''' <summary>
    ''' pz works out to DYpart / sqrt(3), the vertical half-span of the triangle at DYpart pixels
    ''' left of the apex. With dxtriangle about 424.35 and PartSide about 42.4, k = 5 gives pz of
    ''' about 122.5. Each vertical line runs from the upper edge down to y = 510 and marks
    ''' chromaticness 100 - 10k. Each slanted line runs from the left side at StartY + 49k to the
    ''' lower edge. It is parallel to the upper edge and marks blackness 10k, reaching the black
    ''' corner as a point when k = 10.
    ''' </summary>
    Private Sub PreparaAssi()
        BMPAxis = New Bitmap(Me.Width, Me.Height)
        Dim myGraphics As Graphics = Graphics.FromImage(BMPAxis)
        Dim myPen As New Pen(Color.Black)
        Dim k As Integer
        Dim Root3Dim2 As Single = (Math.Sqrt(3)) / 2
        Dim dxtriangle As Single = Root3Dim2 * Lside
        Dim dytriangle As Single = Lside / 2
        myGraphics.DrawLine(myPen, StartX, StartY, StartX, 510)
        myGraphics.DrawLine(myPen, StartX, StartY, StartX + dxtriangle, StartY + dytriangle)
        myGraphics.DrawLine(myPen, StartX, 510, StartX + dxtriangle, StartY + dytriangle)
        '
        Dim PartSide As Single = dxtriangle / 10
        Dim DYpart, px, py, pz As Single
        Dim distY As Single = 49
        For k = 0 To 10
            DYpart = k * PartSide
            px = DYpart / Root3Dim2
            py = px ^ 2 - DYpart ^ 2
            pz = Math.Sqrt(py)
            myGraphics.DrawLine(myPen, StartX + dxtriangle - DYpart, StartY + dytriangle - pz, StartX + dxtriangle - DYpart, 510)
            lblx(10 - k).Location = New Point(StartX + dxtriangle - DYpart - 10, 520)
            Dim yy As Single = k * distY
            myGraphics.DrawLine(myPen, StartX, StartY + yy, StartX + dxtriangle - DYpart, StartY + dytriangle + pz)
            lbly(10 - k).Location = New Point(40, StartY + yy - 10)
        Next k
        myGraphics.DrawImage(BMPAxis, 0, 0)
    End Sub

    Private Sub ImpostaCaselle()
        'Inizializza le patches inserendole nella form
        ReDim DP(20, 20)
        ReDim DPT(20, 0)
        Dim i, j, s, c As Integer
        Dim xc, yc As Single
        Dim dxtriangle As Single = (Math.Sqrt(3)) / 2 * Lside
        ' Both NCSGrey and NCSH put the picture for blackness s in row 20 - s / 5, so row r shows
        ' s = 5 * (20 - r) and column j shows c = 5 * j. Row 0 is only used by the grey column.
        For i = 0 To 20
            For j = 0 To 20
                s = 5 * (20 - i)
                c = 5 * j
                ' Barycentric position in the triangle: white at (StartX, StartY), black at
                ' (StartX, StartY + Lside), full chromaticness at the apex.
                xc = StartX + c / 100 * dxtriangle
                yc = StartY + s / 100 * Lside + c / 100 * (Lside / 2)
                DP(i, j).Pic = New PictureBox
                ' The "row-col" name is the only link back to the arrays; Patch_Click parses it.
                DP(i, j).Pic.Name = CStr(i) & "-" & CStr(j)
                DP(i, j).Pic.Width = Larghezza
                DP(i, j).Pic.Height = Altezza
                ' Example: s = 20, c = 50 gives centre (292.2, 240.5), so the top-left corner is
                ' at (282, 230), with CInt rounding 230.5 to even.
                DP(i, j).Pic.Location = New Point(CInt(xc - Larghezza / 2), CInt(yc - Altezza / 2))
                DP(i, j).Pic.Visible = False
                DP(i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                AddHandler DP(i, j).Pic.Click, AddressOf Patch_Click
                Me.Controls.Add(DP(i, j).Pic)
            Next j
        Next i
        ' The chroma 2 column: DPT(r, 0) shows s = 5 * (20 - r), c = 2, just right of the greys.
        ' Half as wide, so the greys and the c = 5 column it overlaps stay mostly visible.
        c = 2
        For i = 0 To 20
            s = 5 * (20 - i)
            xc = StartX + c / 100 * dxtriangle
            yc = StartY + s / 100 * Lside + c / 100 * (Lside / 2)
            DPT(i, 0).Pic = New PictureBox
            DPT(i, 0).Pic.Name = CStr(i) & "-" & CStr(0)
            DPT(i, 0).Pic.Width = Larghezza / 2
            DPT(i, 0).Pic.Height = Altezza
            DPT(i, 0).Pic.Location = New Point(CInt(xc - Larghezza / 4), CInt(yc - Altezza / 2))
            DPT(i, 0).Pic.Visible = False
            DPT(i, 0).Pic.BorderStyle = BorderStyle.FixedSingle
            AddHandler DPT(i, 0).Pic.Click, AddressOf PatchT_Click
            Me.Controls.Add(DPT(i, 0).Pic)
        Next i
    End Sub

    ''' <summary>
    ''' Fills the achromatic column with hue index 0 and "N", blackness 0 to 100. Data and picture
    ''' both go to row 20 - s / 5.
    ''' </summary>
    Private Sub NCSGrey()
        Dim TempBsc As CVC.NCS.struct_NCSPatch
        Dim i, k, s, c As Integer
        c = 0
        s = 0
        For i = 0 To 20
            TempBsc = CVC.NCS.NCSPatch(ComboBoxOsservatore.Text, 0, "N", s, c)
            DP(20 - i, 0).Bscv = TempBsc.Bsc
            DP(20 - i, 0).XYZv = TempBsc.CIEColorSystems.XYZ
            DP(20 - i, 0).Fakedv = TempBsc.FakedNCS
            ' Faked patches stay visible as empty bordered boxes, and clicks on them are ignored.
            ' Patches that are not OK are hidden, so they cannot be clicked.
            If TempBsc.PatchOK Then
                If TempBsc.FakedNCS Then
                    DP(20 - i, 0).Pic.Visible = True
                    DP(20 - i, 0).Pic.BorderStyle = BorderStyle.FixedSingle
                    DP(20 - i, 0).Pic.BackColor = Color.Transparent
                Else
                    DP(20 - i, 0).Pic.Visible = True
                    DP(20 - i, 0).Pic.BorderStyle = BorderStyle.None
                    DP(20 - i, 0).Pic.BackColor = TempBsc.ColorNCS
                    DP(20 - i, 0).Pic.Cursor = Cursors.Hand
                End If
            Else
                DP(20 - i, 0).Pic.BackColor = Color.Transparent
                DP(20 - i, 0).Pic.Visible = False
            End If
            s = s + 5
        Next i
    End Sub

    ''' <summary>
    ''' Fills columns 1 to 20 (c = 5 to 100) for blackness 0 to 95, then the c = 2 column for
    ''' blackness 0 to 100. Row 0 of DP keeps no chromatic picture.
    ''' </summary>
    Private Sub NCSH()
        ProgressBar1.Visible = True
        Dim TempBsc As CVC.NCS.struct_NCSPatch
        Dim i, j, k, c, s As Integer
        Dim TintaS As String = ComboBoxTinta.Text
        s = 0
        i = 1
        For k = 0 To 19
            c = 5
            For j = 1 To 20
                TempBsc = CVC.NCS.NCSPatch(ComboBoxOsservatore.Text, ComboBoxTinta.SelectedIndex, TintaS, s, c)
                ' The data goes to row i, but the picture goes to row 21 - i; see the note on
                ' struct_Patch.
                DP(i, j).Bscv = TempBsc.Bsc
                DP(i, j).XYZv = TempBsc.CIEColorSystems.XYZ
                DP(i, j).Fakedv = TempBsc.FakedNCS
                If TempBsc.PatchOK Then
                    If TempBsc.FakedNCS Then
                        DP(21 - i, j).Pic.Visible = True
                        DP(21 - i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                        DP(21 - i, j).Pic.BackColor = Color.Transparent
                    Else
                        DP(21 - i, j).Pic.Visible = True
                        DP(21 - i, j).Pic.BorderStyle = BorderStyle.None
                        DP(21 - i, j).Pic.BackColor = TempBsc.ColorNCS
                        DP(21 - i, j).Pic.Cursor = Cursors.Hand
                    End If
                Else
                    DP(21 - i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                    DP(21 - i, j).Pic.BackColor = Color.Transparent
                    DP(21 - i, j).Pic.Visible = False
                End If
                c = c + 5
            Next j
            s = s + 5
            i = i + 1
            ProgressBar1.Value = k
        Next k
        ' DPT keeps data and picture at the same index 20 - s / 5, with column i fixed at 0.
        s = 0
        i = 0
        c = 2
        For j = 0 To 20
            TempBsc = CVC.NCS.NCSPatch(ComboBoxOsservatore.Text, ComboBoxTinta.SelectedIndex, TintaS, s, c)
            DPT(20 - j, i).Bscv = TempBsc.Bsc
            DPT(20 - j, i).XYZv = TempBsc.CIEColorSystems.XYZ
            DPT(20 - j, i).Fakedv = TempBsc.FakedNCS
            If TempBsc.PatchOK Then
                If TempBsc.FakedNCS Then
                    DPT(20 - j, i).Pic.Visible = True
                    DPT(20 - j, i).Pic.BorderStyle = BorderStyle.FixedSingle
                    DPT(20 - j, i).Pic.BackColor = Color.Transparent
                Else
                    DPT(20 - j, i).Pic.Visible = True
                    DPT(20 - j, i).Pic.BorderStyle = BorderStyle.None
                    DPT(20 - j, i).Pic.BackColor = TempBsc.ColorNCS
                    DPT(20 - j, i).Pic.Cursor = Cursors.Hand
                End If
            Else
                DPT(20 - j, i).Pic.BorderStyle = BorderStyle.FixedSingle
                DPT(20 - j, i).Pic.BackColor = Color.Transparent
                DPT(20 - j, i).Pic.Visible = False
            End If
            ' Raised above the grey and c = 5 patches it overlaps, so it stays clickable.
            DPT(20 - j, i).Pic.BringToFront()
            s = s + 5
            ProgressBar1.Value = k
        Next j
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Both Select branches call NCSH, so every hue takes the same path.
    ''' </summary>
    Private Sub NCS()
        NCSGrey()
        Select Case ComboBoxTinta.Text
            Case "Y", "R", "B", "G"
                NCSH()
            Case Else
                NCSH()
        End Select
        DrawAngle()
    End Sub

    Private Sub DrawAngle()
        Dim Tinta As String = ComboBoxTinta.Text
        ' Only the first letter of the hue name picks the drawing colour; names starting with
        ' other letters get black.
        Dim Primario As String = Mid(Tinta, 1, 1)
        Dim C As Color
        Select Case Primario
            Case "Y"
                C = Color.Yellow
            Case "R"
                C = Color.Red
            Case "B"
                C = Color.Blue
            Case "G"
                C = Color.Green
            Case Else
                C = Color.Black
        End Select
        Dim rc As PointF
        Dim Rad As Single
        rc.X = PBAngle.Width / 2
        rc.Y = PBAngle.Height / 2
        Rad = 120
        '
        OffBMPAngle = New Bitmap(PBAngle.Width, PBAngle.Height)
        Dim gp As Graphics = Graphics.FromImage(OffBMPAngle)
        OffBMPAngle = New Bitmap(PBAngle.Width, PBAngle.Height)
        ' The bitmap from NCSAngle is kept in OffBMPAngle, so later Paint events redraw the same
        ' picture.
        OffBMPAngle = CVC.BMPGraphics.NCSAngle(OffBMPAngle, Tinta, rc, Rad, C)
        gp = PBAngle.CreateGraphics()
        ' The background uses the BGGrigio value as it stands now. ButtonCalcola_Click only
        ' updates that grey after NCS returns.
        gp.Clear(BGGrigio)
        gp.DrawImage(OffBMPAngle, 0, 0)
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ' Only sets the label; the grey is computed in the label's TextChanged handler, which runs
        ' only when the text actually changes.
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        Dim XillX As Single
        Dim YillY As Single
        Dim ZillZ As Single
        If INIZIO = False Then Exit Sub
        ' The scroll value is a percentage of the reference white. For example, 50 halves each of
        ' its X, Y and Z before the conversion to monitor RGB.
        XillX = DRW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        YillY = DRW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        ZillZ = DRW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value
        Dim myRGB As CVC.ColorSpace.struct_RGB
        myRGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, XillX, YillY, ZillZ, rgbfct)
        BGGrigio = Color.FromArgb(myRGB.R, myRGB.G, myRGB.B)
        Me.BackColor = BGGrigio
    End Sub

    ''' <summary>
    ''' The grey is recomputed last because CalcolaBiancoIlluminante has just reset the background
    ''' to the white, and the grey depends on the new DRW and rgbfct.
    ''' </summary>
    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        CalcolaBiancoIlluminante()
        NCS()
        LabelGrigio_TextChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Keeps the hue scroll bar on the same index as the combo. Neither handler recomputes the
    ''' atlas.
    ''' </summary>
    Private Sub ComboBoxTinta_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxTinta.SelectedIndexChanged
        SBTinta.Value = ComboBoxTinta.SelectedIndex
    End Sub

    Private Sub SBTinta_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBTinta.Scroll
        Dim idx As Integer = SBTinta.Value
        ComboBoxTinta.SelectedItem = ComboBoxTinta.Items(idx)
    End Sub

    Private Sub PBAngle_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBAngle.Paint
        If OffBMPAngle Is Nothing Then Exit Sub
        Dim BMPGraphics As Graphics = e.Graphics
        BMPGraphics.Clear(BGGrigio)
        BMPGraphics.DrawImage(OffBMPAngle, 0, 0)
    End Sub

    Private Sub Patch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Parses the name "row-col" built in ImpostaCaselle. For "13-7" the loop stops after
        ' reading '-' with i = 3, y becomes "13", and x is read from index 3 as "7".
        Dim Pic As PictureBox = sender
        Dim strpic As String = Pic.Name
        Dim li As Integer = strpic.Length
        Dim y, tmp, x As String
        Dim i, X_Axis, Y_Axis As Integer
        tmp = ""
        y = ""
        x = ""
        i = 0
        While tmp <> "-"
            tmp = strpic.Substring(i, 1)
            y = y + tmp
            i = i + 1
        End While
        y = y.Substring(0, i - 1)
        Y_Axis = y
        For i = i To li - 1
            x = x + strpic.Substring(i, 1)
        Next
        X_Axis = x
        ' The grey column uses the picture row directly, while other columns use data row 21 -
        ' row. For example, picture row 13 maps to data row 8, which is blackness 35.
        If DP(IIf(X_Axis = 0, Y_Axis, 21 - Y_Axis), X_Axis).Fakedv Then
            Exit Sub
        Else
            If X_Axis = 0 Then
                ShowPatch(Y_Axis, X_Axis)
            Else
                ShowPatch(21 - Y_Axis, X_Axis)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a new non-modal window per click. The hue name passed is always the combo text, even
    ''' for the grey column.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)
        Dim tmpXYZ As CVC.ColorSpace.struct_XYZ = DP(i, j).XYZv
        Dim frm As New CVC.frmColor
        frm.ShowXYZ = True
        frm.ShowLABLUV = True
        frm.Showuv = True
        frm.ShowLightSource = True
        frm.InitializefrmColor(ComboBoxOsservatore.Text, DRW, tmpXYZ)
        frm.WriteNCS(ComboBoxTinta.Text, DP(i, j).Bscv.s, DP(i, j).Bscv.c)
        frm.Show()
    End Sub

    Private Sub PatchT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Pic As PictureBox = sender
        Dim strpic As String = Pic.Name
        Dim li As Integer = strpic.Length
        Dim y, tmp, x As String
        Dim i, X_Axis, Y_Axis As Integer
        tmp = ""
        y = ""
        x = ""
        i = 0
        While tmp <> "-"
            tmp = strpic.Substring(i, 1)
            y = y + tmp
            i = i + 1
        End While
        y = y.Substring(0, i - 1)
        Y_Axis = y
        For i = i To li - 1
            x = x + strpic.Substring(i, 1)
        Next
        X_Axis = x
        ' DPT names always end in "-0", and DPT stores data at the picture's own row, so no
        ' remapping is needed.
        If DPT(Y_Axis, X_Axis).Fakedv Then
            Exit Sub
        Else
            ShowPatchT(Y_Axis, X_Axis)
        End If
    End Sub

    Private Sub ShowPatchT(ByVal i As Integer, ByVal j As Integer)
        Dim tmpXYZ As CVC.ColorSpace.struct_XYZ = DPT(i, j).XYZv
        Dim frm As New CVC.frmColor
        frm.ShowXYZ = True
        frm.ShowLABLUV = True
        frm.Showuv = True
        frm.ShowLightSource = True
        frm.InitializefrmColor(ComboBoxOsservatore.Text, DRW, tmpXYZ)
        frm.WriteNCS(ComboBoxTinta.Text, DPT(i, j).Bscv.s, DPT(i, j).Bscv.c)
        frm.Show()
    End Sub

End Class
