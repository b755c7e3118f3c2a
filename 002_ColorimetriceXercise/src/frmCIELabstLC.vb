' Shows one constant-L* slice of CIELAB as a grid of coloured PictureBox patches and overlays the
' optimal-colour (MacAdam) boundary for that lightness. Load builds the patch grid once in
' ImpostaJND. ButtonCalcola_Click then runs the pipeline: CalcolaIlluminante fixes the reference
' white and RGB factor, ColoraPicturebox converts each grid point from L*a*b* to XYZ to monitor
' RGB, and RBW_CheckedChanged redraws the boundary bitmap. Patch, RW, RGBFCT and the layout fields
' are state shared by every step, so the grid must exist before any colouring or resizing. The
' INIZIO flag makes the handlers that need that state exit until Load raises it.
#Region "Imports"
Imports System
Imports System.Math
Imports System.Drawing.Drawing2D
#End Region

Public Class frmCIELabstLC

#Region "strutture"
    ''' <summary>
    ''' Pairs each on-screen patch with the XYZ it was computed from, so a click can show that XYZ
    ''' rather than the rounded RGB.
    ''' </summary>
    Private Structure struct_Patch
        Dim Pic As PictureBox
        Dim XYZv As CVC.ColorSpace.struct_XYZ
    End Structure
#End Region

#Region "Dichiarazione Variabili"
    ''' <summary>
    ''' Indexed (a* step, b* step), both from 0 to NN. ImpostaJND creates it once, and every
    ''' recompute only moves, recolours or resizes the existing boxes.
    ''' </summary>
    Private Patch(,) As struct_Patch
    ''' <summary>
    ''' Patch size in pixels: 20 when the contact option is checked, 18 otherwise, which leaves a 2
    ''' px gap on the 20 px grid step.
    ''' </summary>
    Private xLato As Integer
    Private yLato As Integer
    Private sIlluminante As String
    Private RW As CVC.ReferenceWhite.struct_ReferenceWhite
    Private RGBFCT As Single
    ''' <summary>
    ''' Step in a* and b* between neighbouring patches. DisegnaLimiteMacAdam also divides by it to
    ''' map a* and b* to pixels.
    ''' </summary>
    Private JND As Integer
    ''' <summary>
    ''' Index offset: grid column n (counted from 1) has a* = (n - nAstar) * JND. nBstar plays the
    ''' same role for rows and b*.
    ''' </summary>
    Private nAstar As Integer
    Private nBstar As Integer
    ''' <summary>
    ''' Highest index in both dimensions of Patch.
    ''' </summary>
    Private NN As Integer
    ''' <summary>
    ''' Pixel position of the patch with a* = b* = 0. Larger b* moves patches up, because ytesta
    ''' subtracts.
    ''' </summary>
    Private xc As Integer
    Private yc As Integer
    ''' <summary>
    ''' Pixels per grid step. They match the 20 px patch size, so touching patches tile with no gap.
    ''' </summary>
    Private xpasso As Integer
    Private ypasso As Integer
    Private ALFA As Integer
    Private RR As Single
    Public BackGroundCl As Color
    ''' <summary>
    ''' Cached boundary drawing. PBMAL_Paint replays it, and it stays Nothing until
    ''' RBW_CheckedChanged first runs.
    ''' </summary>
    Private BMPAxisMAL As Bitmap
    Private sOss As String
    Private INIZIO As Boolean
#End Region

