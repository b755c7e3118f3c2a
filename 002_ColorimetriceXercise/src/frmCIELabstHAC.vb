''' <summary>
''' Displays constant-hue slices of CIELAB space as a grid of clickable color patches, with rows of
''' lightness L* and columns of signed chroma, drawn against a background taken from the chosen
''' reference white. Load creates the patch picture boxes, selects observer and illuminant, and then
''' runs the same two steps as the Calcola button: CalcolaIlluminante sets the reference white, the
''' RGB factor and the background, and ColoraPicturebox converts each Lab point to XYZ and monitor
''' RGB to place and color the patches. Each patch keeps its XYZ so that a click can open a detail
''' form with that value. INIZIO keeps the resize and gray-level handlers idle until Load has chosen
''' an observer.
''' </summary>
Public Class frmCIELabstHAC

    ''' <summary>
    ''' Pairs each on-screen patch with the XYZ computed for it, so a click shows the exact value
    ''' rather than one read back from the displayed color.
    ''' </summary>
    Private Structure struct_Patch
        Dim Pic As PictureBox
        Dim XYZv As CVC.ColorSpace.struct_XYZ
    End Structure
    ''' <summary>
    ''' Sized 0..29 by 0..82, but only rows 1 to 28 and columns 1 to 81 are positioned, colored or
    ''' resized.
    ''' </summary>
    Private Patch(,) As struct_Patch

    Private xLato As Integer
    Private yLato As Integer
    Private sIlluminante As String
    Private RW As CVC.ReferenceWhite.struct_ReferenceWhite
    Private RGBFCT As Single
    ''' <summary>
    ''' Hue index: ColoraPicturebox uses H = (Iang - 1) * ALFA degrees, and ScrollBarAng sets it.
    ''' </summary>
    Private Iang As Integer
    Private Nhue As Integer
    Private Nch As Integer
    Private xc As Integer
    Private yc As Integer
    Private xpasso As Integer
    Private ypasso As Integer
    ''' <summary>
    ''' Degrees per hue step; with Nhue = 360 it is CInt(360 / 360) = 1.
    ''' </summary>
    Private ALFA As Integer
    ''' <summary>
    ''' Degrees-to-radians factor used before Math.Cos and Math.Sin.
    ''' </summary>
    Private RR As Single
    Public BackGroundCl As Color
    ''' <summary>
    ''' Stays False until Load has selected an observer, so handlers raised while the form is being
    ''' set up do nothing.
    ''' </summary>
    Private INIZIO As Boolean


    Private Sub frmCIELabstHAC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        Dim sIlluminant() As String = CVC.ReferenceWhite.ListReferenceWhite
        Dim NIlluminant As Integer = sIlluminant.Length
        For n As Integer = 0 To NIlluminant - 2 'Eccetto l'ultimo
            cmbIlluminant.Items.Add(sIlluminant(n))
        Next

        ReDim Patch(29, 82)

        xLato = 20
        yLato = 20
        Nhue = 360
        Nch = 40
        xc = 200
        yc = 500
        xpasso = 20
        ypasso = 20
        ALFA = CInt(360 / Nhue)
        RR = (Math.PI / 180)
        Iang = 1
        For i As Integer = 0 To 29
            For ich As Integer = 0 To 82
                Patch(i, ich).Pic = New PictureBox
                Patch(i, ich).Pic.Name = CStr(i) & "-" & CStr(ich)
                Patch(i, ich).Pic.BorderStyle = BorderStyle.None
                Patch(i, ich).Pic.Width = xLato
                Patch(i, ich).Pic.Height = yLato
                AddHandler Patch(i, ich).Pic.Click, AddressOf Patch_Click
            Next
        Next

        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0) : INIZIO = True

        cmbIlluminant.SelectedItem = cmbIlluminant.Items(5) 'Corrisponde a D65.
        Me.BackColor = Me.BackGroundCl

        ' Called directly so the grid is already filled when the form first appears.
        ButtonCalcola_Click(Me, e)
    End Sub

    Private Sub frmCIELabstHAC_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim gr As Graphics = e.Graphics
        gr.Clear(Me.BackGroundCl)
        Dim Pn As Pen

        Pn = New Pen(Color.Black, 2)
        ' The line marks the zero-chroma column, whose patches start at x = xc = 200. 210 is the
        ' centre of a 20 px patch, and 208 is close to the centre of an 18 px patch.
        If RBContatto.Checked = True Then
            gr.DrawLine(Pn, 210, 0, 210, 576)
        Else
            gr.DrawLine(Pn, 208, 0, 208, 576)
        End If
        Pn.Dispose()
    End Sub
    Private Sub CalcolaIlluminante()
        '----------------------------------------------------------
        'CALCOLO DELL'ILLUMINANTE DI RIFERIMENTO DEL MONITOR
        'CHE DETERMINA IL PUNTO BIANCO: R=G=B.
        '----------------------------------------------------------
        ScrollBarGrigio.Value = 100
        LabelGrigio.Text = ScrollBarGrigio.Value
        'e.g.: Observer = CIE '31:
        RW = CVC.ReferenceWhite.ReferenceWhite(ComboBoxOsservatore.Text, cmbIlluminant.Text)
        ' RGBFCT comes from the new white's XYZ and is passed to every later monitor conversion,
        ' so it must be computed before ColoraPicturebox runs.
        RGBFCT = CVC.ColorSpace.RGBFactor(ComboBoxOsservatore.Text, RW.CIEColorSystems.XYZ.X, _
                                          RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
        BackGroundCl = RW.ColorRW
        Me.BackColor = Me.BackGroundCl
        GBBackground.Text = cmbIlluminant.Text
    End Sub
    Private Sub ColoraPicturebox()
        ButtonCalcola.Enabled = False
        ProgressBar1.Visible = True

        Dim xyz As CVC.ColorSpace.struct_XYZ
        Dim rgb As CVC.ColorSpace.struct_RGB

        ' Counts processed patches for the progress bar and reaches 28 × 81 = 2268 by the end.
        Dim cont As Integer = 0

        Dim Lstar As Single
        Dim Astar As Single
        Dim Bstar As Single
        Dim xNew As Single
        Dim yNew As Single
        Dim ch As Single
        Dim H As Single
        Dim cosH As Single
        Dim sinH As Single
        Dim Cl As Color

        Dim icont As Integer = 0

        For ih As Integer = 1 To 28
            '--------------------------------------------------------
            'Calcolo della luminosita del piano L*=const.
            'Si scelgono i colori in base all'opzione specificata nel form.
            '--------------------------------------------------------
            Lstar = (ih - 1) * 5

            ' ch = (ich - 40) * 10 runs from -390 (ich = 1) through 0 (ich = 40) to 410 (ich =
            ' 81). x = 200 + 20 * (ich - 40), so the neutral patch sits at x = 200. y = 500 - 20 *
            ' ih puts L* = 0 at y = 480.
            For ich As Integer = 1 To (Nch * 2) + 1 'Chroma...
                ch = (ich - Nch) * 10
                xNew = xc + xpasso * ch / 10
                yNew = yc - ypasso * ih
                Patch(ih, ich).Pic.Location = New Point(xNew, yNew)

                ' On the neutral axis, a* = b* = 0 whatever the hue.
                If ch = 0 Then

                    Astar = 0 : Bstar = 0
                    icont += 1
                    xyz = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, Lstar, Astar, Bstar, RW.CIEColorSystems.XYZ.X, _
                                                      RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
                    Patch(ih, ich).XYZv = xyz

                    rgb = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, xyz.X, xyz.Y, xyz.Z, RGBFCT)
                    ' Colors flagged ErrorL0 or Faked by the conversion are hidden. Only the other
                    ' patches get their RGB color and a hand cursor.
                    If rgb.ErrorL0 = True Then
                        Patch(ih, ich).Pic.BorderStyle = BorderStyle.None
                        Patch(ih, ich).Pic.Visible = False
                    Else
                        If rgb.Faked = True Then
                            Patch(ih, ich).Pic.BorderStyle = BorderStyle.FixedSingle
                            Patch(ih, ich).Pic.BackColor = Me.BackGroundCl
                            Patch(ih, ich).Pic.Visible = False
                        Else
                            Patch(ih, ich).Pic.BorderStyle = BorderStyle.None
                            Cl = Color.FromArgb(rgb.R, rgb.G, rgb.B)
                            Patch(ih, ich).Pic.BackColor = Cl
                            Patch(ih, ich).Pic.Visible = True
                            Patch(ih, ich).Pic.Cursor = Cursors.Hand
                        End If
                    End If
                Else    'CH<>0

                    ' At L* = 0 with nonzero chroma nothing is computed, so the patch is only
                    ' moved and keeps its earlier color, visibility and XYZv.
                    If Lstar = 0 Then
                    Else

                        ' With ALFA = 1, the scrollbar gives H = p degrees. Position 0 is stored
                        ' as 360, which lands on the same direction as 0°.
                        H = (Iang - 1) * ALFA
                        If H > 360 Then
                            H = H - 360
                            Iang = Iang - 36
                        End If
                        If H < 0 Then
                            H = 360 + H
                            Iang = 36 - Iang
                        End If

                        cosH = Math.Cos(H * RR)
                        sinH = Math.Sin(H * RR)

                        ' Negative chroma points the opposite way, so the left half of each row
                        ' shows the hue H + 180. For example, H = 30 and ch = -50 give a* = -43.3
                        ' and b* = -25.
                        Astar = ch * cosH
                        Bstar = ch * sinH

                        xyz = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, Lstar, Astar, Bstar, RW.CIEColorSystems.XYZ.X, _
                                                          RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
                        Patch(ih, ich).XYZv = xyz
                        rgb = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, xyz.X, xyz.Y, xyz.Z, _
                                                            RGBFCT)

                        If rgb.ErrorL0 = True Then
                            Patch(ih, ich).Pic.BorderStyle = BorderStyle.None
                            Patch(ih, ich).Pic.Visible = False
                        Else
                            If rgb.Faked = True Then
                                Patch(ih, ich).Pic.BorderStyle = BorderStyle.FixedSingle
                                Patch(ih, ich).Pic.BackColor = Me.BackGroundCl
                                Patch(ih, ich).Pic.Visible = False
                            Else
                                Patch(ih, ich).Pic.BorderStyle = BorderStyle.None
                                Cl = Color.FromArgb(rgb.R, rgb.G, rgb.B)
                                Patch(ih, ich).Pic.BackColor = Cl
                                Patch(ih, ich).Pic.Visible = True
                                Patch(ih, ich).Pic.Cursor = Cursors.Hand
                            End If
                        End If
                    End If
                End If
                Me.Controls.Add(Patch(ih, ich).Pic)
                cont = cont + 1
                ProgressBar1.Value = cont
            Next
        Next

        ButtonCalcola.Enabled = True
        ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Only changes patch size, not position. Patches stay 20 px apart, so 20 px patches touch and
    ''' 18 px patches leave 2 px gaps.
    ''' </summary>
    Private Sub RBCS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBSeparati.CheckedChanged, RBContatto.CheckedChanged

        If INIZIO = True Then
            If RBContatto.Checked = True Then

                xLato = 20 : yLato = 20

            Else
                xLato = 18 : yLato = 18
            End If

            Dim cont As Integer = 0

            ProgressBar1.Visible = True
            For k As Integer = 1 To 28
                For i As Integer = 1 To 81
                    Patch(k, i).Pic.Width = xLato
                    Patch(k, i).Pic.Height = yLato
                    cont = cont + 1
                    ProgressBar1.Value = cont
                Next
            Next
            ProgressBar1.Visible = False
            ' Forces Paint to redraw the axis line at the x that matches the new patch size.
            Me.Refresh()
        End If
    End Sub


    Private Sub ScrollBarAng_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarAng.Scroll
        Dim p As Integer

        p = ScrollBarAng.Value
        lblIang.Text = CStr(p) & "°"
        If p = 0 Then p = 360
        ' Only stores the hue. The grid keeps the old hue until Calcola is pressed again.
        Iang = p * ALFA + 1
    End Sub

    Private Sub ButtonCalcola_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click

        CalcolaIlluminante()
        ColoraPicturebox()

    End Sub
    ''' <summary>
    ''' Recovers the grid indices from a name such as "12-45". The loop stops after reading '-',
    ''' leaving i = 3 and s1 = "12-", which is trimmed to "12". The next loop collects "45" from
    ''' index 3 to the end.
    ''' </summary>
    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Pic As PictureBox
        Dim es As String
        Dim s0, s1, s2 As String
        Dim i As Integer
        Dim k As Integer

        Pic = CType(sender, PictureBox)
        es = Pic.Name
        k = es.Length
        s0 = ""
        s1 = ""
        s2 = ""
        i = 0
        While s0 <> "-"
            s0 = es.Substring(i, 1)
            s1 = s1 & s0
            i = i + 1
        End While
        s1 = s1.Substring(0, i - 1)
        'Indice del primo colore:
        Dim i1 As Integer = CInt(s1)

        Dim ii As Integer
        For ii = i To k - 1
            s2 = s2 & es.Substring(ii, 1)
        Next
        Dim j As Integer = CInt(s2)

        ShowPatch(i1, j)
    End Sub
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)

        ' Uses the XYZ stored at the last calculation together with the current RW and observer.
        Dim xyz As CVC.ColorSpace.struct_XYZ = Patch(i, j).XYZv
        '--------------
        Dim frmA As New CVC.frmColor

        frmA.ShowXYZ = True
        frmA.ShowLABLUV = True
        frmA.ShowLightSource = True
        frmA.InitializefrmColor(ComboBoxOsservatore.Text, RW, xyz)
        frmA.Show()
    End Sub
    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    ''' <summary>
    ''' Scales the white's XYZ by the scrollbar percentage and shows the result as a gray
    ''' background. For example, a value of 50 gives half of the white's X, Y and Z. The patches are
    ''' not recalculated.
    ''' </summary>
    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        If INIZIO = True Then
            Dim XG As Single = RW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
            Dim YG As Single = RW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
            Dim ZG As Single = RW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value
            Dim RGBv As CVC.ColorSpace.struct_RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, XG, YG, ZG, RGBFCT)
            Me.BackGroundCl = Color.FromArgb(RGBv.R, RGBv.G, RGBv.B)
            Me.BackColor = Me.BackGroundCl
        End If
    End Sub
End Class
