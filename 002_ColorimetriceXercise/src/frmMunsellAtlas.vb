' Shows a Munsell atlas page for one hue as a grid of coloured patches, with value in the rows and
' chroma in the columns, on a background set either to a reference white or to a chosen gray. On
' load, the patch grid, labels and axis bitmap are built first. The reference white is then loaded
' into MRW, and only after that are the neutral column and the chromatic columns filled, because
' both scale by MRW. Each patch's PictureBox name "row-column" is parsed back on click to find its
' MP entry. A detail window is then opened with the stored XYZ and name.
Imports CVC.ReferenceWhite
Imports CVC.ColorSpace
Imports CVC.Munsell
Imports CVC.BMPGraphics
Imports CVC.Monitor

Public Class frmMunsellAtlas

    ''' <summary>
    ''' Holds the state of one atlas cell. Fakedv marks a cell that is shown only as an outlined,
    ''' transparent box and that ignores clicks.
    ''' </summary>
    Private Structure struct_Patch
        Public Pic As PictureBox
        Public XYZv As struct_XYZ
        Public Fakedv As Boolean
        Public sName As String 'Hue name, does not identify uniquely the patch
    End Structure

    ''' <summary>
    ''' Larghezza, Altezza and Gap fix the grid pitch: 37 pixels per column and 31 pixels per row.
    ''' </summary>
    Private Const Larghezza As Integer = 33 'width of each patch
    Private Const Altezza As Integer = 27 'height of each patch
    Private Const SideX As Integer = 50 'x coord of right side
    Private Const SideY As Integer = 424 'y coord of bottom side
    Private Const Gap As Integer = 4 'gap between patches
    ''' <summary>
    ''' Offset shifts every patch 10 pixels right and up, and also serves as the top row index and
    ''' label index 10.
    ''' </summary>
    Private Const Offset As Integer = 10

    ''' <summary>
    ''' Indexed (value row 0..10, chroma column 0..20). Column 0 holds the neutral scale.
    ''' </summary>
    Private MP(,) As struct_Patch 'data of Munsell Patches
    Private MRW As struct_ReferenceWhite 'data of Reference White
    Public rgbfct As Single 'rgbfct is used for displaying the screen color
    'stimuli with g =2. This factor scales the grays earlier than the other colors,
    'thus allowing to use the same g as the CIE '31 stimuli.

    Private BMPAxis As Bitmap
    Private BGGrigio As Color
    Private lblV(Offset) As Label
    Private lblC(20) As Label

    ''' <summary>
    ''' Stays False until Load has set MRW and rgbfct, so the gray-background handler does nothing
    ''' before that.
    ''' </summary>
    Private INIZIO As Boolean
#Region "Inizializzazioni"

    Private Sub Munsell_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        ShowIcon = False
        ImpostaCaselle()
        PreparaLabels()
        PreparaAssi()
        ImpostaLabels()
        CalcolaBiancoIlluminante()
        ' Selecting the first hue also syncs SBTinta through the combo's SelectedIndexChanged
        ' handler.
        ComboBoxTinta.SelectedItem = ComboBoxTinta.Items(0)
        INIZIO = True
        CalcolaScalaGrigi()
        ButtonCalcola_Click(Me, e)
    End Sub

    Private Sub ImpostaCaselle()
        'Inizializza le patches inserendolo nella form
        ReDim MP(Offset, 20)
        Dim i, j As Integer
        Dim x, y As Integer

        For i = 0 To Offset
            For j = 0 To 20
                MP(i, j).Pic = New PictureBox
                ' The "i-j" name is the only link from a clicked PictureBox back to its MP cell,
                ' and Patch_Click parses it.
                MP(i, j).Pic.Name = i & "-" & j
                MP(i, j).Pic.Width = Larghezza
                MP(i, j).Pic.Height = Altezza
                x = SideX + j * (Larghezza + Gap)
                ' Rows grow upward from SideY. For example, row 10 sits at 424 - 310 - 10 = 104.
                y = SideY - i * (Altezza + Gap)
                MP(i, j).Pic.Location = New Point(x + Offset, y - Offset)
                MP(i, j).Pic.Visible = False
                AddHandler MP(i, j).Pic.Click, AddressOf Patch_Click
                Me.Controls.Add(MP(i, j).Pic)
            Next
        Next
    End Sub

    Private Sub PreparaLabels()
        lblV(0) = lblV0
        lblV(1) = lblV1
        lblV(2) = lblV2
        lblV(3) = lblV3
        lblV(4) = lblV4
        lblV(5) = lblV5
        lblV(6) = lblV6
        lblV(7) = lblV7
        lblV(8) = lblV8
        lblV(9) = lblV9
        lblV(Offset) = lblV10

        lblC(0) = lblC0
        lblC(1) = lblC1
        lblC(2) = lblC2
        lblC(3) = lblC3
        lblC(4) = lblC4
        lblC(5) = lblC5
        lblC(6) = lblC6
        lblC(7) = lblC7
        lblC(8) = lblC8
        lblC(9) = lblC9
        lblC(Offset) = lblC10
        lblC(11) = lblC11
        lblC(12) = lblC12
        lblC(13) = lblC13
        lblC(14) = lblC14
        lblC(15) = lblC15
        lblC(16) = lblC16
        lblC(17) = lblC17
        lblC(18) = lblC18
        lblC(19) = lblC19
        lblC(20) = lblC20
    End Sub

    Private Sub ImpostaLabels()
        'posiziona i labels nella form
        Dim i, x, y As Integer
        For i = 0 To Offset
            x = 17
            ' Adding Gap lowers each value label slightly relative to its row of patches.
            y = SideY - i * (Altezza + Gap) + Gap
            lblV(i).Location = New Point(x, y - Offset)
        Next
        x = 17 : y = 56
        lblValue.Location = New Point(x, y - Offset)
        For i = 0 To 20
            x = SideX + i * (Larghezza + Gap) + Gap
            y = 463
            lblC(i).Location = New Point(x + Offset, y)
        Next
        ' After the loop, i is 21, so the Chroma caption sits one column past the last chroma
        ' label.
        x = SideX + i * (Larghezza + Gap) + Gap
        y = 463
        lblChroma.Location = New Point(x + Offset, y)

    End Sub

    Private Sub frmMunsellAtlas_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(BMPAxis, 0, 0)
    End Sub

    Private Sub CalcolaBiancoIlluminante()

        MRW = ReferenceWhite("CIE '31", "C")

        Me.BackColor = MRW.ColorRW

        ' rgbfct is later passed to the gray-background conversion only. The neutral patches use
        ' the reference-white overload instead.
        rgbfct = RGBFactor("CIE '31", MRW.CIEColorSystems.XYZ.X, MRW.CIEColorSystems.XYZ.Y, MRW.CIEColorSystems.XYZ.Z)
    End Sub