#Region "Form"
    ''' <summary>
    ''' The grid has to exist (ImpostaJND) before ButtonCalcola_Click colours it. INIZIO is raised
    ''' before these calls so the handlers they trigger do their work.
    ''' </summary>
    Private Sub frmCIELabstLC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowIcon = False
        Dim nItems As Integer
        Dim mm As Integer
        Dim sReferenceWhite As String()
        sReferenceWhite = CVC.ReferenceWhite.ListReferenceWhite
        nItems = sReferenceWhite.Length
        ' Adds every reference-white name except the last one in the returned list.
        For mm = 0 To nItems - 2
            cmbIlluminant.Items.Add(sReferenceWhite(mm))
        Next
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)
        INIZIO = True
        ' Needs at least six illuminants in the combo.
        cmbIlluminant.SelectedItem = cmbIlluminant.Items(5)
        ImpostaJND()
        AddHandler PBMAL.Paint, AddressOf PBMAL_Paint
        Me.BackColor = BackGroundCl
        ButtonCalcola_Click(Me, e)
        ' Fires RBW_CheckedChanged, which places the boundary behind the patches.
        RBW3.Checked = True
    End Sub
#End Region

#Region "Procedure per la visualizzazione"
    Private Sub CalcolaIlluminante()
        ' Setting the label may fire LabelGrigio_TextChanged with the previous RW. The lines below
        ' then set the background from the new reference white, so this order decides the final
        ' colour.
        ScrollBarGrigio.Value = 100
        LabelGrigio.Text = CType(ScrollBarGrigio.Value, String)
        RW = CVC.ReferenceWhite.ReferenceWhite(ComboBoxOsservatore.Text, cmbIlluminant.Text)
        ' RGBFCT depends on the white point and is reused by every XYZ-to-RGB conversion in this
        ' form.
        RGBFCT = CVC.ColorSpace.RGBFactor(ComboBoxOsservatore.Text, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
        BackGroundCl = RW.ColorRW
        Me.BackColor = BackGroundCl
        GBBackground.Text = cmbIlluminant.Text
    End Sub

    ''' <summary>
    ''' For each patch, converts L*a*b* to XYZ against the current reference white and stores it for
    ''' Patch_Click, then converts to monitor RGB. A patch flagged ErrorL0 or Faked is hidden, and
    ''' only the remaining ones are shown in colour with a hand cursor.
    ''' </summary>
    Private Sub ColoraPicturebox()
        ProgressBar1.Visible = True
        Dim Contatore As Integer = 0
        Dim ErroreLSeparata As Integer = 0

        Dim XYZ As CVC.ColorSpace.struct_XYZ
        Dim RGB As CVC.ColorSpace.struct_RGB

        Dim n, m As Integer
        Dim f, g As Integer
        Dim xtesta, ytesta As Single
        Dim Lstar As Single = ScrollBarL.Value
        Dim astar, bstar As Single
        Dim Ctmp As Color

        ' At L* = 0 every patch is hidden and only Patch(0,0) is reused. It is placed at xc, yc
        ' with a* = b* = 0 and shows only if the conversion yields real RGB.
        If Lstar = 0 Then
            PulisciPB()
            n = 1
            m = 1
            Dim nnnn As Integer = 1
            Dim mmmm As Integer = 1
            astar = (n - nnnn) * JND
            bstar = (m - mmmm) * JND
            xtesta = xc + xpasso * (n - nnnn)
            ytesta = yc - ypasso * (m - mmmm)
            f = n - 1
            g = m - 1
            Patch(f, g).Pic.Location = New Point(CInt(xtesta), CInt(ytesta))
            XYZ = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, Lstar, astar, bstar, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
            Patch(f, g).XYZv = XYZ
            RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, XYZ.X, XYZ.Y, XYZ.Z, RGBFCT)
            If RGB.ErrorL0 Then
                Patch(f, g).Pic.BorderStyle = BorderStyle.None
                Patch(f, g).Pic.Visible = False
                ErroreLSeparata += 1
            Else
                If RGB.Faked Then
                    Patch(f, g).Pic.BorderStyle = BorderStyle.FixedSingle
                    Patch(f, g).Pic.BackColor = BackGroundCl
                    Patch(f, g).Pic.Visible = False
                Else
                    Patch(f, g).Pic.BorderStyle = BorderStyle.None
                    Ctmp = Color.FromArgb(RGB.R, RGB.G, RGB.B)
                    Patch(f, g).Pic.BackColor = Ctmp
                    Patch(f, g).Pic.Visible = True
                    Patch(f, g).Pic.Cursor = Cursors.Hand
                End If
            End If

            ' BringToFront raises each patch above PBMAL. RBW_CheckedChanged later decides whether
            ' PBMAL goes over them.
            Controls.Add(Patch(f, g).Pic)
            Patch(f, g).Pic.BringToFront()

        Else
            ' With nAstar = 25 and JND = 10: n = 1 gives a* = -240 at x = 400 - 480 = -80, n = 25
            ' gives a* = 0 at x = 400, and n = 51 gives a* = 260 at x = 920. Array column f = n -
            ' 1, so column 24 holds a* = 0.
            For n = 1 To 2 * nAstar + 1
                astar = (n - nAstar) * JND
                For m = 1 To 2 * nBstar + 1
                    bstar = (m - nBstar) * JND
                    xtesta = xc + xpasso * (n - nAstar)
                    ytesta = yc - ypasso * (m - nBstar)
                    f = n - 1
                    g = m - 1
                    Patch(f, g).Pic.Location = New Point(CInt(xtesta), CInt(ytesta))
                    XYZ = CVC.ColorSpace.ConvertLabstarToXYZ(ComboBoxOsservatore.Text, Lstar, astar, bstar, RW.CIEColorSystems.XYZ.X, RW.CIEColorSystems.XYZ.Y, RW.CIEColorSystems.XYZ.Z)
                    Patch(f, g).XYZv = XYZ
                    RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, XYZ.X, XYZ.Y, XYZ.Z, RGBFCT)
                    If RGB.ErrorL0 Then
                        Patch(f, g).Pic.BorderStyle = BorderStyle.None
                        Patch(f, g).Pic.Visible = False
                        ErroreLSeparata += 1
                    Else
                        ' A Faked result is hidden and painted with the background colour instead
                        ' of a colour the monitor cannot show.
                        If RGB.Faked Then
                            Patch(f, g).Pic.BorderStyle = BorderStyle.FixedSingle
                            Patch(f, g).Pic.BackColor = BackGroundCl
                            Patch(f, g).Pic.Visible = False
                        Else
                            Patch(f, g).Pic.BorderStyle = BorderStyle.None
                            Ctmp = Color.FromArgb(RGB.R, RGB.G, RGB.B)
                            Patch(f, g).Pic.BackColor = Ctmp
                            Patch(f, g).Pic.Visible = True
                            Patch(f, g).Pic.Cursor = Cursors.Hand
                        End If
                    End If

                    Controls.Add(Patch(f, g).Pic)
                    Patch(f, g).Pic.BringToFront()
                    Contatore += 1
                    ' The counter reaches 51 × 51 = 2601, just under the Maximum of 2602 set in
                    ' ImpostaJND.
                    ProgressBar1.Value = Contatore

                Next m
            Next n
        End If

        ProgressBar1.Visible = False
    End Sub
#End Region


#Region "Procedure varie"
    ''' <summary>
    ''' Changes only the size: positions stay on the 20 px step. The boundary is redrawn because its
    ''' axis lines go through the patch centre, which differs for 20 and 18 px.
    ''' </summary>
    Private Sub RBCS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBContatto.CheckedChanged, RBSeparati.CheckedChanged
        If Not INIZIO Then Exit Sub
        If RBContatto.Checked Then
            xLato = 20
            yLato = 20
        Else
            xLato = 18
            yLato = 18
        End If
        Dim Contatore As Integer = 0
        ProgressBar1.Visible = True
        Dim n, m As Integer
        For n = 0 To 2 * nAstar
            For m = 0 To 2 * nBstar
                Patch(n, m).Pic.Width = xLato
                Patch(n, m).Pic.Height = yLato
                Contatore += 1
                ProgressBar1.Value = Contatore
            Next m
        Next n
        ProgressBar1.Visible = False
        RBW_CheckedChanged(Me, e)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Only updates the label. The grid is recomputed with the new L* when ButtonCalcola is
    ''' clicked.
    ''' </summary>
    Private Sub ScrollBarL_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarL.Scroll
        Dim vp As Integer
        vp = ScrollBarL.Value
        lblLst.Text = CStr(vp)
    End Sub

    ''' <summary>
    ''' With JND = 10 the code gives nAstar = nBstar = 25 and NN = 50, so Patch holds 51 × 51 = 2601
    ''' boxes. Each box is named "n-m" so Patch_Click can find it, and ColoraPicturebox adds them to
    ''' Controls later.
    ''' </summary>
    Private Sub ImpostaJND()
        JND = 0
        nAstar = 0
        nBstar = 0
        NN = 0
        JND = 10
        nAstar = CInt(Int(250 / JND))
        nBstar = CInt(Int(250 / JND))
        xLato = 20
        yLato = 20
        xc = 400
        yc = 200
        xpasso = 20
        ypasso = 20

        NN = nAstar * 2
        ReDim Patch(NN, NN)
        ProgressBar1.Maximum = (NN + 1) * (NN + 1) + 1
        ProgressBar1.Visible = True
        Dim n, m As Integer
        Dim Contatore As Integer = 0
        For n = 0 To NN
            For m = 0 To NN
                Patch(n, m).Pic = New PictureBox
                Patch(n, m).Pic.Name = n & "-" & m
                Patch(n, m).Pic.BorderStyle = BorderStyle.None
                Patch(n, m).Pic.Width = xLato
                Patch(n, m).Pic.Height = yLato
                AddHandler Patch(n, m).Pic.Click, AddressOf Patch_Click
                Contatore += 1
                ProgressBar1.Value = Contatore
            Next m
        Next n
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Hides the whole grid so that only the single L* = 0 patch can show.
    ''' </summary>
    Private Sub PulisciPB()
        Dim n, m As Integer
        For n = 0 To NN
            For m = 0 To NN
                Patch(n, m).Pic.Visible = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Illuminant comes first because ColoraPicturebox reads RW and RGBFCT. The boundary is redrawn
    ''' last, over the new patches. The button is disabled while this runs.
    ''' </summary>
    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        ButtonCalcola.Enabled = False
        CalcolaIlluminante()
        ColoraPicturebox()
        RBW_CheckedChanged(Me, e)
        ButtonCalcola.Enabled = True
    End Sub

    ''' <summary>
    ''' Recovers the array indices from the box name. For "12-7", the loop stops after reading "-"
    ''' with i = 3 and sm1 = "12-". Dropping the last character gives 12, and the characters from
    ''' index 3 give 7, so ShowPatch(12, 7) runs.
    ''' </summary>
    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pb As PictureBox
        pb = CType(sender, PictureBox)
        Dim sName As String
        sName = pb.Name
        Dim n As Integer = sName.Length
        Dim sCandg, sm1, sCj As String, i, Caratterei, nj As Integer
        sCandg = ""
        sm1 = "" : sCj = ""
        i = 0
        Do Until sCandg = "-"
            sCandg = sName.Substring(i, 1)
            sm1 = sm1 + sCandg
            i = i + 1
        Loop
        sm1 = sm1.Substring(0, i - 1)
        Caratterei = CType(sm1, Integer)
        For i = i To n - 1
            sCj = sCj + sName.Substring(i, 1)
        Next
        nj = CType(sCj, Integer)
        ShowPatch(Caratterei, nj)
    End Sub

    ''' <summary>
    ''' Opens a new non-modal frmColor on each click, fed with the stored XYZ and the current
    ''' observer and reference white.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)
        Dim XYZ As CVC.ColorSpace.struct_XYZ
        Dim frmColor As New CVC.frmColor
        XYZ = Patch(i, j).XYZv
        frmColor.ShowXYZ = True
        frmColor.ShowLABLUV = True
        frmColor.ShowLightSource = True
        frmColor.InitializefrmColor(ComboBoxOsservatore.Text, RW, XYZ)
        frmColor.Show()
    End Sub

    ''' <summary>
    ''' Draws on a new bitmap the size of IBMP. Axis lines pass through the centre of the a* = b* =
    ''' 0 patch: 410 = 400 + 20/2 for touching patches, 408 = 400 + 18/2 otherwise. The contour is
    ''' drawn only when RBW2 or RBW3 is checked.
    ''' </summary>
    Private Function DisegnaLimiteMacAdam(ByVal IBMP As Bitmap, ByVal sObs As String, ByVal sIll As String) As Bitmap
        Dim L1, X1, Y1, Z1 As Single
        Dim xsavep0, ysavep0, bstar0 As Single
        Dim punt0, puntf As PointF
        Dim MxBMP As New Bitmap(IBMP.Width, IBMP.Height)
        Dim Screen2 As Graphics
        Screen2 = Graphics.FromImage(MxBMP)
        Dim LojackDrawing As New Pen(Color.Black, 2)
        If RBContatto.Checked Then
            Screen2.DrawLine(LojackDrawing, 410, 0, 410, 600)
            Screen2.DrawLine(LojackDrawing, 0, 210, 1040, 210)
        Else
            Screen2.DrawLine(LojackDrawing, 408, 0, 408, 600)
            Screen2.DrawLine(LojackDrawing, 0, 208, 1040, 208)
        End If

        '-------------------------------------------------------------------------
        LojackDrawing = New Pen(Color.Black, 1)
        If RBW2.Checked Or RBW3.Checked Then
            Dim L, Ycr, YcLim As Single
            Dim i, ix, j As Integer
            Dim sum1j, sum2j, sum3j As Single
            Dim sum2jt As Single
            Dim sum2jtInter, sum1jt, sum3jt As Single
            Dim L2 As Single
            Dim xV, yV As Single
            Dim Yn_nm As Single
            Dim CMFV As CVC.CMFCC.struct_CMF
            Dim RWV As CVC.ReferenceWhite.struct_ReferenceWhite
            Dim N_NMperRW As Integer
            Dim XRRB As Single
            Dim YRRB As Single
            Dim ZRRB As Single
            Dim YnPrime As Single
            Dim LabstarPrevious As CVC.ColorSpace.struct_Labstar

            ' Per wavelength sample, multiplies each colour-matching function by the illuminant
            ' spectrum. These weights are summed over bands below.
            CMFV = CVC.CMFCC.CMF(sObs)
            RWV = CVC.ReferenceWhite.ReferenceWhite(sObs, sIll)
            N_NMperRW = RWV.Spectrum.Value.Length

            Dim sum1VettJ(N_NMperRW - 1) As Single
            Dim sum2VettJ(N_NMperRW - 1) As Single
            Dim sum3VettJ(N_NMperRW - 1) As Single
            Dim nw As Integer
            For nw = 0 To N_NMperRW - 1
                sum1VettJ(nw) = CMFV.Xcmf(nw) * RWV.Spectrum.Value(nw)
                sum2VettJ(nw) = CMFV.Ycmf(nw) * RWV.Spectrum.Value(nw)
                sum3VettJ(nw) = CMFV.Zcmf(nw) * RWV.Spectrum.Value(nw)
            Next


            For nw = 0 To N_NMperRW - 1
                Yn_nm += sum2VettJ(nw)
            Next

            ' Scales the sums so that summing every sample gives Y = 100, the white.
            YnPrime = 100.0! / Yn_nm
            XRRB = RWV.CIEColorSystems.XYZ.X
            YRRB = RWV.CIEColorSystems.XYZ.Y
            ZRRB = RWV.CIEColorSystems.XYZ.Z

            L = ScrollBarL.Value
            Ycr = L
            ' YcLim is the Y for lightness L from L* = 116 (Y/Yn)^(1/3) - 16. For example, L = 50
            ' gives (66/116)^3 ≈ 0.184 × Yn.
            If Ycr >= 1 AndAlso Ycr < 100 Then
                YcLim = (Ycr + 16) / 116
                YcLim = (YcLim ^ 3) * YRRB
                ix = 0
                ' 420 is the last sample index. j wraps from 421 back to 0, so bands that run past
                ' the end continue from the start, and the spectrum and CMF arrays need at least
                ' 421 entries.
                i = 420
Perckm:
                ' For each start sample ix, widens the band ix..j one sample at a time until its Y
                ' reaches YcLim. Each crossing of these block spectra gives one contour point.
                Do
                    sum1j = 0
                    sum2j = 0
                    sum3j = 0
                    j = ix - 1
                    Do
                        j = j + 1
                        If j = i + 1 Then j = 0
                        sum1j += sum1VettJ(j)
                        sum2j += sum2VettJ(j)
                        sum3j += sum3VettJ(j)

                        sum2jt = sum2j * YnPrime
                        sum1jt = sum1j * YnPrime
                        sum2jtInter = sum2jt
                        sum3jt = sum3j * YnPrime

                        LabstarPrevious = CVC.ColorSpace.ConvertXYZToLabstar(sObs, sum1jt, sum2jtInter, sum3jt, XRRB, YRRB, ZRRB)

                        ' When the first sample alone already exceeds YcLim, no band from this
                        ' start stays below it, so the code moves to the next start with fresh
                        ' sums.
                        If j = ix And sum2jt > YcLim Then
                            ix = ix + 1
                            GoTo Perckm
                        End If
                        ' Keeps the last below-limit point as the lower end for the interpolation
                        ' after the loop.
                        If sum2jt < YcLim Then
                            L1 = LabstarPrevious.Lstar
                            X1 = sum1jt
                            Y1 = sum2jtInter
                            Z1 = sum3jt

                        Else
                            Exit Do
                        End If
                    Loop

                    ' Fraction of the L* step at which the target is reached. With L1 = 48, the
                    ' next point at 52 and a target of 50, L2 = 0.5. X, Y and Z are interpolated
                    ' by the same fraction and converted again.
                    L2 = (Ycr - L1) / (LabstarPrevious.Lstar - L1)

                    sum1jt = X1 + (sum1jt - X1) * L2
                    sum2jtInter = Y1 + (sum2jtInter - Y1) * L2
                    sum3jt = Z1 + (sum3jt - Z1) * L2

                    LabstarPrevious = CVC.ColorSpace.ConvertXYZToLabstar(sObs, sum1jt, sum2jtInter, sum3jt, XRRB, YRRB, ZRRB)
                    ' Contour points use xpasso px per JND units of a* and b*, as the patches do,
                    ' offset by half a patch.
                    xV = CSng(xc + LabstarPrevious.astar * xpasso / JND + (xLato / 2))
                    yV = CSng(yc - LabstarPrevious.bstar * ypasso / JND + (yLato / 2))

                    ' The first start sets both the running point and the point the contour
                    ' finally closes to.
                    If ix = 0 Then
                        punt0.X = xV
                        punt0.Y = yV
                        xsavep0 = xV
                        ysavep0 = yV
                        bstar0 = LabstarPrevious.bstar
                    End If
                    ' A segment is drawn only when b* rises by less than 9 over the last accepted
                    ' point. Otherwise the point is skipped and punt0 stays where it was.
                    If LabstarPrevious.bstar - bstar0 < 9 Then
                        puntf.X = xV
                        puntf.Y = yV
                        bstar0 = LabstarPrevious.bstar
                        Screen2.DrawLine(LojackDrawing, punt0, puntf)
                        punt0 = puntf
                    End If
                    ix = ix + 1
                Loop While ix <> i
                ' Closes the contour back to the first point.
                puntf.X = xsavep0
                puntf.Y = ysavep0
                Screen2.DrawLine(LojackDrawing, punt0, puntf)
            End If
            ' Draws IBMP over the result. RBW_CheckedChanged passes a freshly created blank
            ' bitmap.
            Screen2.DrawImage(IBMP, 0, 0)
        End If
        Return MxBMP
    End Function

    ''' <summary>
    ''' Replays the cached bitmap, so the boundary survives repaints that would erase the
    ''' CreateGraphics drawing.
    ''' </summary>
    Private Sub PBMAL_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBMAL.Paint
        If BMPAxisMAL Is Nothing Then Exit Sub
        Dim Screen2 As Graphics = e.Graphics
        Screen2.DrawImage(BMPAxisMAL, 0, 0)
    End Sub

    ''' <summary>
    ''' RBW1 draws the axes only, RBW2 puts the contour over the patches, and RBW3 puts it behind
    ''' them. The a and b labels are always kept on top.
    ''' </summary>
    Private Sub RBW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBW1.CheckedChanged, RBW2.CheckedChanged, RBW3.CheckedChanged
        If Not INIZIO Then Exit Sub
        BMPAxisMAL = New Bitmap(PBMAL.Width, PBMAL.Height)
        BMPAxisMAL = DisegnaLimiteMacAdam(BMPAxisMAL, ComboBoxOsservatore.Text, cmbIlluminant.Text)
        Dim Screen29 As Graphics = PBMAL.CreateGraphics
        Screen29.Clear(BackGroundCl)
        Screen29.DrawImage(BMPAxisMAL, 0, 0)
        If RBW1.Checked Or RBW3.Checked Then PBMAL.SendToBack()
        If RBW2.Checked Then PBMAL.BringToFront()
        lbla.BringToFront()
        lblb.BringToFront()
    End Sub

    Private Sub ScrollBarGrigio_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        LabelGrigio.Text = CType(ScrollBarGrigio.Value, String)
    End Sub

    ''' <summary>
    ''' Makes a grey background by scaling the reference-white XYZ by the scrollbar percent. For
    ''' example, 50 halves X, Y and Z before the conversion to RGB.
    ''' </summary>
    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        If Not INIZIO Then Exit Sub
        Dim X, Y, Z As Single
        X = RW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        Y = RW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        Z = RW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value
        Dim RGB As CVC.ColorSpace.struct_RGB
        RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor(ComboBoxOsservatore.Text, X, Y, Z, RGBFCT)
        BackGroundCl = Color.FromArgb(RGB.R, RGB.G, RGB.B)
        Me.BackColor = BackGroundCl
    End Sub

    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOsservatore.SelectedIndexChanged
        Dim s As String
        s = ComboBoxOsservatore.Text
        sOss = s
        VisualizzaPendici()
    End Sub

    ''' <summary>
    ''' The two labels are first hidden. Only "CIE '64" shows them, set to "10", while "CIE '31" and
    ''' any other observer leave them hidden.
    ''' </summary>
    Private Sub VisualizzaPendici()
        ResettaPendici()
        Select Case sOss
            Case "CIE '31"
                SetPendiciCIE()
            Case "CIE '64"
                SetPendiciCIE()
        End Select
    End Sub

    Private Sub ResettaPendici()
        pendiceccx.Visible = False
        pendiceccy.Visible = False
    End Sub

    Private Sub SetPendiciCIE()
        Dim Inizializza As Boolean
        Select Case sOss
            Case "CIE '31"
                Inizializza = False

            Case "CIE '64"
                Inizializza = True
                pendiceccx.Text = "10"
                pendiceccy.Text = "10"

        End Select
        If Inizializza Then
            pendiceccx.Visible = True
            pendiceccy.Visible = True
        End If
    End Sub
#End Region

End Class
