' Builds a form that shows a 16 by 16 grid of colour patches, each computed by DINPatch from the
' DIN scroll bar value and the patch's grid position. On load the label arrays are filled, the
' axis background is drawn once into a bitmap, the patch boxes are created hidden, the labels are
' placed, and the reference white is computed before INIZIO is raised and the grid is filled. The
' gray scroll bar recolours the background from the scaled reference white. Clicking a patch
' recovers its grid indices from the box name and opens a frmColor window with that patch's stored
' XYZ and DTS values.
Imports CVC
Imports CVC.ColorSpace
Imports CVC.ReferenceWhite
Imports CVC.DIN
Imports CVC.ATD
Imports System.Math
Imports System.Drawing.Imaging
Imports CVC.BMPGraphics


''' <summary>
''' Creates the DIN Atlas. 
''' </summary>
Public Class frmDINAtlas

    ''' <summary>
    ''' Indexed (row, column): the first index is the vertical position set in ImpostaCaselle, and
    ''' Patch_Click reads it back in the same order.
    ''' </summary>
    Private DP(,) As struct_Patch
    Private DRW As struct_ReferenceWhite
    ''' <summary>
    ''' Computed once from the reference white and reused by every gray conversion, so it must be
    ''' set before LabelGrigio_TextChanged does any work.
    ''' </summary>
    Private rgbfct As Single

    ''' <summary>
    ''' Structure that defines DIN atlas patch.
    ''' </summary>
    Private Structure struct_Patch
        Public Pic As PictureBox
        Public XYZv As struct_XYZ
        Public Fakedv As Boolean
        Public DTSv As struct_DTS
    End Structure
    '''<summary>
    ''' Max Width
    ''' </summary>
    Private Const Larghezza As Integer = 33
    '''<summary>
    ''' Max Height
    ''' </summary>
    Private Const Altezza As Integer = 22
    '''<summary>
    ''' Left X Pos
    ''' </summary>
    Private Const SideX As Integer = 80
    '''<summary>
    ''' Left Y Pos
    ''' </summary>
    Private Const SideY As Integer = 480
    '''<summary>
    ''' Gap between Label and atlaspatches
    ''' </summary>
    Private Const Gap As Integer = 4
    '''<summary>
    ''' Offset between the axes
    ''' </summary>
    Private Const Offset As Integer = 10
    '''<summary>
    ''' Background Image
    ''' </summary>
    Dim BMPAxis As Bitmap
    ''' <summary>
    ''' Background gray
    ''' </summary>
    Dim BGGrigio As Color

    ''' <summary>
    ''' Estetica
    ''' </summary>
    Dim lblD(16) As Label
    ''' <summary>
    ''' Estetica
    ''' </summary>
    Dim lblS(16) As Label

    ''' <summary>
    ''' Init DIN form
    ''' </summary>
    Private Sub FormDIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        AdjustForm(Me)
        ShowIcon = False

        ' Order matters: ImpostaLabels uses the arrays filled here, and PreparaAssi sizes its
        ' bitmap from the form after AdjustForm has run.
        PreparaLabels()
        PreparaAssi()
        ImpostaCaselle()
        ImpostaLabels()
        CalcolaBiancoIlluminante()
        ' Raised only after DRW and rgbfct exist, so gray label changes before this point are
        ' ignored.
        INIZIO = True
        ' Fills the grid once at startup, as the Calcola button would.
        ButtonCalcola_Click(Me, e)

    End Sub

    ''' <summary>
    ''' paint background axes
    ''' </summary>
    Private Sub frmDINAtlas_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = e.Graphics
        ' The axes are drawn into a bitmap once, in PreparaAssi, so each repaint only copies that
        ' image; the patch controls draw over it.
        g.DrawImage(BMPAxis, 0, 0)
    End Sub

    ''' <summary>
    ''' Compute grayIll
    ''' </summary>
    Private Sub CalcolaBiancoIlluminante()

        ' Reference white for the "CIE '31" system under illuminant "C"; the form starts out
        ' painted in that white.
        DRW = CVC.ReferenceWhite.ReferenceWhite("CIE '31", "C")
        Me.BackColor = DRW.ColorRW
        rgbfct = RGBFactor("CIE '31", DRW.CIEColorSystems.XYZ.X, DRW.CIEColorSystems.XYZ.Y, DRW.CIEColorSystems.XYZ.Z)


    End Sub

    ''' <summary>
    ''' prepare graph axes
    ''' </summary>
    Private Sub PreparaAssi()

        BMPAxis = New Bitmap(Me.Width, Me.Height)
        Dim g1 As Graphics = Graphics.FromImage(BMPAxis)
        ' Keeps the original bitmap, because AtlasAxis may return a different one, and the
        ' original is then disposed.
        Dim BMPFirst As Bitmap = BMPAxis


        ' The 16, 16, 33, 22 and 4 arguments match the patch count per axis, Larghezza, Altezza
        ' and Gap used in ImpostaCaselle.
        BMPAxis = AtlasAxis(BMPAxis, 76, 506, 639, 452, 16, 16, 33, 22, 4, Color.Black, True, Offset)

        g1.DrawImage(BMPAxis, 0, 0)
        g1.Dispose()
        If BMPFirst IsNot BMPAxis Then BMPFirst.Dispose()

    End Sub

    ''' <summary>
    ''' Prepare Patches.
    ''' </summary>
    Private Sub ImpostaCaselle()

        ReDim DP(15, 15)

        For l = 0 To 15
            For b = 0 To 15
                DP(l, b).Pic = New PictureBox
                DP(l, b).Pic.Name = CStr(l) & "-" & CStr(b)
                DP(l, b).Pic.Width = Larghezza
                DP(l, b).Pic.Height = Altezza
                ' Rows grow upward from SideY and columns rightward from SideX; for example l=2,
                ' b=3 gives x=80+3*37=191 and y=480-2*26=428, placed at (201, 418) after Offset.
                Dim x As Integer = SideX + b * (Larghezza + Gap)
                Dim y As Integer = SideY - l * (Altezza + Gap)
                DP(l, b).Pic.Location = New System.Drawing.Point(x + Offset, y - Offset)
                ' Hidden until DIN decides whether the patch exists.
                DP(l, b).Pic.Visible = False
                DP(l, b).Pic.BorderStyle = BorderStyle.FixedSingle
                ' Every box shares one handler, which identifies the patch from the "row-col" name
                ' set above.
                AddHandler DP(l, b).Pic.Click, AddressOf Patch_Click
                Me.Controls.Add(DP(l, b).Pic)
            Next
        Next

    End Sub
    ''' <summary>
    ''' Prepare label
    ''' </summary>
    Private Sub PreparaLabels()
        lblD(1) = lblD1
        lblD(2) = lblD2
        lblD(3) = lblD3
        lblD(4) = lblD4
        lblD(5) = lblD5
        lblD(6) = lblD6
        lblD(7) = lblD7
        lblD(8) = lblD8
        lblD(9) = lblD9
        lblD(10) = lblD10
        lblD(11) = lblD11
        lblD(12) = lblD12
        lblD(13) = lblD13
        lblD(14) = lblD14
        lblD(15) = lblD15
        lblD(16) = lblD16

        lblS(1) = lblS1
        lblS(2) = lblS2
        lblS(3) = lblS3
        lblS(4) = lblS4
        lblS(5) = lblS5
        lblS(6) = lblS6
        lblS(7) = lblS7
        lblS(8) = lblS8
        lblS(9) = lblS9
        lblS(10) = lblS10
        lblS(11) = lblS11
        lblS(12) = lblS12
        lblS(13) = lblS13
        lblS(14) = lblS14
        lblS(15) = lblS15
        lblS(16) = lblS16
    End Sub
    ''' <summary>
    ''' cosmetics
    ''' </summary>
    Private Sub ImpostaLabels()
        For l = 1 To 16
            Dim x As Integer = 35
            ' Label l lines up with patch row l-1, shifted down by Gap.
            Dim y As Integer = SideY - (l - 1) * (Altezza + Gap) + Gap
            lblD(l).Location = New System.Drawing.Point(x, y - Offset)
        Next

        Dim xD As Integer = 47
        Dim yD As Integer = 26
        lblDunkelstufe.Location = New System.Drawing.Point(xD, yD - Offset)

        For b = 1 To 16
            ' Label b lines up with patch column b-1, shifted right by Gap.
            Dim x As Integer = SideX + (b - 1) * (Larghezza + Gap) + Gap
            Dim y As Integer = 514
            lblS(b).Location = New System.Drawing.Point(x + Offset, y)
        Next

        Dim xS As Integer = 713
        Dim yS As Integer = 514
        lblSattigung.Location = New System.Drawing.Point(xS + Offset, yS)

    End Sub
    
    ''' <summary>
    ''' False until the form has finished loading; guards the gray handler.
    ''' </summary>
    Dim INIZIO As Boolean

    ''' <summary>
    ''' Compute patch colors
    ''' </summary>
    Private Sub DIN()

        For l = 1 To 16
            Dim DP0 As struct_DINPatch
            ' Reset for each column, then raised by 0.5 per row, so row 0 gets 2 and row 15 gets
            ' 9.5; for example b=3 gives 3.5.
            Dim l2 As Single = 2
            For b = 0 To 15
                DP0 = DINPatch(ScrollBarDIN.Value, l, l2)
                ' Writes DP(b, l-1): the inner loop variable b selects the row and l-1 selects the
                ' column, matching the box layout.
                DP(b, l - 1).DTSv = DP0.DTS
                DP(b, l - 1).XYZv = DP0.CIEColorSystems.XYZ
                DP(b, l - 1).Fakedv = DP0.FakedDIN
                If DP0.PatchOK = True Then
                    ' Faked patches show only a transparent bordered outline; Patch_Click ignores
                    ' them.
                    If DP0.FakedDIN = True Then
                        DP(b, l - 1).Pic.Visible = True
                        DP(b, l - 1).Pic.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
                        DP(b, l - 1).Pic.BackColor = Color.Transparent
                    Else
                        DP(b, l - 1).Pic.Visible = True
                        DP(b, l - 1).Pic.BorderStyle = Windows.Forms.BorderStyle.None
                        DP(b, l - 1).Pic.BackColor = DP0.ColorDIN
                        DP(b, l - 1).Pic.Cursor = Cursors.Hand
                    End If
                Else
                    ' Patches DINPatch rejects are hidden, so they cannot be clicked.
                    DP(b, l - 1).Pic.BackColor = Color.Transparent
                    DP(b, l - 1).Pic.Visible = False
                End If
                l2 += 0.5
            Next
        Next

    End Sub


#Region " Barre "

    Private Sub ScrollBarDIN_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarDIN.Scroll
        ' Only updates the label; the grid is recalculated when ButtonCalcola is clicked.
        LabelDIN.Text = ScrollBarDIN.Value
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        If INIZIO = False Then Exit Sub
        ' Scales the reference white by the scroll value as a percentage, so 50 gives half of each
        ' of X, Y and Z.
        Dim x As Single = DRW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        Dim y As Single = DRW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        Dim z As Single = DRW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value
        Dim rgb As struct_RGB = ConvertXYZToRGBMonitor("CIE '31", x, y, z, rgbfct)
        BGGrigio = System.Drawing.Color.FromArgb(rgb.R, rgb.G, rgb.B)
        Me.BackColor = BGGrigio
    End Sub
#End Region

    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        DIN()
    End Sub

#Region " Zoom "

    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim PicBox As PictureBox = sender

        Dim s, ds, ss, sd As String, j As Integer, c As Integer, D As Integer, S1 As Integer
        s = PicBox.Name
        c = s.Length
        ss = ""
        ds = ""
        sd = ""
        j = 0
        ' Collects characters up to and including the first "-"; for "12-3" this stops with j=3
        ' and ds="12-".
        Do While ss <> "-"
            ss = s.Substring(j, 1)
            ds = ds & ss
            j += 1
        Loop
        ' Drops the trailing "-", giving "12" as the row.
        ds = ds.Substring(0, j - 1)
        D = CInt(ds)
        ' Everything after the dash is the column, "3" in the example.
        For i = j To c - 1
            sd = sd & s.Substring(i, 1)
        Next
        S1 = CInt(sd)
        ' Faked patches open no detail window.
        If DP(D, S1).Fakedv = True Then Exit Sub
        ShowPatch(D, S1)

    End Sub

    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)

        Dim XYZ0 As struct_XYZ = DP(i, j).XYZv

        Dim frmColor0 As New frmColor

        ' The display flags are set before InitializefrmColor is called, and WriteDIN runs after
        ' it.
        frmColor0.ShowXYZ = True
        frmColor0.ShowLABLUV = True
        frmColor0.Showuv = True
        frmColor0.ShowLightSource = True
        frmColor0.InitializefrmColor("CIE '31", DRW, XYZ0)

        frmColor0.WriteDIN(DP(i, j).DTSv.D, DP(i, j).DTSv.T, DP(i, j).DTSv.S)
        ' Shown non-modally, so each click opens a separate window.
        frmColor0.Show()

    End Sub

#End Region

End Class