#End Region

    Private Sub Munsell()
        'Riempie le caselle dell'atlante con i colori e i nomi dei patches
        Dim MPv As struct_MunsellPatch
        Dim i, j As Integer
        Dim NomeClasse As String
        ' The panel is disabled while all 200 chromatic cells are recomputed, then re-enabled.
        PanelTot.Enabled = False
        For i = 1 To Offset
            ' Chroma steps 2..40 map to columns 1..20 through k = j/2. For example, chroma 6 goes
            ' to column 3. Row 0 of these columns is never filled and stays hidden.
            For j = 2 To 40 Step 2
                Dim k As Integer
                k = CInt(j / 2)
                NomeClasse = ComboBoxTinta.Text & "/" & i & "/" & j
                ' The class name is built as "hue/value/chroma", for example "5R/4/6".
                MPv = MunsellPatch(ComboBoxTinta.Text, NomeClasse)
                MP(i, k).sName = MPv.PatchName
                MP(i, k).XYZv = MPv.CIEColorSystems.XYZ
                MP(i, k).Fakedv = MPv.FakedMP
                If MPv.PatchOK Then
                    If MPv.FakedMP Then
                        MP(i, k).Pic.Visible = True
                        MP(i, k).Pic.BorderStyle = BorderStyle.FixedSingle
                        MP(i, k).Pic.BackColor = Color.Transparent
                    Else
                        MP(i, k).Pic.Visible = True
                        MP(i, k).Pic.BorderStyle = BorderStyle.None
                        MP(i, k).Pic.BackColor = MPv.ColorMP
                        MP(i, k).Pic.Cursor = Cursors.Hand
                    End If
                Else
                    MP(i, k).Pic.BackColor = Color.Transparent
                    MP(i, k).Pic.Visible = False
                End If
            Next
        Next
        PanelTot.Enabled = True
    End Sub

    Private Sub CalcolaScalaGrigi()
        'value labels gray scale
        Dim V As Single, XYZ As Single
        Dim i As Integer
        Dim j As Integer
        ' Loop index i runs 1..11, but cells and names use i-1 and j, so rows 0..10 get values /0
        ' through /10.
        For i = 1 To 11
            If i = 1 Then V = 0.0 : j = 0
            If i = 2 Then V = 0.0121 : j = 1
            If i = 3 Then V = 0.03126 : j = 2
            If i = 4 Then V = 0.06555 : j = 3
            If i = 5 Then V = 0.12 : j = 4
            If i = 6 Then V = 0.1977 : j = 5
            If i = 7 Then V = 0.3005 : j = 6
            If i = 8 Then V = 0.4306 : j = 7
            If i = 9 Then V = 0.591 : j = 8
            If i = 10 Then V = 0.786 : j = 9
            If i = 11 Then V = 1.0 : j = 10
            ' XYZ keeps the table's precision, e.g. 0.06555 gives Y 6.555 and 0.0121 gives 1.21.
            XYZ = V * 100
            Dim xyz1 As struct_XYZ
            ' The gray is the reference white scaled by the factor. With V 0.12 and a white Y of
            ' 100, Y becomes 12.
            xyz1.X = (MRW.CIEColorSystems.XYZ.X / 100) * XYZ
            xyz1.Y = (MRW.CIEColorSystems.XYZ.Y / 100) * XYZ
            xyz1.Z = (MRW.CIEColorSystems.XYZ.Z / 100) * XYZ
            Dim RGB As struct_RGB
            RGB = ConvertXYZToRGBMonitor("CIE '31", MRW.CIEColorSystems.XYZ.X, MRW.CIEColorSystems.XYZ.Y, MRW.CIEColorSystems.XYZ.Z, xyz1.X, xyz1.Y, xyz1.Z)
            MP(i - 1, 0).Fakedv = RGB.Faked
            MP(i - 1, 0).XYZv = xyz1
            MP(i - 1, 0).Pic.BorderStyle = BorderStyle.None
            MP(i - 1, 0).Pic.BackColor = Color.FromArgb(RGB.R, RGB.G, RGB.B)
            MP(i - 1, 0).Pic.Visible = True
            ' The name lacks a hue prefix. ShowPatch adds the currently selected hue when it opens
            ' the detail window.
            MP(i - 1, 0).sName = "/" & j & "/0"
            MP(i - 1, 0).Pic.Cursor = Cursors.Hand
        Next
    End Sub

