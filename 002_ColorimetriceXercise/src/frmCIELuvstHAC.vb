''' <summary>
''' Draws a constant-hue slice of CIE L*u*v* as a grid of clickable PictureBox patches. Rows step
''' the lightness and columns step a signed chroma. The hue comes from the angle scroll bar.
''' Coloring first loads the chosen observer and illuminant's reference white and RGB factor, then
''' converts each patch from L*u*v* to XYZ and then to monitor RGB; patches the conversion flags are
''' hidden. Clicking a patch decodes its "row-column" name and opens a detail form with its stored
''' XYZ. A gray scroll bar sets the background to a scaled reference white, and INIZIO keeps
''' handlers idle until Load has finished.
''' </summary>
Public Class frmCIELuvstHAC
    Private Patch(,) As struct_Patch
    Private xLato As Integer
    Private yLato As Integer
    Private sIlluminante As String
    Private RW As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' Produced with the reference white and passed to every XYZ-to-RGB conversion, so
    ''' CalcolaIlluminante must run before ColoraPicturebox.
    ''' </summary>
    Private RGBFCT As Single
    ''' <summary>
    ''' One-based hue index: the angle used is (Iang - 1) * ALFA degrees.
    ''' </summary>
    Private Iang As Integer
    Private Nhue As Integer
    Private Nch As Integer
    Private xc As Integer
    Private yc As Integer
    Private xpasso As Integer
    Private ypasso As Integer
    Private ALFA As Integer
    Private RR As Single
    Public BackGroundCl As Color
    ''' <summary>
    ''' False until Load sets it, so the radio-button and gray-label handlers do nothing while the
    ''' form is still being built.
    ''' </summary>
    Private INIZIO As Boolean
    Private Structure struct_Patch
        Dim Pic As PictureBox
        Dim XYZv As CVC.ColorSpace.struct_XYZ
    End Structure
    Private Sub frmCIELabstHAC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, j, Total As Integer
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        Dim IList() As String = CVC.ReferenceWhite.ListReferenceWhite
        Total = IList.Length 'tutti gli illuminanti

        ' Stops at Total - 2, so the final entry of the reference-white list is never offered.
        For i = 0 To Total - 2 'passo tutti gli illuminanti a parte l'ultimo
            cmbIlluminant.Items.Add(IList(i))
        Next

        ' Allocates indices 0..29 by 0..82, but only rows 1..28 and columns 1..81 are positioned
        ' and colored.
        ReDim Patch(29, 82)
        xLato = 20
        yLato = 20
        Nhue = 360
        Nch = 40
        xc = 220
        yc = 500

        xpasso = 20
        ypasso = 20

        ' With Nhue = 360 this gives 1 degree per hue step.
        ALFA = 360 / Nhue
        RR = Math.PI / 180
        Iang = 1

        For i = 0 To 29
            For j = 0 To 82
                Patch(i, j).Pic = New PictureBox
                ' Patch_Click reads the indices back out of this "i-j" name.
                Patch(i, j).Pic.Name = i & "-" & j
                Patch(i, j).Pic.BorderStyle = BorderStyle.None
                Patch(i, j).Pic.Width = xLato
                Patch(i, j).Pic.Height = yLato
                AddHandler Patch(i, j).Pic.Click, AddressOf Patch_Click
            Next j
        Next i

        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)
        INIZIO = True 'variabile globale
        ' Index 5 requires the list to hold at least six illuminants; INIZIO is already true when
        ' this selection is made.
        cmbIlluminant.SelectedItem = cmbIlluminant.Items(5)
        Me.BackColor = BackGroundCl
        ' Builds the first grid at startup with the default observer and illuminant.
        Call ButtonCalcola_Click(Me, e)
    End Sub
    Private Sub frmCIELuvstHAC_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim grObj As Graphics = e.Graphics
        grObj.Clear(BackGroundCl)

        Using linePen As New Pen(Color.Black, 2)
            If RBContatto.Checked Then
                ' Marks the neutral column: that column sits at x = 220, so 230 is its center at
                ' 20 px wide and 228 is close to its center at 18 px.
                grObj.DrawLine(linePen, 230, 0, 230, 576)
            Else
                grObj.DrawLine(linePen, 228, 0, 228, 576)
            End If
        End Using

    End Sub
    Private Sub CalcolaIlluminante()

        ' Resetting the gray level to 100 percent makes the background equal the full reference
        ' white.
        ScrollBarGrigio.Value = 100 'ridondante quello che segue.
        LabelGrigio.Text = ScrollBarGrigio.Value

        RW = CVC.ReferenceWhite.ReferenceWhite(ComboBoxOsservatore.Text, cmbIlluminant.Text)
        RGBFCT = CVC.ColorSpace.RGBFactor(ComboBoxOsservatore.Text, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)

        BackGroundCl = RW.ColorRW : Me.BackColor = BackGroundCl
        GBBackground.Text = cmbIlluminant.Text

    End Sub
    Private Sub ColoraPicturebox()
        Dim xv_N, xv_Alfa As Single
        Dim xv_CX, xv_U, xv_V As Single
        Dim xv_PX, xv_PY As Single
        Dim xv_Cosalfa, xv_Sinalfa As Single
        Dim xXYZ As CVC.ColorSpace.struct_XYZ
        Dim xRGB As CVC.ColorSpace.struct_RGB
        Dim GV As Integer
        Dim CC As Color
        Dim i, j, Cont As Integer
        ButtonCalcola.Enabled = False
        ProgressBar1.Visible = True
        Cont = 0
        GV = 0

        ' Lightness per row is (i - 1) * 5, so row 1 is L* = 0 and row 28 is L* = 135.
        For i = 1 To 28
            xv_N = (i - 1) * 5
            For j = 1 To 2 * Nch + 1
                ' Signed chroma: j = 40 gives 0, j = 41 gives 10 at x = 240, and j = 1 gives -390.
                xv_CX = (j - Nch) * 10
                xv_PX = xc + xpasso * xv_CX / 10
                ' Rows rise by 20 px from y = 480 for i = 1; for example, i = 10 gives y = 300.
                xv_PY = yc - ypasso * i
                Patch(i, j).Pic.Location = New System.Drawing.Point(xv_PX, xv_PY)

                If xv_CX = 0 Then

                    ' On the neutral column u* and v* are both zero, passed through these two
                    ' variables.
                    xv_Cosalfa = 0
                    xv_Sinalfa = 0
                    GV = GV + 1
                    xXYZ = CVC.ColorSpace.ConvertLuvstarToXYZ(ComboBoxOsservatore.Text, xv_N, xv_Cosalfa, xv_Sinalfa, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
                    'VARIABILI DI PATCH
                    'VALORI COLORIMETRICI DEL COLORE
                    Patch(i, j).XYZv = xXYZ
                    xRGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, xXYZ.X, xXYZ.Y, xXYZ.Z, RGBFCT)

                    ' Both error and faked results leave the patch hidden; a faked patch also gets
                    ' a border and the background color.
                    If xRGB.ErrorL0 = True Then
                        Patch(i, j).Pic.BorderStyle = BorderStyle.None
                        Patch(i, j).Pic.Visible = False
                    Else

                        If xRGB.Faked Then
                            Patch(i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                            Patch(i, j).Pic.BackColor = BackGroundCl
                            Patch(i, j).Pic.Visible = False

                        Else

                            Patch(i, j).Pic.BorderStyle = BorderStyle.None
                            CC = Color.FromArgb(xRGB.R, xRGB.G, xRGB.B)
                            Patch(i, j).Pic.BackColor = CC
                            Patch(i, j).Pic.Visible = True
                            Patch(i, j).Pic.Cursor = Cursors.Hand

                        End If

                    End If


                Else
                    ' Off-axis patches at L* = 0 are skipped and get no new color or XYZ.
                    If xv_N = 0 Then
                    Else

                        xv_Alfa = (Iang - 1) * ALFA

                        ' These corrections only fire when Iang goes outside 1..361; the scroll
                        ' bar produces 1..361, where 361 gives 360 degrees, the same hue as 0.
                        If xv_Alfa > 360 Then
                            xv_Alfa = xv_Alfa - 360 : Iang = Iang - 36
                        End If
                        If xv_Alfa < 0 Then
                            xv_Alfa = 360 + xv_Alfa : Iang = 36 - Iang
                        End If

                        xv_Cosalfa = Math.Cos(xv_Alfa * RR)
                        xv_Sinalfa = Math.Sin(xv_Alfa * RR)
                        ' A negative chroma flips the sign of u* and v*, so the left half of the
                        ' grid shows the hue 180 degrees away from the right half.
                        xv_U = xv_CX * xv_Cosalfa
                        xv_V = xv_CX * xv_Sinalfa
                        'COORDINATE SIA LCD CHE XYZ

                        xXYZ = CVC.ColorSpace.ConvertLuvstarToXYZ(ComboBoxOsservatore.Text, xv_N, xv_U, xv_V, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
                        'VARIABILI DI PATCH
                        'VALORI COLORIMETRICI DEL COLORE
                        Patch(i, j).XYZv = xXYZ
                        xRGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, xXYZ.X, xXYZ.Y, xXYZ.Z, RGBFCT)

                        If xRGB.ErrorL0 = True Then
                            Patch(i, j).Pic.BorderStyle = BorderStyle.None
                            Patch(i, j).Pic.Visible = False
                        Else

                            If xRGB.Faked Then
                                Patch(i, j).Pic.BorderStyle = BorderStyle.FixedSingle
                                Patch(i, j).Pic.BackColor = BackGroundCl
                                Patch(i, j).Pic.Visible = False

                            Else

                                Patch(i, j).Pic.BorderStyle = BorderStyle.None
                                CC = Color.FromArgb(xRGB.R, xRGB.G, xRGB.B)
                                Patch(i, j).Pic.BackColor = CC
                                Patch(i, j).Pic.Visible = True
                                Patch(i, j).Pic.Cursor = Cursors.Hand

                            End If

                        End If

                    End If

                End If

                Me.Controls.Add(Patch(i, j).Pic)
                Cont = Cont + 1
                ' The counter reaches 28 * 81 = 2268, so the progress bar's Maximum must be at
                ' least that.
                ProgressBar1.Value = Cont

            Next j
        Next i
        ButtonCalcola.Enabled = True

        ProgressBar1.Visible = False

    End Sub
    Private Sub RBCS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBSeparati.CheckedChanged, RBContatto.CheckedChanged
        If INIZIO = False Then Exit Sub
        Dim i, j As Integer
        Dim Cont As Integer


        If RBContatto.Checked Then
            xLato = 20
            yLato = 20

        Else
            ' Patches stay 20 px apart, so 18 px leaves a 2-px gap between neighbours.
            xLato = 18
            yLato = 18

        End If

        Cont = 0
        ProgressBar1.Visible = True
        For i = 1 To 28
            For j = 1 To 81
                Patch(i, j).Pic.Width = xLato
                Patch(i, j).Pic.Height = yLato

                Cont = Cont + 1
                ProgressBar1.Value = Cont
            Next j
        Next i
        ProgressBar1.Visible = False

        ' Repaints the form so the axis line moves to the position for the selected mode.
        Me.Refresh()

    End Sub
    Private Sub ScrollBarAng_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarAng.Scroll
        Dim Val As Integer

        Val = ScrollBarAng.Value
        lblIang.Text = Val & "°"
        ' Zero is mapped to 360, for example: Val = 0 gives Iang = 361 and an angle of 360
        ' degrees, while Val = 90 gives Iang = 91 and an angle of 90 degrees.
        If Val = 0 Then Val = 360
        ' The new angle takes effect only on the next recalculation.
        Iang = (Val * ALFA) + 1
    End Sub
    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        Call CalcolaIlluminante()
        Call ColoraPicturebox()


    End Sub
    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ptb As PictureBox = CType(sender, PictureBox)
        Dim A As String = ptb.Name
        Dim ls As Integer = A.Length
        Dim f As String
        Dim R1, R2 As String
        Dim n As Integer
        Dim ii As Integer
        Dim xi, xj As Integer

        f = ""
        R1 = ""
        R2 = ""
        n = 0

        ' Collects characters up to and including the dash; for "12-40" R1 becomes "12-" and n
        ' becomes 3.
        While (f <> "-")

            f = A.Substring(n, 1)
            R1 = R1 + f
            n = n + 1
        End While

        ' Drops the dash, leaving the row number.
        R1 = R1.Substring(0, n - 1)
        xi = CInt(R1)

        ' The rest of the name after the dash is the column number, "40" in the example.
        For ii = n To ls - 1
            R2 = R2 + A.Substring(ii, 1)
        Next ii
        xj = CInt(R2)

        ShowPatch(xi, xj)
    End Sub
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)

        Dim XYZC As CVC.ColorSpace.struct_XYZ
        Dim Form As CVC.frmColor

        ' XYZ saved during coloring, so the form shows values even for hidden patches that were
        ' computed.
        XYZC = Patch(i, j).XYZv

        Form = New CVC.frmColor
        With Form
            .ShowXYZ = True : .ShowLABLUV = True : .ShowLightSource = True
            .InitializefrmColor(ComboBoxOsservatore.Text, RW, XYZC)
            .Show()
        End With

    End Sub

    Private Sub ScrollBarGrigio_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ' Changing the label text fires LabelGrigio_TextChanged, which recomputes the background.
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub
    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        If INIZIO = False Then Exit Sub
        Dim IX, IY, IZ As Single
        Dim xRGB As CVC.ColorSpace.struct_RGB

        ' Scales the reference white by the percentage: at 50 each component is half the white's
        ' XYZ.
        IX = RW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        IY = RW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        IZ = RW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value


        xRGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, IX, IY, IZ, RGBFCT)

        ' Only the form background changes; the patches keep their colors.
        BackGroundCl = Color.FromArgb(xRGB.R, xRGB.G, xRGB.B)


        Me.BackColor = BackGroundCl


    End Sub

End Class
