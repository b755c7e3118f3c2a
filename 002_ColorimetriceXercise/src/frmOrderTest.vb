''' <summary>
''' Runs a colour-ordering exercise in which thirteen clickable patches in GroupBox1 take their
''' colours from CVC.FarnsworthTest.PanelFT, and the user copies them one at a time into a row of
''' slots in GroupBox2. On load the form builds both rows, shuffles every patch except the first,
''' and then places patch 0 as a fixed starting slot. Position counts the filled slots. SequenzaPB
''' maps each slot back to its source patch, and UserChoice records the panel index placed there, or
''' -1 while the slot is empty. A Fixed3D border on a source patch marks it as used, and only the
''' last-filled slot can be emptied. The result button hands UserChoice to frmTestResult.
''' </summary>
Public Class frmOrderTest

    Private Structure struct_Patch
        Public Pic As PictureBox
        Public sName As String
    End Structure

    ''' <summary>
    ''' Disordine(i) is the 0-based panel index shown by input patch i after shuffling; patch 0
    ''' always keeps panel 0.
    ''' </summary>
    Public Disordine(12) As Integer
    Public UserChoice(12) As Integer
    Public SequenzaPB(12) As Integer
    Public Position As Integer
    Public BGCO As Color

    Dim PBIn(12) As struct_Patch
    Dim PBOut(12) As struct_Patch
    Const Larghezza As Integer = 40
    Const Altezza As Integer = 56
    Const SideX As Integer = 24
    Const SideY As Integer = 32

    Private Sub Ordinamento_Load(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

        CVC.Monitor.AdjustForm(Me)
        Me.BackColor = BGCO

        ImpostaCaselle()
        DisordinaPannelli()
        Position = 0
        InserisciColore(0)

    End Sub


    'Creazione PictureBox e collegamento eventi
    Private Sub ImpostaCaselle()

        Dim NumPB, StartX, StartY As Integer
        Dim struttura As CVC.FarnsworthTest.struct_PanelFT

        'Imposto i dati e le caratteristiche delle PictureBox
        For NumPB = 0 To 12
            PBIn(NumPB).Pic = New System.Windows.Forms.PictureBox()
            ' The Name holds the array index so the shared click handlers can recover it with
            ' CInt.
            PBIn(NumPB).Pic.Name = CStr(NumPB)
            PBIn(NumPB).Pic.Width = Larghezza
            PBIn(NumPB).Pic.Height = Altezza
            StartX = SideX + (NumPB * Larghezza)
            StartY = SideY
            PBIn(NumPB).Pic.Location = New System.Drawing.Point(StartX, StartY)
            PBIn(NumPB).Pic.Visible = True
            PBIn(NumPB).Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

            AddHandler PBIn(NumPB).Pic.Click, AddressOf PatchIn_Click

            ' PanelFT is called with 1-based numbers, hence NumPB + 1; DisordinaPannelli later
            ' overwrites these colours for patches 1 to 12.
            struttura = CVC.FarnsworthTest.PanelFT(NumPB + 1, 25.0!)
            PBIn(NumPB).Pic.BackColor = struttura.ColorFT

            GroupBox1.Controls.Add(PBIn(NumPB).Pic)
        Next NumPB

        For NumPB = 0 To 12
            PBOut(NumPB).Pic = New System.Windows.Forms.PictureBox()
            PBOut(NumPB).Pic.Name = CStr(NumPB)
            PBOut(NumPB).Pic.Width = Larghezza
            PBOut(NumPB).Pic.Height = Altezza
            StartX = SideX + (NumPB * Larghezza)
            StartY = SideY
            PBOut(NumPB).Pic.Location = New System.Drawing.Point(StartX, StartY)
            ' Output slots start hidden and become visible only as InserisciColore fills them.
            PBOut(NumPB).Pic.Visible = False
            PBOut(NumPB).Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

            AddHandler PBOut(NumPB).Pic.Click, AddressOf PatchOut_Click

            GroupBox2.Controls.Add(PBOut(NumPB).Pic)
        Next NumPB

    End Sub


    Private Sub DisordinaPannelli()

        Dim Indice As Integer
        Dim datiPannello As CVC.FarnsworthTest.struct_PanelFT
        Dim Limite_INF As Integer = 1
        Dim Limite_SUP As Integer = 12
        Dim Primo, Secondo, Terzo As Integer

        'Inizializzazione
        For Indice = 0 To 12
            Disordine(Indice) = Indice
            UserChoice(Indice) = -1

        Next Indice

        Randomize()

        'Disordino
        For Indice = 12 To 1 Step -1
            ' Rnd returns a value in [0,1), so 11*Rnd()+1 lies in [1,12) and CInt rounds it to a
            ' value from 1 to 12; for example, Rnd()=0.5 gives 6.5, which CInt rounds to 6.
            Terzo = CInt((((Limite_SUP - Limite_INF) * Rnd()) + 1))
            Primo = Disordine(Indice)
            Secondo = Disordine(Terzo)
            Disordine(Indice) = Secondo
            Disordine(Terzo) = Primo
        Next Indice

        For Indice = 1 To 12
            datiPannello = CVC.FarnsworthTest.PanelFT(Disordine(Indice) + 1, 25.0!)

            PBIn(Indice).Pic.BackColor = datiPannello.ColorFT
        Next Indice

    End Sub

    Private Sub ImponiPrimoPannello()
        Dim datiPannello As CVC.FarnsworthTest.struct_PanelFT

        Disordine(0) = 0
        UserChoice(0) = 1
        SequenzaPB(0) = 0
        datiPannello = CVC.FarnsworthTest.PanelFT(Disordine(0) + 1, 25.0!)

        PBOut(0).Pic.BackColor = datiPannello.ColorFT

    End Sub

    Private Sub InserisciColore(ByVal pInput As Integer)

        ' Fixed3D flags the patch as used, and PatchIn_Click accepts only patches still in
        ' FixedSingle, so each patch can be placed once.
        PBIn(pInput).Pic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        SequenzaPB(Position) = pInput
        PBOut(Position).Pic.Visible = True
        PBOut(Position).Pic.BackColor = PBIn(pInput).Pic.BackColor
        ' Stores the underlying panel index rather than the patch index, so UserChoice reflects
        ' the order of colours chosen.
        UserChoice(Position) = Disordine(pInput)
        Position += 1

    End Sub

    Private Sub LiberaInput(ByVal num As Integer)

        ' Only the most recently filled slot can be undone, which keeps the filled slots
        ' contiguous; Position >= 2 stops slot 0, the fixed first patch, from being removed.
        If (num + 1 = Position) Then
            If Position >= 2 Then
                Position -= 1

                PBOut(num).Pic.Visible = False
                PBOut(num).Pic.BackColor = Color.Transparent
                ' Restoring FixedSingle makes the source patch clickable again.
                PBIn(SequenzaPB(Position)).Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

                UserChoice(Position) = -1
            End If
        End If

    End Sub

    Private Sub PatchIn_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim patchClicked As PictureBox = CType(sender, PictureBox)

        Dim pbNameString As String = patchClicked.Name
        Dim pbNum As Integer = CInt(pbNameString)

        If PBIn(pbNum).Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle Then
            InserisciColore(pbNum)
        End If


    End Sub

    Private Sub PatchOut_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim patchClicked As PictureBox = CType(sender, PictureBox)

        Dim pbNameString As String = patchClicked.Name
        Dim pbNum As Integer = CInt(pbNameString)

        LiberaInput(pbNum)


    End Sub

    Private Sub ButtonResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResult.Click

        ' Slots fill strictly in order, so slot 12 is filled only once all thirteen patches have
        ' been placed.
        If (UserChoice(12) = -1) And (PBOut(12).Pic.Visible = False) Then
            MessageBox.Show("Choose all panels!", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Using frm As New frmTestResult
                With frm
                    .BGCR = Me.BGCO
                    .OrdineUtente = UserChoice
                    .ShowDialog()
                End With
            End Using
        End If

    End Sub

End Class