#Region "Axis"

    Private Sub PreparaAssi()
        BMPAxis = New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(BMPAxis)
        ' The arguments 21, 11, 33, 27 and 4 repeat the column count, row count, Larghezza,
        ' Altezza and Gap. AtlasAxis's result replaces BMPAxis, which Paint redraws.
        BMPAxis = AtlasAxis(BMPAxis, 46, 455, 822, 380, 21, 11, 33, 27, 4, Color.Black, False, Offset)
        g.DrawImage(BMPAxis, 0, 0)
    End Sub


#End Region

#Region "Eventi"


    Private Sub ComboBoxTinta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTinta.SelectedIndexChanged
        ' Keeps the scrollbar on the same index as the hue list. Changing the hue does not redraw
        ' the atlas until Calcola is clicked.
        SBTinta.Value = ComboBoxTinta.SelectedIndex
    End Sub

    Private Sub SBTinta_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBTinta.Scroll
        Dim j As Integer = SBTinta.Value
        ' Setting the item raises SelectedIndexChanged, which writes back the same value, so the
        ' two controls do not loop.
        ComboBoxTinta.SelectedItem = ComboBoxTinta.Items(j)
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ' The background is recomputed through LabelGrigio's TextChanged, so it changes only when
        ' the displayed number changes.
        LabelGrigio.Text = CStr(ScrollBarGrigio.Value)
    End Sub


    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged

        If Not INIZIO Then Exit Sub
        Dim xt, yt, zt As Single
        ' The slider value acts as a percentage of the reference white. For example, 50 gives half
        ' of each white tristimulus.
        xt = MRW.CIEColorSystems.XYZ.X / 100 * ScrollBarGrigio.Value
        yt = MRW.CIEColorSystems.XYZ.Y / 100 * ScrollBarGrigio.Value
        zt = MRW.CIEColorSystems.XYZ.Z / 100 * ScrollBarGrigio.Value
        Dim RGB As struct_RGB
        RGB = ConvertXYZToRGBMonitor("CIE '31", xt, yt, zt, rgbfct)
        BGGrigio = Color.FromArgb(RGB.R, RGB.G, RGB.B)
        Me.BackColor = BGGrigio
    End Sub

    Private Sub ButtonCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalcola.Click
        Munsell()
    End Sub

    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim picbox As PictureBox
        picbox = sender
        Dim nome, stra, ni, nj As String
        Dim k, h, i, j, col As Integer
        nome = picbox.Name
        k = nome.Length
        stra = "" : ni = "" : nj = ""
        i = 0
        ' Reads characters up to and including the dash. For "10-3", the loop stops with i = 3 and
        ' ni = "10-". Trimming the last character gives row 10, and the rest gives column 3.
        Do Until stra = "-"
            stra = nome.Substring(i, 1)
            ni = ni & stra
            i = i + 1
        Loop
        ni = ni.Substring(0, i - 1)
        j = CInt(ni)
        For h = i To k - 1
            nj = nj + nome.Substring(h, 1)
        Next
        col = CInt(nj)

        ' Outlined placeholder cells open no detail window.
        If MP(j, col).Fakedv Then Exit Sub
        ShowPatch(j, col)
    End Sub

    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)
        Dim XYZv As struct_XYZ = MP(i, j).XYZv
        ' Patch complete name works
        Dim sPatch As String = MP(i, j).sName

        ' A leading slash marks a neutral-scale name, so the selected hue is prefixed to make the
        ' full notation.
        If Mid(sPatch, 1, 1) = "/" Then
            sPatch = ComboBoxTinta.Text & sPatch
        End If

        ' Each click opens a new, non-modal detail window, initialised with the same reference
        ' white as the atlas before the Munsell name is written.
        Dim fr As New CVC.frmColor
        fr.ShowXYZ = True
        fr.ShowLABLUV = True
        fr.Showuv = True
        fr.ShowLightSource = True

        fr.InitializefrmColor("CIE '31", MRW, XYZv)
        fr.WriteMunsell(sPatch)
        fr.Show()
    End Sub


#End Region

End Class
