''' <summary>
''' Shows a grid of colour patches that samples the CIE L*u*v* plane at the lightness chosen on
''' ScrollBarL, for the selected observer and illuminant, with the u* and v* axes and, optionally,
''' the outline of the MacAdam limit at that lightness. Load builds the whole PictureBox grid once
''' in ImpostaJND. ButtonCalcola then runs CalcolaIlluminante, ColoraPicturebox and
''' RBW_CheckedChanged in that order, so RW and RGBFCT are ready before any colour is converted.
''' Clicking a patch reads its grid indexes back from its Name and opens a CVC.frmColor with the XYZ
''' stored for it. The INIZIO flag keeps the radio-button and grey-level handlers idle until Load
''' has set things up.
''' </summary>
Public Class frmCIELuvstLC

    ''' <summary>
    ''' Indexed (i, j) from 0 to NN in both directions; element (i, j) holds the patch drawn for u*
    ''' step i and v* step j, plus the XYZ it was computed from, so a click can report the exact
    ''' colour.
    ''' </summary>
    Dim Patch(,) As struct_Patch

    Dim xLato As Integer
    Dim yLato As Integer
    Dim sIlluminante As String
    ''' <summary>
    ''' Reference white of the current observer and illuminant; its XYZ is the white point for every
    ''' L*u*v* conversion here and the base of the grey-level background.
    ''' </summary>
    Dim RW As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' Scale factor from CVC.ColorSpace.RGBFactor for the current white, passed to every
    ''' XYZ-to-monitor-RGB conversion so all patches and the background share one scaling.
    ''' </summary>
    Dim RGBFCT As Single
    ''' <summary>
    ''' Spacing in u* and v* between neighbouring patches; with JND = 10 and xpasso = 20 each u*
    ''' unit is 2 pixels.
    ''' </summary>
    Dim JND As Integer
    Dim nAstar As Integer
    Dim nBstar As Integer
    ''' <summary>
    ''' Highest patch index in each direction (2 * nAstar); the grid has NN + 1 patches per side.
    ''' </summary>
    Dim NN As Integer
    ''' <summary>
    ''' Pixel position (xc, yc) where the u* = 0, v* = 0 patch is placed; x grows with u* and y
    ''' shrinks as v* grows.
    ''' </summary>
    Dim xc As Integer
    Dim yc As Integer
    Dim xpasso As Integer
    Dim ypasso As Integer
    Dim ALFA As Integer
    Dim RR As Single

    ''' <summary>
    ''' Form background; set from the reference white or the grey scrollbar, and used to clear the
    ''' axis picture and to fill hidden out-of-gamut patches.
    ''' </summary>
    Public BackGroundCl As Color

    ''' <summary>
    ''' Cached axes-and-outline image, rebuilt by RBW_CheckedChanged and repainted from PBMAL_Paint;
    ''' while Nothing, the paint handler draws nothing.
    ''' </summary>
    Private BMPAxisMAL As Bitmap

    Dim sOss As String

    ''' <summary>
    ''' Stays False until Load has chosen the illuminant, so handlers that test it do nothing before
    ''' RW and the patch grid can exist.
    ''' </summary>
    Dim INIZIO As Boolean

    Private Structure struct_Patch
        Public Pic As PictureBox
        Public XYZv As CVC.ColorSpace.struct_XYZ
    End Structure

    Private Sub CIELuvstLC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ShowIcon = False

        Dim cIlluminanti As String()
        Dim nIlluminanti, i As Integer

        cIlluminanti = CVC.ReferenceWhite.ListReferenceWhite

        nIlluminanti = cIlluminanti.Length
        ' Stops at Length - 2, so the last name returned by ListReferenceWhite is never offered.
        For i = 0 To nIlluminanti - 2
            cmbIlluminant.Items.Add(cIlluminanti(i))
        Next i

        ComboBoxOsservatore.SelectedItem = (ComboBoxOsservatore.Items(0))

        '--------------Variabili

        INIZIO = True
        ' Illuminant selection has to come before ImpostaJND and ButtonCalcola_Click, because
        ' CalcolaIlluminante reads cmbIlluminant.Text to pick the reference white.
        cmbIlluminant.SelectedItem = cmbIlluminant.Items(5)


        ImpostaJND()

        AddHandler PBMAL.Paint, AddressOf Me.PBMAL_Paint

        Me.BackColor = BackGroundCl

        ' Runs the full compute once so the grid is coloured when the form first appears; it
        ' relies on ImpostaJND having created every PictureBox.
        ButtonCalcola_Click(Me, e)

        Me.RBW3.Checked = True

    End Sub

    Private Sub frmCIELuvstLC_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim g As Graphics
        g = e.Graphics
        g.Clear(BackGroundCl)

        Dim p As New Pen(Color.Black, 2.0F)
        ' The axis lines pass through the centre of the u* = 0, v* = 0 patch, whose left edge is
        ' at xc = 400: 400 + 20 / 2 = 410 for touching 20-pixel patches, 408 when they are shrunk
        ' to 18 pixels.
        If Me.RBContatto.Checked Then
            g.DrawLine(p, 410, 0, 410, 600)
            g.DrawLine(p, 0, 210, 1040, 210)
        Else
            g.DrawLine(p, 408, 0, 408, 600)
            g.DrawLine(p, 0, 208, 1040, 208)
        End If

    End Sub
    Private Sub CalcolaIlluminante()

        ' Resets the grey level to full white; any background LabelGrigio_TextChanged computes
        ' from this still uses the old RW, and the assignment from RW.ColorRW below replaces it.
        Me.ScrollBarGrigio.Value = 100
        Me.LabelGrigio.Text = Me.ScrollBarGrigio.Value
        RW = CVC.ReferenceWhite.ReferenceWhite(Me.ComboBoxOsservatore.Text, Me.cmbIlluminant.Text)
        RGBFCT = CVC.ColorSpace.RGBFactor(Me.ComboBoxOsservatore.Text, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)

        BackGroundCl = RW.ColorRW
        Me.BackColor = BackGroundCl
        GBBackground.Text = Me.cmbIlluminant.Text

    End Sub

    Private Sub ColoraPicturebox()

        ' Same maximum as ImpostaJND: (NN + 1)^2 + 1 = 2602 with NN = 50, one more than the 2601
        ' patches counted in the L > 0 loop.
        Me.ProgressBar1.Maximum = (NN + 1) * (NN + 1) + 1
        Me.ProgressBar1.Visible = True

        Dim XYZ As CVC.ColorSpace.struct_XYZ
        Dim RGB As CVC.ColorSpace.struct_RGB
        Dim conta As Integer = 0
        Dim CONTAERR As Integer = 0

        Dim i, j As Integer
        Dim x, y, L, u, v As Single
        Dim ustar, vstar As Single

        L = Me.ScrollBarL.Value

        ' At L* = 0 every u*, v* gives black, so all patches are hidden and only patch (0, 0) is
        ' shown, moved to the centre (xc, yc) with u* = v* = 0.
        If L = 0 Then

            Call PulisciPB()

            i = 1 : j = 1

            Dim a1 As Integer = 1
            Dim a2 As Integer = 1
            ustar = (i - a1) * JND
            vstar = (j - a2) * JND
            x = xc + (xpasso) * (i - a1)
            y = yc - (ypasso) * (j - a2)

            Dim ip, jp As Integer
            ip = i - 1
            jp = j - 1
            Patch(ip, jp).Pic.Location = New Point(x, y)

            XYZ = CVC.ColorSpace.ConvertLuvstarToXYZ(Me.ComboBoxOsservatore.Text, L, ustar, vstar, _
            RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
            Patch(ip, jp).XYZv = XYZ

            RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(Me.ComboBoxOsservatore.Text, XYZ.X, XYZ.Y, XYZ.Z, RGBFCT)

            ' A patch with ErrorL0 set is hidden and counted; one with Faked set is hidden but
            ' given a border and the background colour; any other patch shows its RGB and a hand
            ' cursor to invite a click.
            If RGB.ErrorL0 = True Then
                Patch(ip, jp).Pic.BorderStyle = BorderStyle.None
                Patch(ip, jp).Pic.Visible = False
                CONTAERR = CONTAERR + 1
            Else
                If RGB.Faked = True Then
                    Patch(ip, jp).Pic.BorderStyle = BorderStyle.FixedSingle
                    Patch(ip, jp).Pic.BackColor = Me.BackGroundCl
                    Patch(ip, jp).Pic.Visible = False
                Else
                    Patch(ip, jp).Pic.BorderStyle = BorderStyle.None
                    Dim c As Color = Color.FromArgb(RGB.R, RGB.G, RGB.B)
                    Patch(ip, jp).Pic.BackColor = c
                    Patch(ip, jp).Pic.Visible = True
                    Patch(ip, jp).Pic.Cursor = Cursors.Hand
                End If
            End If

            Me.Controls.Add(Patch(ip, jp).Pic)

        Else                                        ' IF L>0

            ' The u* and v* offsets use i - nAstar, so with nAstar = 25 the loop index i = 25
            ' (array index 24) gives u* = 0 at x = 400 and i = 26 gives u* = 10 at x = 420; the
            ' same holds for j and v*.
            For i = 1 To 2 * nAstar + 1
                ustar = (i - nAstar) * JND
                For j = 1 To 2 * nBstar + 1
                    vstar = (j - nBstar) * JND
                    x = xc + (xpasso) * (i - nAstar)
                    y = yc - (ypasso) * (j - nBstar)

                    Dim ip, jp As Integer
                    ip = i - 1
                    jp = j - 1
                    Patch(ip, jp).Pic.Location = New Point(x, y)

                    XYZ = CVC.ColorSpace.ConvertLuvstarToXYZ(Me.ComboBoxOsservatore.Text, L, ustar, vstar, _
                    RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
                    Patch(ip, jp).XYZv = XYZ

                    RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(Me.ComboBoxOsservatore.Text, XYZ.X, XYZ.Y, XYZ.Z, RGBFCT)

                    If RGB.ErrorL0 = True Then

                        Patch(ip, jp).Pic.BorderStyle = BorderStyle.None
                        Patch(ip, jp).Pic.Visible = False
                        CONTAERR = CONTAERR + 1
                    Else
                        If RGB.Faked = True Then
                            Patch(ip, jp).Pic.BorderStyle = BorderStyle.FixedSingle
                            Patch(ip, jp).Pic.BackColor = Me.BackGroundCl
                            Patch(ip, jp).Pic.Visible = False
                        Else
                            Patch(ip, jp).Pic.BorderStyle = BorderStyle.None
                            Dim c As Color = Color.FromArgb(RGB.R, RGB.G, RGB.B)
                            Patch(ip, jp).Pic.BackColor = c
                            Patch(ip, jp).Pic.Visible = True
                            Patch(ip, jp).Pic.Cursor = Cursors.Hand
                        End If
                    End If

                    Me.Controls.Add(Patch(ip, jp).Pic)

                    conta = conta + 1
                    Me.ProgressBar1.Value = conta

                Next j
            Next i
        End If

        Me.ProgressBar1.Visible = False

    End Sub

    Private Sub RBCS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBContatto.CheckedChanged, RBSeparati.CheckedChanged

        ' Also fires while the form is built; exits until Load has set INIZIO, because the patch
        ' array does not exist yet.
        If INIZIO = False Then Exit Sub

        ' Patch positions keep their 20-pixel step, so 18-pixel patches leave a 2-pixel gap
        ' between neighbours while 20-pixel ones touch.
        If Me.RBContatto.Checked = True Then
            xLato = 20
            yLato = 20
        Else
            xLato = 18
            yLato = 18
        End If

        Dim conta As Integer = 0

        Me.ProgressBar1.Visible = True


        Dim i, j As Integer

        For i = 0 To 2 * nAstar
            For j = 0 To 2 * nBstar
                Patch(i, j).Pic.Width = xLato
                Patch(i, j).Pic.Height = yLato
                conta = conta + 1
                Me.ProgressBar1.Value = conta
            Next j
        Next i

        Me.ProgressBar1.Visible = False

        ' The MacAdam outline is offset by half a patch, so it is redrawn for the new size;
        ' Refresh repaints the form's axis lines, which also depend on this choice.
        Call RBW_CheckedChanged(Me, e)

        Me.Refresh()

    End Sub

    Private Sub ScrollBarL_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarL.Scroll

        ' Only updates the label; the patches are recomputed for the new L* only when
        ' ButtonCalcola is clicked.
        Dim i As Integer = Me.ScrollBarL.Value
        Me.lblLst.Text = i

    End Sub


    Private Sub ImpostaJND()

        JND = 0
        nAstar = 0
        nBstar = 0
        NN = 0

        JND = 10        ' 20% limite Mac ADam
        ' Int(250 / 10) = 25 steps on each side of zero, so NN = 50 and the grid is 51 x 51
        ' patches.
        nAstar = Int(250 / JND)     ' lato in u* e v* espresso in numero di JND
        nBstar = Int(250 / JND)

        xLato = 20 : yLato = 20

        xc = 400
        yc = 200
        xpasso = 20
        ypasso = 20

        NN = nAstar * 2

        ' VB ReDim takes upper bounds, so this allocates indexes 0 to NN inclusive in both
        ' dimensions.
        ReDim Patch(NN, NN)

        Me.ProgressBar1.Maximum = (NN + 1) * (NN + 1) + 1
        Me.ProgressBar1.Visible = True

        Dim i, j As Integer
        Dim conta As Integer = 0


        For i = 0 To NN
            For j = 0 To NN
                Patch(i, j).Pic = New PictureBox
                ' The name "i-j" is what Patch_Click parses to find the array element, so this
                ' format and the "-" separator must stay in step with it.
                Patch(i, j).Pic.Name = CStr(i) + "-" + CStr(j)
                Patch(i, j).Pic.BorderStyle = BorderStyle.None
                Patch(i, j).Pic.Width = xLato
                Patch(i, j).Pic.Height = yLato
                ' Each patch is created and wired once here; later redraws only move, recolour,
                ' resize or hide the same controls.
                AddHandler Patch(i, j).Pic.Click, AddressOf Me.Patch_Click
                conta = conta + 1
                Me.ProgressBar1.Value = conta
            Next j
        Next i

        Me.ProgressBar1.Visible = False

    End Sub


    Private Sub PulisciPB()

        Dim i, j As Integer
        For i = 0 To NN
            For j = 0 To NN
                Patch(i, j).Pic.Visible = False
            Next j
        Next i

    End Sub

    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click

        ButtonCalcola.Enabled = False
        Me.CalcolaIlluminante()
        Me.ColoraPicturebox()
        RBW_CheckedChanged(Me, e)
        ButtonCalcola.Enabled = True

    End Sub

    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim PicProvv As PictureBox
        PicProvv = CType(sender, PictureBox)

        Dim a1 As String
        a1 = PicProvv.Name

        Dim len As Integer, i As Integer, j As Integer

        len = a1.Length
        Dim sstring1, sstring2, sstring3 As String
        sstring3 = ""
        sstring1 = "" : sstring2 = ""
        i = 0

        ' Reads characters up to and including the first "-"; for the name "12-30" the loop stops
        ' with i = 3 and sstring1 = "12-", which the next line cuts to "12".
        Do While sstring3 <> "-"
            sstring3 = a1.Substring(i, 1)
            sstring1 = sstring1 + sstring3
            i = i + 1
        Loop
        sstring1 = sstring1.Substring(0, i - 1)
        Dim num1 As Integer = CInt(sstring1)

        Dim num2 As Integer
        ' Takes the rest of the name after the "-"; for "12-30" this reads positions 3 and 4,
        ' giving "30".
        For j = i To len - 1
            sstring2 = sstring2 + a1.Substring(j, 1)
        Next j
        num2 = CInt(sstring2)

        Call ShowPatch(num1, num2)

    End Sub

    ''' <summary>
    ''' Opens a new, non-modal colour window per click, built from the XYZ stored for patch (i, j)
    ''' and the current reference white.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)

        Dim XYZ1 As CVC.ColorSpace.struct_XYZ = Patch(i, j).XYZv
        Dim newColor As New CVC.frmColor
        newColor.ShowXYZ = True
        newColor.ShowLABLUV = True
        newColor.ShowLightSource = True
        newColor.InitializefrmColor(Me.ComboBoxOsservatore.Text, RW, XYZ1)
        newColor.Show()

    End Sub

    ''' <summary>
    ''' Returns a new bitmap holding the two axis lines and, when RBW2 or RBW3 is checked and L* is
    ''' above 5, the outline of the colours of maximum chroma at the current L*, with IBMP drawn
    ''' over the result.
    ''' </summary>
    Private Function DisegnaLimiteMacAdam(ByVal IBMP As Bitmap, ByVal sObs As String, ByVal sIll As String) As Bitmap

        '----------  Prova Grafico inverso
        Dim newBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim g As Graphics
        g = Graphics.FromImage(newBMP)

        Dim p As New Pen(Color.Black, 2.0F)

        If Me.RBContatto.Checked Then
            g.DrawLine(p, 410, 0, 410, 600)
            g.DrawLine(p, 0, 210, 1040, 210)
        Else
            g.DrawLine(p, 408, 0, 408, 600)
            g.DrawLine(p, 0, 208, 1040, 208)
        End If

        '-------------------------------

        p = New Pen(Color.Black, 1.0F)

        If Me.RBW2.Checked = True Or Me.RBW3.Checked = True Then
            Dim L, L1, L2, Y, Y1, Y2, m, deltaY As Single
            Dim X, X1, X2, Z, Z1, Z2 As Single
            Dim i, j, I1, I2, NN As Integer
            Dim u, v, u1, v1, deltau, deltav As Single
            Dim R1, R2, R3, RR As Single
            Dim locx11, locy11, locx22, locy22 As Single
            Dim CMFCC As CVC.CMFCC.struct_CMF
            Dim RefWhite As CVC.ReferenceWhite.struct_ReferenceWhite
            Dim Luvstar11 As CVC.ColorSpace.struct_Luvstar
            Dim Luvstar22 As CVC.ColorSpace.struct_Luvstar
            Dim precova As Single
            Dim Xtilde, Ytilde, Ztilde As Single
            Dim k As Single
            Dim locXPatch, locYPatch As Single

            L = Me.ScrollBarL.Value

            If L > 5 Then

                Dim Xw, Yw, Zw As Single

                ' Each sample of the colour matching functions is weighted by the illuminant
                ' spectrum; k then scales so that summing all samples gives Y = 100.
                CMFCC = CVC.CMFCC.CMF(sObs)

                RefWhite = CVC.ReferenceWhite.ReferenceWhite(sObs, sIll)
                NN = RefWhite.Spectrum.Value.Length
                Dim x00(NN - 1) As Single
                Dim y00(NN - 1) As Single
                Dim Z00(NN - 1) As Single
                For j = 0 To NN - 1
                    x00(j) = CMFCC.Xcmf(j) * RefWhite.Spectrum.Value(j)
                    y00(j) = CMFCC.Ycmf(j) * RefWhite.Spectrum.Value(j)
                    Z00(j) = CMFCC.Zcmf(j) * RefWhite.Spectrum.Value(j)
                Next j

                For j = 0 To NN - 1
                    precova = precova + y00(j)
                Next j
                k = 100 / precova

                Xw = RefWhite.CIEColorSystems.XYZ.X
                Yw = RefWhite.CIEColorSystems.XYZ.Y
                Zw = RefWhite.CIEColorSystems.XYZ.Z

                Y = L                   ' Contoni che partono da 0

                If Y >= 1 Then
                    If Y < 100 Then ' If 2
                        ' Inverts the L* formula to the luminance this lightness needs: for L* =
                        ' 50 and a white with Y = 100, Y1 = 66 / 116 and Y2 is about 18.4.
                        Y1 = (Y + 16) / 116
                        Y2 = Y1 ^ 3 * (Yw)
                        I1 = 0
                        I2 = 420
                        ' Each start index I1 opens a band of consecutive samples, wrapping from
                        ' 420 back to 0, that grows until its luminance reaches Y2; this uses
                        ' samples 0 to 420, so the spectrum needs at least 421 values.
                        Do While I1 <= I2
                            X = 0 : Y = 0 : Z = 0
                            j = I1 - 1
                            Do
                                j = j + 1
                                If j = I2 + 1 Then j = 0

                                X = X + x00(j)
                                Y = Y + y00(j)
                                Z = Z + Z00(j)

                                Ytilde = Y * k
                                Xtilde = X * k
                                Ztilde = Z * k

                                Luvstar22 = CVC.ColorSpace.ConvertXYZToLuvstar(sObs, Xtilde, Ytilde, Ztilde, Xw, Yw, Zw)

                                ' When the first sample on its own already passes Y2, no crossing
                                ' can be interpolated from this start, so it is skipped.
                                If j = I1 And Ytilde > Y2 Then
                                    I1 = I1 + 1

                                    GoTo ripeti3

                                End If


                                ' Keeps the last band below Y2 as the lower end for interpolation;
                                ' the first band at or above Y2 ends the growth.
                                If Ytilde < Y2 Then
                                    L1 = Luvstar22.Lstar
                                    X1 = Xtilde
                                    Y1 = Ytilde
                                    Z1 = Ztilde
                                Else
                                    Exit Do
                                End If

                            Loop

                            ' Linear interpolation on L* between the two bands: for L1 = 48, a
                            ' next L* of 53 and a target of 50, m = 0.4.
                            m = (L - L1) / (Luvstar22.Lstar - L1)
                            Xtilde = X1 + (Xtilde - X1) * m
                            Ytilde = Y1 + (Ytilde - Y1) * m
                            Ztilde = Z1 + (Ztilde - Z1) * m

                            Luvstar22 = CVC.ColorSpace.ConvertXYZToLuvstar(sObs, Xtilde, Ytilde, Ztilde, Xw, Yw, Zw)
                            ' The half-patch offset lines the outline up with the axes, which pass
                            ' through patch centres; xpasso pixels per JND units, as for the patches.
                            locXPatch = xc + Luvstar22.ustar * xpasso / JND + (Me.xLato / 2)
                            locYPatch = yc - Luvstar22.vstar * ypasso / JND + (Me.yLato / 2)

                            ' The point from start index 0 is remembered in u and v so that the
                            ' last segment can close the outline back to it.
                            If I1 = 0 Then
                                locx11 = locXPatch
                                locy11 = locYPatch
                                u = locXPatch
                                v = locYPatch
                                u1 = Luvstar22.vstar
                            End If

                            ' u1 holds the v* of the last point drawn; a point whose v* rises by 9
                            ' or more over it is not joined to the outline.
                            If Luvstar22.vstar - u1 < 9 Then
                                locx22 = locXPatch : locy22 = locYPatch
                                u1 = Luvstar22.vstar
                                g.DrawLine(p, locx11, locy11, locx22, locy22)
                                locx11 = locx22 : locy11 = locy22
                            End If


ripeti3:

                            I1 = I1 + 1

                        Loop

                        locx22 = u
                        locy22 = v

                        g.DrawLine(p, locx11, locy11, locx22, locy22)
                    End If
                End If
            End If

            '-----------------
            g.DrawImage(IBMP, 0, 0)

        End If

        Return newBMP

    End Function


    Private Sub PBMAL_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBMAL.Paint

        If BMPAxisMAL Is Nothing Then Exit Sub

        Dim g As Graphics
        g = e.Graphics
        g.DrawImage(BMPAxisMAL, 0, 0)

    End Sub

    Private Sub RBW_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBW3.CheckedChanged, RBW2.CheckedChanged, RBW1.CheckedChanged

        If INIZIO = False Then Exit Sub

        ' The bitmap passed in is a blank of the PictureBox size; DisegnaLimiteMacAdam draws
        ' everything onto a new bitmap of the same size, which is kept for PBMAL_Paint.
        BMPAxisMAL = New Bitmap(PBMAL.Width, PBMAL.Height)
        BMPAxisMAL = DisegnaLimiteMacAdam(BMPAxisMAL, Me.ComboBoxOsservatore.Text, Me.cmbIlluminant.Text)

        ' Drawing through CreateGraphics shows the image at once; later repaints come from the
        ' cached copy in PBMAL_Paint.
        Dim g As Graphics = PBMAL.CreateGraphics
        g.Clear(Me.BackGroundCl)

        g.DrawImage(BMPAxisMAL, 0, 0)

        '--------------
        If Me.RBW1.Checked = True Or Me.RBW3.Checked = True Then
            PBMAL.SendToBack()
        End If
        If Me.RBW2.Checked = True Then PBMAL.BringToFront()

        lbla.BringToFront()
        lblb.BringToFront()

    End Sub

    Private Sub ScrollBarGrigio_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll

        LabelGrigio.Text = ScrollBarGrigio.Value

    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged

        If INIZIO = False Then Exit Sub

        ' Scales the reference white's XYZ by the scrollbar value in percent, giving a grey of the
        ' same chromaticity: 100 gives the white itself, 50 half its luminance.
        Dim XSpec As Single = (RW.CIEColorSystems.XYZ.X / 100) * ScrollBarGrigio.Value
        Dim YSpec As Single = (RW.CIEColorSystems.XYZ.Y / 100) * ScrollBarGrigio.Value
        Dim ZSpec As Single = (RW.CIEColorSystems.XYZ.Z / 100) * ScrollBarGrigio.Value
        Dim RGB As CVC.ColorSpace.struct_RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, XSpec, YSpec, ZSpec, RGBFCT)
        BackGroundCl = Color.FromArgb(RGB.R, RGB.G, RGB.B)
        Me.BackColor = BackGroundCl

    End Sub

    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged

        sOss = Me.ComboBoxOsservatore.Text
        VisualizzaPendici()

    End Sub
    Private Sub VisualizzaPendici()

        ResettaPendici()

        ' Both labels stay hidden for any observer other than the two listed; for "CIE '31"
        ' SetPendiciCIE leaves them hidden, and only "CIE '64" shows them.
        Select Case sOss

            Case "CIE '31"
                SetPendiciCIE()

            Case "CIE '64"
                SetPendiciCIE()


        End Select


    End Sub
    Private Sub ResettaPendici()

        Me.pendiceccx.Visible = False
        Me.pendiceccy.Visible = False

    End Sub
    Private Sub SetPendiciCIE()

        Dim Visibile As Boolean
        Select Case sOss

            Case "CIE '31"

                Visibile = False

            Case "CIE '64"

                Visibile = True
                Me.pendiceccx.Text = "10"
                Me.pendiceccy.Text = "10"

        End Select
        If Visibile = True Then Me.pendiceccx.Visible = True
        If Visibile = True Then Me.pendiceccy.Visible = True

    End Sub
End Class
