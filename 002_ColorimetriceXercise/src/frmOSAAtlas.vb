' Shows one planar slice of the L, j, g patch set from the CVC.OSA library as a grid of coloured
' PictureBoxes over a drawn pair of axes, and opens a colour window for a clicked patch. Load
' fixes the reference white, draws a base axis bitmap that yields the tick spacing Tor and Tvr,
' builds the 21 by 21 boxes from that spacing, and only then sets INIZIO and draws the first
' plane. The radio buttons pick the kind of plane and the scroll bar its value, held in
' LabelValue. ButtonCalcola clears the grid, rebuilds that plane's axis bitmap and runs the
' matching OSA_ routine, which first moves the boxes through its ShiftCaselle routine and then
' fills the cells that match. Paint draws the chosen axis bitmap under the boxes, and a second
' scroll bar sets the form background to a grey scaled from the reference white.
Option Explicit On

Public Class frmOSAAtlas
    'Numero di patch e correzione OSA
    Private OSAP(,) As struct_Patch
    ''' <summary>
    ''' Home position of every box as set by ImpostaCaselle. Each ShiftCaselle routine computes new
    ''' positions from these values, not from the current ones, so switching planes or values again
    ''' and again never adds up offsets.
    ''' </summary>
    Private OrigLocation(,) As Point

    ''' <summary>
    ''' Reference white fetched in CalcolaBiancoIlluminante; it gives the first background and the
    ''' XYZ scale for the grey background, and it is passed to every patch window.
    ''' </summary>
    Public ORW As CVC.ReferenceWhite.struct_ReferenceWhite
    ''' <summary>
    ''' Factor from CVC.ColorSpace.RGBFactor for that white; LabelGrigio_TextChanged passes it back
    ''' when it converts the grey XYZ to monitor RGB.
    ''' </summary>
    Public rgbfct As Single

    ''' <summary>
    ''' Per-cell state: the box itself plus the data of the patch last placed there, which
    ''' Patch_Click and ShowPatch read back.
    ''' </summary>
    Private Structure struct_Patch
        Dim Pic As PictureBox

        Dim XYZv As CVC.ColorSpace.struct_XYZ 'Questi valori sono quelli del centro dei patch mostrati
        ''' <summary>
        ''' Copied from the patch's ErrorOSA; when True the box is drawn as an empty outline and
        ''' Patch_Click ignores clicks on it.
        ''' </summary>
        Dim Fakedv As Boolean                 'Questo valore indica se poi vengono "allargati" oppure no
        ''' <summary>
        ''' L, g and j are the patch coordinates handed to frmColor.WriteOSA when the cell is
        ''' clicked.
        ''' </summary>
        Dim L As Single
        Dim g As Single
        Dim j As Single
    End Structure

    ''' <summary>
    ''' Last grey computed by LabelGrigio_TextChanged and set as the form background.
    ''' </summary>
    Private BGGrigio As Color

    'Questo flag serve per fermare le chiamate alle sub 
    'nel momento che vengono puliti i picturebox e mettersi in INIZIO 
    'Se fosse False indica che siamo nel momento della preparazione dell'applicazione
    Private INIZIO As Boolean

    'Parametri necessari
    Private Xa, Xb, Ya, Yb, Tor, Tvr As Single

    Private Const Larghezza As Integer = 24
    Private Const Altezza As Integer = 24

    ''' <summary>
    ''' Form-sized bitmap with the framed, ticked grid; each PreparaAssi routine clones it and adds
    ''' its own pair of zero lines.
    ''' </summary>
    Private BMPAxisBase As Bitmap

    ''' <summary>
    ''' One axis bitmap per kind of plane, which Paint picks from the checked radio button. Each is
    ''' disposed and made again every time its PreparaAssi routine runs.
    ''' </summary>
    Private BMPAxisL As Bitmap
    Private BMPAxisj As Bitmap
    Private BMPAxisg As Bitmap

    Private BMPAxisLj As Bitmap
    Private BMPAxisLjm As Bitmap

    Private BMPAxisjg As Bitmap
    Private BMPAxisjgm As Bitmap

    Private BMPAxisLg As Bitmap
    Private BMPAxisLgm As Bitmap


    ''' <summary>
    ''' Single black pen shared by every axis drawing.
    ''' </summary>
    Private myPen As Pen = New Pen(System.Drawing.Color.Black)

    ''' <summary>
    ''' Order matters here: ORW and rgbfct must exist first, PreparaAssiBase computes Tor and Tvr,
    ''' which ImpostaCaselle needs to size and place the boxes, and only then is INIZIO set.
    ''' </summary>
    Private Sub frmOSAAtlas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Uniforma le caratteristiche a quelle del monitor corrente
        CVC.Monitor.AdjustForm(Me)
        'Rimuove l'icona della finestra senza intaccare il sistema
        Me.ShowIcon = False

        CalcolaBiancoIlluminante()

        'Prepara gli assi base
        PreparaAssiBase()

        'Prepara tutti gli assi
        PreparaAssi()

        'Prepara le caselle
        ImpostaCaselle()

        ' Set only after the grid exists. Before ImpostaCaselle, OSAP has no elements, so
        ' PulisciPB and the radio button and grey label handlers return at once while this is
        ' False.
        INIZIO = True

        ' Draws the plane that starts out selected, as if the button had been pressed.
        ButtonCalcola_Click(Me, e)
    End Sub
    ''' <summary>
    ''' Draws the frame and 21 ticks on each axis. With corners (30, 510) and (510, 30), Tor =
    ''' CInt(480 / 20) = 24 and Tvr = 24, the spacing that every box size and shift in this form
    ''' uses.
    ''' </summary>
    Private Sub PreparaAssiBase()
        'Disegno dell'asse base
        BMPAxisBase = New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(BMPAxisBase)

        'punto in basso a sinistra della griglia
        Xa = 30
        Ya = 510

        'punto in alto a destra della griglia
        Xb = 510
        Yb = 30

        'asse orizzontale
        g.DrawLine(myPen, Xa, Ya, Xb, Ya)
        'asse verticale
        g.DrawLine(myPen, Xa, Ya, Xa, Yb)

        'ticks sull'asse orizzontale
        Tor = CInt((Xb - Xa) / 20)
        'ticks sull'asse verticale
        Tvr = CInt((Ya - Yb) / 20)

        ' Ticks for indices 0 to 20 run from x = 30 to 30 + 20 * 24 = 510 and stick out 2 pixels
        ' on each side of the axis.
        For x As Integer = 0 To 20
            g.DrawLine(myPen, Xa + x * Tor, Ya - 2, Xa + x * Tor, Ya + 2)
        Next
        For y As Integer = 0 To 20
            g.DrawLine(myPen, Xa - 2, Ya - y * Tvr, Xa + 2, Ya - y * Tvr)
        Next
        ' These two lines close the frame on the right and at the top.
        g.DrawLine(myPen, Xa + 20 * Tor, Ya, Xa + 20 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 20 * Tvr, Xa + 20 * Tor, Ya - 20 * Tvr)
    End Sub

    ''' <summary>
    ''' Creates the boxes hidden and borderless, then fixes their home positions. Tor and Tvr must
    ''' already hold the values set by PreparaAssiBase.
    ''' </summary>
    Private Sub ImpostaCaselle()
        ' Bounds are inclusive, so each dimension has 21 elements, indices 0 to 20.
        ReDim OSAP(20, 20)
        ReDim OrigLocation(20, 20)

        For x1 As Integer = 0 To 20
            For y1 As Integer = 0 To 20
                'Creazione degli oggetti PictureBox statica

                OSAP(x1, y1).Pic = New PictureBox
                ' The name carries the two indices, for example 12-7, so Patch_Click can find the
                ' cell from the sender alone.
                OSAP(x1, y1).Pic.Name = x1 & "-" & y1
                OSAP(x1, y1).Pic.Visible = False
                OSAP(x1, y1).Pic.BorderStyle = BorderStyle.None
                AddHandler OSAP(x1, y1).Pic.Click, AddressOf Patch_Click
                Me.Controls.Add(OSAP(x1, y1).Pic)
            Next
        Next

        'punto in basso a sinistra della griglia
        Xa = 30
        Ya = 510

        'punto in alto a destra della griglia
        Xb = 510
        Yb = 30

        For x As Integer = 0 To 20
            ' Horizontal position falls as the index grows: index 0 sits at the right edge.
            Dim xp As Single = Xb - x * Tor

            For y As Integer = 0 To 20
                Dim yp As Single = Ya - y * Tvr

                ' Each box is 2 * 24 - 4 = 44 pixels square while the tick spacing is 24, so
                ' neighbouring boxes overlap; which one shows depends on the z order that the OSA_
                ' routines set with BringToFront and SendToBack.
                OSAP(y, x).Pic.Size = New Size(2 * Tor - 4, 2 * Tvr - 4)
                ' Worked example: for first index 7 and second index 13, xp = 510 - 13 * 24 = 198
                ' and yp = 510 - 7 * 24 = 342, giving a location of (176, 296) and a box centred
                ' at (198, 318), where the zero lines of the j, g and mixed planes cross.
                OSAP(y, x).Pic.Location = New Point(xp - 1 * Tor + 2, yp - 2 * Tvr + 2)
                OrigLocation(y, x) = OSAP(y, x).Pic.Location
            Next
        Next
        ' lblX sits at the left end of the horizontal axis and lblX2 at its right end;
        ' RBPiano_CheckedChanged shows lblX2 only for the g plane, where j grows to the right.
        lblY.Location = New Point(Xa - Tor, Yb)
        lblX.Location = New Point(Xa - Tor, Ya)
        lblX2.Location = New Point(Xb + Tor, Ya)


        lblX2.Text = "j"
    End Sub

    ''' <summary>
    ''' Hides every box and removes its border and fill before a new plane is drawn. Positions,
    ''' cursors and the stored patch data stay as they are; the next ShiftCaselle routine resets
    ''' positions, and data is overwritten only where a patch is placed.
    ''' </summary>
    Private Sub PulisciPB()
        ' Does nothing until Load has finished, when the grid may not exist yet.
        If INIZIO = False Then Exit Sub
        For X As Integer = 0 To 20
            For y As Integer = 0 To 20
                OSAP(y, x).Pic.Visible = False

                OSAP(y, x).Pic.BorderStyle = BorderStyle.None
                OSAP(y, x).Pic.BackColor = Color.Transparent
            Next
        Next
    End Sub
    ''' <summary>
    ''' Draws the axis bitmap of the checked plane onto the form; the boxes are child controls and
    ''' appear over it. With no radio button checked nothing is drawn.
    ''' </summary>
    Private Sub frmOSAAtlas_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim Asse As Bitmap = Nothing

        If RBL.Checked Then
            Asse = BMPAxisL
        ElseIf RBj.Checked Then
            Asse = BMPAxisj
        ElseIf RBg.Checked Then
            Asse = BMPAxisg
        ElseIf RBjg.Checked Then
            Asse = BMPAxisjg
        ElseIf RBjgm.Checked Then
            Asse = BMPAxisjgm
        ElseIf RBLj.Checked Then
            Asse = BMPAxisLj
        ElseIf RBLjm.Checked Then
            Asse = BMPAxisLjm
        ElseIf RBLg.Checked Then
            Asse = BMPAxisLg
        ElseIf RBLgm.Checked Then
            Asse = BMPAxisLgm
        End If

        If Asse IsNot Nothing Then
            'Disegna BG e ASSI
            Dim g1 As Graphics = e.Graphics
            g1.DrawImage(Asse, 0, 0)
        End If
    End Sub
    ''' <summary>
    ''' Fetches the reference white for "CIE '64" and "D65", uses its colour as the first background
    ''' and computes rgbfct from its XYZ for later grey conversions.
    ''' </summary>
    Private Sub CalcolaBiancoIlluminante()
        'Variabili che vorremmo in comune a tutta l'applicazione
        ORW = CVC.ReferenceWhite.ReferenceWhite("CIE '64", "D65")
        Me.BackColor = ORW.ColorRW
        rgbfct = CVC.ColorSpace.RGBFactor("CIE '64", ORW.CIEColorSystems.XYZ.X, ORW.CIEColorSystems.XYZ.Y, ORW.CIEColorSystems.XYZ.Z)
    End Sub

    ''' <summary>
    ''' Builds all nine axis bitmaps at load. Each call also rewrites the axis labels and the zero
    ''' label positions, so afterwards the labels belong to the last plane built; ButtonCalcola
    ''' calls the selected plane's routine again, which sets them right.
    ''' </summary>
    Private Sub PreparaAssi()
        PreparaAssiL()

        PreparaAssij()

        PreparaAssig()

        PreparaAssijg()

        PreparaAssijgm()

        PreparaAssiLj()

        PreparaAssiLjm()

        PreparaAssiLg()

        PreparaAssiLgm()

    End Sub
    ''' <summary>
    ''' Fills a plane of constant L taken from LabelValue. DSOSARowNumber gives the patch count for
    ''' that level and OSAPatch(L, i) returns the patches from 1 upward. A patch goes to row 6 + j
    ''' and column 12 + g, and ShiftCaselle_L has already moved every box one tick left, so g = 0, j
    ''' = 0 is centred at (510 - 12 * 24 - 24, 486 - 6 * 24) = (198, 342), where PreparaAssiL draws
    ''' its zero lines.
    ''' </summary>
    Private Sub OSA_L()
        Dim ljg As Integer = CVC.OSA.DSOSARowNumber(LabelValue.Text)

        ShiftCaselle_L(LabelValue.Text)

        For i As Integer = 1 To ljg
            ' This local OSAP hides the grid field of the same name, so the grid is reached
            ' through Me.OSAP inside the loop.
            Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(LabelValue.Text, i)

            Dim jval As Integer = OSAP.Lgj.j
            Dim gval As Integer = OSAP.Lgj.g

            Dim x As Integer = 12 + gval
            Dim y As Integer = 6 + jval

            '    just print not-Faked
            If OSAP.PatchOK Then
                ' Only patches flagged PatchOK are recorded; the data kept here is what a later
                ' click shows.
                Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                Me.OSAP(y, x).L = LabelValue.Text
                Me.OSAP(y, x).j = OSAP.Lgj.j
                Me.OSAP(y, x).g = OSAP.Lgj.g

                ' A patch with ErrorOSA becomes an empty outlined box that Patch_Click ignores
                ' through Fakedv; other patches are filled with their colour and get a hand
                ' cursor.
                If OSAP.ErrorOSA Then
                    Me.OSAP(y, x).Pic.Visible = True
                    Me.OSAP(y, x).Pic.BringToFront()
                    Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                    Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                Else
                    Me.OSAP(y, x).Pic.Visible = True
                    Me.OSAP(y, x).Pic.BringToFront()
                    Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                    Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                End If
            Else
                'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                Me.OSAP(y, x).Pic.SendToBack()
                ' A patch without PatchOK is hidden and pushed behind its overlapping neighbours.
                Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                Me.OSAP(y, x).Pic.Visible = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Both branches do the same: every box goes one tick, 24 pixels, left of its home position,
    ''' whatever the sign of the value.
    ''' </summary>
    Private Sub ShiftCaselle_L(ByVal ljgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If ljgv < 0 Then
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X - Tor, OrigLocation(x, y).Y)
                Else
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X - Tor, OrigLocation(x, y).Y)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Labels g across and j up, and draws the zero lines at x = 30 + 7 * 24 = 198 and y = 510 - 7
    ''' * 24 = 342, matching the centre of the g = 0, j = 0 cell from OSA_L.
    ''' </summary>
    Private Sub PreparaAssiL()
        lblX.Text = "g"
        lblY.Text = "j"

        If BMPAxisL IsNot Nothing Then BMPAxisL.Dispose()
        ' Cloned from the base so the zero lines go onto a fresh copy each time; the previous
        ' bitmap was disposed just above.
        BMPAxisL = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisL)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 7 * Tvr, Xa + 20 * Tor, Ya - 7 * Tvr)
        g.Dispose()
        ' lbl0x goes to (6, 332), left of the horizontal zero line, and lbl0y to (191, 520), below
        ' the vertical one.
        lbl0x.Location = New Point(Xa - Tor, Ya - 7 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub

    ''' <summary>
    ''' Fills a plane of constant j: every patch of levels -7 to 5 is read and only those whose j
    ''' equals LabelValue are placed, at row 7 + L and column 13 + g. With the boxes at home, the
    ''' centre is (198 - 24 * g, 318 - 24 * L), so L grows upward and g leftward from the zero lines
    ''' PreparaAssij draws.
    ''' </summary>
    Private Sub OSA_j()
        ShiftCaselle_j()

        Dim ljg As Integer

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                ' LabelValue.Text is converted to a number for this comparison, so it must hold an
                ' integer.
                If jval = LabelValue.Text Then
                    Dim x As Integer = 13 + gval
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Puts every box back at its home position, undoing any shift a previous plane left behind.
    ''' </summary>
    Private Sub ShiftCaselle_j()
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X, OrigLocation(x, y).Y)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Labels g across and L up; the horizontal zero line is one tick higher than in the L plane,
    ''' at y = 510 - 8 * 24 = 318, because rows here are 7 + L rather than 6 + j.
    ''' </summary>
    Private Sub PreparaAssij()
        lblX.Text = "g"
        lblY.Text = "L"

        If BMPAxisj IsNot Nothing Then BMPAxisj.Dispose()
        BMPAxisj = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisj)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 8 * Tvr, Xa + 20 * Tor, Ya - 8 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 8 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub

    ''' <summary>
    ''' Fills a plane of constant g with the patches whose g equals LabelValue, at row 7 + L and
    ''' column 13 - j. The sign flip puts the centre at (198 + 24 * j, 318 - 24 * L), so j grows to
    ''' the right, which is why the right-hand lblX2 is shown for this plane.
    ''' </summary>
    Private Sub OSA_g()
        ShiftCaselle_g()

        Dim ljg As Integer

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If gval = LabelValue.Text Then
                    Dim x As Integer = 13 - jval
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    Private Sub ShiftCaselle_g()
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X, OrigLocation(x, y).Y)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same zero lines as PreparaAssij; lblX is hidden while the g plane is selected, so lblX2
    ''' carries the j label.
    ''' </summary>
    Private Sub PreparaAssig()
        lblX.Text = "j"
        lblY.Text = "L"

        If BMPAxisg IsNot Nothing Then BMPAxisg.Dispose()
        BMPAxisg = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisg)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 8 * Tvr, Xa + 20 * Tor, Ya - 8 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 8 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub
    ''' <summary>
    ''' Fills the plane where j + g equals LabelValue, placing each patch at row 7 + L and column 13
    ''' + g as in the j plane, so L runs up and g across. Through the scroll bar only even values
    ''' reach here, because odd ones are rounded.
    ''' </summary>
    Private Sub OSA_jg()
        Dim ljg As Integer

        'modifichiamo gli assets
        ShiftCaselle_jg(LabelValue.Text)

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If jval + gval = LabelValue.Text Then
                    Dim x As Integer = 13 + gval
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' For every value in the two lists the horizontal offset comes out as zero: -6 gives (1 + 2 -
    ''' 3) * 24 = 0 and 8 gives (-4 + 4) * 24 = 0. Only values outside the lists, where shift stays
    ''' 0, move the boxes; / is floating division, so -3 gives (1 - 1.5) * 24 = -12, moving the
    ''' boxes 12 pixels right.
    ''' </summary>
    Private Sub ShiftCaselle_jg(ByVal jgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If jgv < 0 Then
                    Dim shift As Integer
                    If jgv = -2 Then shift = 0
                    If jgv = -4 Then shift = 1
                    If jgv = -6 Then shift = 2
                    If jgv = -8 Then shift = 3
                    If jgv = -10 Then shift = 4

                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X - (1 + shift + jgv / 2) * Tor, OrigLocation(x, y).Y)
                Else

                    Dim shift As Integer
                    If jgv = 0 Then shift = 0
                    If jgv = 2 Then shift = -1
                    If jgv = 4 Then shift = -2
                    If jgv = 6 Then shift = -3
                    If jgv = 8 Then shift = -4
                    If jgv = 10 Then shift = -5
                    If jgv = 12 Then shift = -6

                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X - (shift + jgv / 2) * Tor, OrigLocation(x, y).Y)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same lines and labels as the j plane, since OSA_jg uses the same row and column mapping.
    ''' </summary>
    Private Sub PreparaAssijg()
        'modifichiamo gli assets
        lblX.Text = "g"
        lblY.Text = "L"

        If BMPAxisjg IsNot Nothing Then BMPAxisjg.Dispose()
        BMPAxisjg = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisjg)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 8 * Tvr, Xa + 20 * Tor, Ya - 8 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 8 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub
    ''' <summary>
    ''' Same placement as OSA_jg but selects patches whose j - g equals LabelValue; ShiftCaselle_jgm
    ''' leaves the boxes at home, so centres are (198 - 24 * g, 318 - 24 * L).
    ''' </summary>
    Private Sub OSA_jgm()
        Dim ljg As Integer

        ShiftCaselle_jgm(LabelValue.Text)

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If jval - gval = LabelValue.Text Then
                    Dim x As Integer = 13 + gval
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Both branches restore the home positions.
    ''' </summary>
    Private Sub ShiftCaselle_jgm(ByVal jgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If jgv < 0 Then
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X, OrigLocation(x, y).Y)
                Else
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X, OrigLocation(x, y).Y)
                End If
            Next
        Next
    End Sub
    Private Sub PreparaAssijgm()
        'modifichiamo gli assets
        lblX.Text = "g"
        lblY.Text = "L"

        If BMPAxisjgm IsNot Nothing Then BMPAxisjgm.Dispose()
        BMPAxisjgm = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisjgm)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 8 * Tvr, Xa + 20 * Tor, Ya - 8 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 8 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub
    ''' <summary>
    ''' Selects patches with L + j equal to LabelValue and stores them at row 7 + L and column 13 +
    ''' g. The rows turn into heights set by j only after ShiftCaselle_Lj mirrors and lowers them.
    ''' </summary>
    Private Sub OSA_Lj()
        Dim ljg As Integer

        ShiftCaselle_Lj(LabelValue.Text)

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If L + jval = LabelValue.Text Then
                    Dim x As Integer = 13 + gval
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Box (r, c) takes the home of row 20 - r, which mirrors top and bottom, then drops (6 - v)
    ''' ticks, with v the L + j value. For r = 7 + L the centre height becomes 486 - 24 * (20 - r) +
    ''' 24 * (6 - v) = 318 - 24 * j, because L - v = -j, so j = 0 lands on the line PreparaAssiLj
    ''' draws. The two branches are identical.
    ''' </summary>
    Private Sub ShiftCaselle_Lj(ByVal jgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If jgv < 0 Then
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(20 - x, y).X, OrigLocation(20 - x, y).Y + (6 - jgv) * Tvr)
                Else
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(20 - x, y).X, OrigLocation(20 - x, y).Y + (6 - jgv) * Tvr)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Labels g across and j up, with the horizontal zero line at 318, where ShiftCaselle_Lj brings
    ''' the j = 0 patches.
    ''' </summary>
    Private Sub PreparaAssiLj()
        'modifichiamo gli assets
        lblX.Text = "g"
        lblY.Text = "j"

        If BMPAxisLj IsNot Nothing Then BMPAxisLj.Dispose()
        BMPAxisLj = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisLj)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 8 * Tvr, Xa + 20 * Tor, Ya - 8 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 8 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub
    ''' <summary>
    ''' Selects patches with L - j equal to LabelValue. Lskew = -(8 + v) turns row 14 + L + Lskew
    ''' into 6 + L - v = 6 + j: for v = -2 and a patch with L = 1, j = 3, the row is 7 + 1 + 7 - 6 =
    ''' 9 = 6 + 3. Column 10 + g + 3 is 13 + g, and the boxes stay at home, so the centre is (198 -
    ''' 24 * g, 342 - 24 * j).
    ''' </summary>
    Private Sub OSA_Ljm()
        Dim ljg As Integer
        Dim x1 As Integer, y1 As Integer

        Dim Lskew As Integer = 0 - (8 + LabelValue.Text)
        ShiftCaselle_Ljm(LabelValue.Text)

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If L - jval = LabelValue.Text Then
                    x1 = 10 + gval + 3
                    y1 = 7 + L + 7 + Lskew
                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y1, x1).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y1, x1).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y1, x1).L = L
                        Me.OSAP(y1, x1).j = OSAP.Lgj.j
                        Me.OSAP(y1, x1).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y1, x1).Pic.Visible = True
                            Me.OSAP(y1, x1).Pic.BringToFront()
                            Me.OSAP(y1, x1).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y1, x1).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y1, x1).Pic.Visible = True
                            Me.OSAP(y1, x1).Pic.BringToFront()
                            Me.OSAP(y1, x1).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y1, x1).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y1, x1).Pic.SendToBack()
                        Me.OSAP(y1, x1).Pic.BackColor = Color.Transparent
                        Me.OSAP(y1, x1).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub

    Private Sub ShiftCaselle_Ljm(ByVal jgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If jgv < 0 Then
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X, OrigLocation(x, y).Y)
                Else

                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(x, y).X, OrigLocation(x, y).Y)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Horizontal zero line at 510 - 7 * 24 = 342, where OSA_Ljm places j = 0.
    ''' </summary>
    Private Sub PreparaAssiLjm()
        'modifichiamo gli assets
        lblX.Text = "g"
        lblY.Text = "j"

        If BMPAxisLjm IsNot Nothing Then BMPAxisLjm.Dispose()
        BMPAxisLjm = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisLjm)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 7 * Tvr, Xa + 20 * Tor, Ya - 7 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 7 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub
    ''' <summary>
    ''' Selects patches with L + g equal to LabelValue, stored at row 7 + L and column 19 - (6 + j)
    ''' = 13 - j. The final screen place comes from ShiftCaselle_Lg, which turns these indices into
    ''' g across and j up.
    ''' </summary>
    Private Sub OSA_Lg()
        Dim ljg As Integer

        ShiftCaselle_Lg(LabelValue.Text)

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If L + gval = LabelValue.Text Then
                    Dim x As Integer = 6 + jval
                    x = 19 - x
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Box (r, c) takes the home of (20 - c, 20 - r), which swaps and mirrors both axes, then moves
    ''' v ticks left and one tick down. For r = 7 + L and c = 13 - j the centre is x = 510 - 24 *
    ''' (13 - L) - 24 * v = 198 - 24 * g, since L - v = -g, and y = 486 - 24 * (7 + j) + 24 = 342 -
    ''' 24 * j. Both branches are identical.
    ''' </summary>
    Private Sub ShiftCaselle_Lg(ByVal Lgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If Lgv < 0 Then
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(20 - y, 20 - x).X - Lgv * Tor, OrigLocation(20 - y, 20 - x).Y + Tvr)
                Else
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(20 - y, 20 - x).X - Lgv * Tor, OrigLocation(20 - y, 20 - x).Y + Tvr)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Zero lines at (198, 342), matching the centres that ShiftCaselle_Lg and ShiftCaselle_Lgm
    ''' produce for g = 0, j = 0.
    ''' </summary>
    Private Sub PreparaAssiLg()
        'modifichiamo gli assets
        lblX.Text = "g"
        lblY.Text = "j"

        If BMPAxisLg IsNot Nothing Then BMPAxisLg.Dispose()
        BMPAxisLg = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisLg)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 7 * Tvr, Xa + 20 * Tor, Ya - 7 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 7 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub
    ''' <summary>
    ''' Same row and column mapping as OSA_Lg but selects patches with L - g equal to LabelValue;
    ''' ShiftCaselle_Lgm supplies the transform that fits this selection.
    ''' </summary>
    Private Sub OSA_Lgm()
        Dim ljg As Integer

        ShiftCaselle_Lgm(LabelValue.Text)

        For L As Integer = -7 To 5
            ljg = CVC.OSA.DSOSARowNumber(L)

            For i As Integer = 1 To ljg
                Dim OSAP As CVC.OSA.struct_OSAPatch = CVC.OSA.OSAPatch(L, i)

                Dim jval As Integer = OSAP.Lgj.j
                Dim gval As Integer = OSAP.Lgj.g

                If L - gval = LabelValue.Text Then
                    Dim x As Integer = 6 + jval
                    x = 19 - x
                    Dim y As Integer = 7 + L

                    '    just print not-Faked
                    If OSAP.PatchOK Then
                        Me.OSAP(y, x).XYZv = OSAP.CIEColorSystems.XYZ
                        Me.OSAP(y, x).Fakedv = OSAP.ErrorOSA
                        Me.OSAP(y, x).L = L
                        Me.OSAP(y, x).j = OSAP.Lgj.j
                        Me.OSAP(y, x).g = OSAP.Lgj.g

                        If OSAP.ErrorOSA Then
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BorderStyle = BorderStyle.FixedSingle
                            Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Else
                            Me.OSAP(y, x).Pic.Visible = True
                            Me.OSAP(y, x).Pic.BringToFront()
                            Me.OSAP(y, x).Pic.BackColor = OSAP.ColorOSA
                            Me.OSAP(y, x).Pic.Cursor = Cursors.Hand
                        End If
                    Else
                        'Noi non lo abbiamo mai caricato, quindi lo seppelliamo
                        Me.OSAP(y, x).Pic.SendToBack()
                        Me.OSAP(y, x).Pic.BackColor = Color.Transparent
                        Me.OSAP(y, x).Pic.Visible = False
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Box (r, c) takes the home of (20 - c, r), then moves (v - 6) ticks and one tick down. For r
    ''' = 7 + L and c = 13 - j: x = 510 - 24 * (7 + L) + 24 * (v - 6) = 198 - 24 * g, since L - v =
    ''' g, and y = 342 - 24 * j as in the L + g plane.
    ''' </summary>
    Private Sub ShiftCaselle_Lgm(ByVal Lgv As Integer)
        For y As Integer = 0 To 20
            For x As Integer = 0 To 20
                If Lgv < 0 Then
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(20 - y, x).X + (Lgv - 6) * Tor, OrigLocation(20 - y, x).Y + Tvr)
                Else
                    Me.OSAP(x, y).Pic.Location = New Point(OrigLocation(20 - y, x).X + (Lgv - 6) * Tor, OrigLocation(20 - y, x).Y + Tvr)
                End If
            Next
        Next
    End Sub
    Private Sub PreparaAssiLgm()
        'modifichiamo gli assets
        lblX.Text = "g"
        lblY.Text = "j"

        If BMPAxisLgm IsNot Nothing Then BMPAxisLgm.Dispose()
        BMPAxisLgm = BMPAxisBase.Clone
        Dim g As Graphics = Graphics.FromImage(BMPAxisLgm)

        g.DrawLine(myPen, Xa + 7 * Tor, Ya, Xa + 7 * Tor, Ya - 20 * Tvr)
        g.DrawLine(myPen, Xa, Ya - 7 * Tvr, Xa + 20 * Tor, Ya - 7 * Tvr)
        g.Dispose()
        lbl0x.Location = New Point(Xa - Tor, Ya - 7 * Tvr - 10)
        lbl0y.Location = New Point(Xa + 7 * Tor - 7, Ya + 10)

    End Sub

    ''' <summary>
    ''' For the six mixed planes an odd new value is moved one step up before it reaches LabelValue,
    ''' e.g. -3 becomes -2 and 5 becomes 6, so only even sums or differences are selected; the L, j
    ''' and g planes take any value. The grid does not change here; it is redrawn only when
    ''' ButtonCalcola is clicked.
    ''' </summary>
    Private Sub LjgScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles LjgScrollBar.Scroll
        Dim lValue As Integer

        lValue = e.NewValue

        If RBL.Checked = True Then
        End If
        If RBj.Checked = True Then
        End If
        If RBg.Checked = True Then
        End If
        If RBjg.Checked = True Then
            If Math.Abs(lValue) Mod 2 = 1 Then
                e.NewValue = lValue + 1
            End If
        End If
        If RBjgm.Checked = True Then
            If Math.Abs(lValue) Mod 2 = 1 Then
                e.NewValue = lValue + 1
            End If
        End If
        If RBLj.Checked = True Then
            If Math.Abs(lValue) Mod 2 = 1 Then
                e.NewValue = lValue + 1
            End If
        End If
        If RBLjm.Checked = True Then
            If Math.Abs(lValue) Mod 2 = 1 Then
                e.NewValue = lValue + 1
            End If
        End If
        If RBLg.Checked = True Then
            If Math.Abs(lValue) Mod 2 = 1 Then
                e.NewValue = lValue + 1
            End If
        End If
        If RBLgm.Checked = True Then
            If Math.Abs(lValue) Mod 2 = 1 Then
                e.NewValue = lValue + 1
            End If
        End If

        ' LabelValue, not the scroll bar, is what every OSA_ routine reads.
        LabelValue.Text = e.NewValue
    End Sub

    ''' <summary>
    ''' Runs for both the button being cleared and the one being set; each call reads the current
    ''' Checked states, so the last one leaves the settings of the selected plane. It sets the
    ''' caption, the scroll range and step, and resets the value to the minimum, but does not redraw
    ''' the grid.
    ''' </summary>
    Private Sub RBPiano_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL.CheckedChanged, RBg.CheckedChanged, RBj.CheckedChanged, RBjg.CheckedChanged, RBjgm.CheckedChanged, RBLgm.CheckedChanged, RBLg.CheckedChanged, RBLjm.CheckedChanged, RBLj.CheckedChanged
        If INIZIO = False Then Exit Sub

        If RBL.Checked = True Then
            LabelPiano.Text = "L ="
            ' Setting Value in code raises no Scroll event, so LabelValue is written directly
            ' alongside it.
            LabelValue.Text = -7
            LjgScrollBar.Minimum = -7
            LjgScrollBar.Maximum = 5
            LjgScrollBar.SmallChange = 1
            LjgScrollBar.LargeChange = 1
            LjgScrollBar.Value = -7
        End If
        If RBj.Checked = True Then
            LabelPiano.Text = "j ="
            LabelValue.Text = -6
            LjgScrollBar.Minimum = -6
            LjgScrollBar.Maximum = 12
            LjgScrollBar.SmallChange = 1
            LjgScrollBar.LargeChange = 1
            LjgScrollBar.Value = -6
        End If
        If RBg.Checked = True Then
            LabelPiano.Text = "g ="
            LabelValue.Text = -10
            LjgScrollBar.Minimum = -10
            LjgScrollBar.Maximum = 6
            LjgScrollBar.SmallChange = 1
            LjgScrollBar.LargeChange = 1
            LjgScrollBar.Value = -10
        End If
        ' With LargeChange 2, dragging the scroll bar reaches at most Maximum - LargeChange + 1,
        ' so 13 here gives 12 as the highest j + g; the same holds for the other two-step planes,
        ' e.g. 17 gives 16 for j - g.
        If RBjg.Checked = True Then
            LabelPiano.Text = "j + g ="
            LabelValue.Text = -10
            LjgScrollBar.SmallChange = 2
            LjgScrollBar.LargeChange = 2
            LjgScrollBar.Minimum = -10
            LjgScrollBar.Maximum = 13
            LjgScrollBar.Value = -10
        End If
        If RBjgm.Checked = True Then
            LabelPiano.Text = "j - g ="
            LabelValue.Text = -8
            LjgScrollBar.SmallChange = 2
            LjgScrollBar.LargeChange = 2
            LjgScrollBar.Minimum = -8
            LjgScrollBar.Maximum = 17
            LjgScrollBar.Value = -8
        End If
        If RBLj.Checked = True Then
            LabelPiano.Text = "L + j ="
            LabelValue.Text = -10
            LjgScrollBar.Minimum = -10
            LjgScrollBar.Maximum = 17
            LjgScrollBar.SmallChange = 2
            LjgScrollBar.LargeChange = 2
            LjgScrollBar.Value = -10
        End If
        If RBLjm.Checked = True Then
            LabelPiano.Text = "L - j ="
            LabelValue.Text = -8
            LjgScrollBar.Minimum = -8
            LjgScrollBar.Maximum = 7
            LjgScrollBar.SmallChange = 2
            LjgScrollBar.LargeChange = 2
            LjgScrollBar.Value = -8
        End If
        If RBLg.Checked = True Then
            LabelPiano.Text = "L + g ="
            LabelValue.Text = -12
            LjgScrollBar.Minimum = -12
            LjgScrollBar.Maximum = 9
            LjgScrollBar.SmallChange = 2
            LjgScrollBar.LargeChange = 2
            LjgScrollBar.Value = -12
        End If
        If RBLgm.Checked = True Then
            LabelPiano.Text = "L - g ="
            LabelValue.Text = -8
            LjgScrollBar.Minimum = -8
            LjgScrollBar.Maximum = 11
            LjgScrollBar.SmallChange = 2
            LjgScrollBar.LargeChange = 2
            LjgScrollBar.Value = -8
        End If

        ' lblX2 sits at the right end of the axis, matching the g plane where j grows rightward;
        ' the other planes put g, which grows leftward, at the left end.
        If RBg.Checked = True Then
            lblX.Visible = False
            lblX2.Visible = True
        Else
            lblX.Visible = True
            lblX2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Recovers the two grid indices from the box name set by ImpostaCaselle. For the name 12-7 the
    ''' loop reads 1, 2 and -, leaving i = 3 and cifra1 = 12-; the substring trims it to 12, and the
    ''' characters from index 3 on give 7. Outlined patches flagged Fakedv open nothing.
    ''' </summary>
    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim PB As PictureBox
        PB = CType(sender, PictureBox)

        Dim vettore As String = PB.Name
        Dim cifra1 As String = ""
        Dim cifra2 As String = ""
        Dim valore As Integer
        Dim lung As Integer = vettore.Length

        Dim Stringa As String = ""
        Dim i As Integer = 0
        ' The loop stops at the first hyphen, so the name must contain one.
        Do While Stringa <> "-"
            Stringa = vettore.Substring(i, 1)
            cifra1 = cifra1 + Stringa
            i = i + 1
        Loop
        cifra1 = cifra1.Substring(0, i - 1)
        Dim ClickedX As Integer = CInt(cifra1)

        Dim ClickedY As Integer
        For valore = i To lung - 1
            cifra2 = cifra2 + vettore.Substring((valore), 1)
        Next
        ClickedY = CInt(cifra2)

        If OSAP(ClickedX, ClickedY).Fakedv = True Then
        Else
            ShowPatch(ClickedX, ClickedY)
        End If
    End Sub
    ''' <summary>
    ''' Opens a new, non-modal colour window for each click, showing the stored XYZ against ORW with
    ''' all four Show options enabled; WriteOSA receives the coordinates in L, g, j order.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)
        Dim myXYZ As CVC.ColorSpace.struct_XYZ

        myXYZ = OSAP(i, j).XYZv

        Dim NewColor As New CVC.frmColor
        NewColor.ShowXYZ = True
        NewColor.ShowLABLUV = True
        NewColor.Showuv = True
        NewColor.ShowLightSource = True

        'Scriviamo il valore OSA per la configurazione corrente
        NewColor.WriteOSA(OSAP(i, j).L, OSAP(i, j).g, OSAP(i, j).j)
        NewColor.InitializefrmColor("CIE '64", ORW, myXYZ)
        NewColor.Show()
    End Sub

    ''' <summary>
    ''' Redraws the grid for the checked plane and the value in LabelValue: clears the boxes,
    ''' rebuilds that plane's axis bitmap and labels, fills the boxes, then Refresh repaints the
    ''' form so that Paint shows the new bitmap. Load also calls it once directly.
    ''' </summary>
    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        PulisciPB()

        ' Default spots for the zero labels; each PreparaAssi routine below moves them again.
        lbl0x.Location = New Point(260, 565)
        lbl0y.Location = New Point(50, 355)

        'Calcola tutte le situazioni riguardanti il sistema OSA per il piano scelto
        If RBL.Checked Then
            PreparaAssiL()
            OSA_L()
        ElseIf RBj.Checked Then
            PreparaAssij()
            OSA_j()
        ElseIf RBg.Checked Then
            PreparaAssig()
            OSA_g()
        ElseIf RBjg.Checked Then
            PreparaAssijg()
            OSA_jg()
        ElseIf RBjgm.Checked Then
            PreparaAssijgm()
            OSA_jgm()
        ElseIf RBLj.Checked Then
            PreparaAssiLj()
            OSA_Lj()
        ElseIf RBLjm.Checked Then
            PreparaAssiLjm()
            OSA_Ljm()
        ElseIf RBLg.Checked Then
            PreparaAssiLg()
            OSA_Lg()
        ElseIf RBLgm.Checked Then
            PreparaAssiLgm()
            OSA_Lgm()
        End If

        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Stores the new position in the scroll bar first, because LabelGrigio_TextChanged computes
    ''' the grey from ScrollBarGrigio.Value.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ScrollBarGrigio.Value = e.NewValue
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub
    ''' <summary>
    ''' Scales each component of the reference white by the scroll value as a percentage, e.g. 50
    ''' gives half of X, Y and Z, converts the result to monitor RGB with rgbfct and sets it as the
    ''' form background, which shows through boxes with a transparent fill.
    ''' </summary>
    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        If INIZIO = False Then Exit Sub

        Dim X As Single = ORW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        Dim Y As Single = ORW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        Dim Z As Single = ORW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value

        Dim RGB As CVC.ColorSpace.struct_RGB = CVC.ColorSpace.ConvertXYZToRGBMonitor("CIE '64", X, Y, Z, rgbfct)
        BGGrigio = Color.FromArgb(RGB.R, RGB.G, RGB.B)
        Me.BackColor = BGGrigio
    End Sub
End Class
