' Shows a triangle of 231 picture boxes, each standing for one four-pigment mixture, and opens
' details for a clicked one. On load the boxes go into the 21-by-21 arrays of struct_Patch, are
' named "column-row", share one click handler and are laid out by ImpostaCaselle. ColoraQuadrati
' gets the mixture grid from KMSMixture for the chosen observer and illuminant, paints each box
' and copies its XYZ value and four concentrations into the parallel arrays. Patch_Click recovers
' the indices from the box name and, when NR marks the cell selectable, ShowPatch opens a frmColor
' with that cell's data; until ColoraQuadrati has run, NR is all False and clicks do nothing.
Imports CVC

Partial Public Class frm4MixColors
    Inherits System.Windows.Forms.Form

#Region "Form & Variable Declarations"
    ''' <summary>
    ''' Parallel 2-D arrays indexed (column, row), so one index pair reaches a box, its XYZ value,
    ''' its selectable flag and its four pigment concentrations.
    ''' </summary>
    Private Structure struct_Patch

        Public myPics(,) As System.Windows.Forms.PictureBox
        Public XYZv(,) As ColorSpace.struct_XYZ
        ''' <summary>
        ''' Each element starts as False and only ColoraQuadrati sets it.
        ''' </summary>
        Public NR(,) As Boolean   'NR=True --> Patch can be selected

        ''' <summary>
        ''' ShowPatch multiplies these by 100 and rounds them to whole numbers for display.
        ''' </summary>
        Public I1Conc(,) As Single
        Public I2Conc(,) As Single
        Public I3Conc(,) As Single
        Public I4Conc(,) As Single

        Public Sub New(ByVal i As Integer, ByVal j As Integer)
            ' The arguments are counts but ReDim takes upper bounds, so 1 is subtracted: New(21,
            ' 21) gives indices 0 to 20 in each dimension.
            i = i - 1
            j = j - 1
            ReDim myPics(i, j), XYZv(i, j), NR(i, j), I1Conc(i, j), I2Conc(i, j), I3Conc(i, j), I4Conc(i, j)
        End Sub

    End Structure
#End Region


#Region "Form Load"
    ''' <summary>
    ''' Order matters here: the arrays must exist before the boxes are stored, and the boxes must be
    ''' stored before they are named, wired and laid out.
    ''' </summary>
    Private Sub frm4MixColors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        'Inizializzazione struttura dati
        Patch = New struct_Patch(21, 21)

        'Collega struttura ai PictureBox 
        Patch.myPics(0, 0) = PB1
        ' Row j holds 21 - j boxes in columns 0 to 20 - j, giving 21 + 20 + ... + 1 = 231 boxes;
        ' the other cells stay Nothing and are skipped by the Nothing checks below and in
        ' ImpostaCaselle.
        Patch.myPics(1, 0) = PB2
        Patch.myPics(2, 0) = PB3
        Patch.myPics(3, 0) = PB4
        Patch.myPics(4, 0) = PB5
        Patch.myPics(5, 0) = PB6
        Patch.myPics(6, 0) = PB7
        Patch.myPics(7, 0) = PB8
        Patch.myPics(8, 0) = PB9
        Patch.myPics(9, 0) = PB10
        Patch.myPics(10, 0) = PB11
        Patch.myPics(11, 0) = PB12
        Patch.myPics(12, 0) = PB13
        Patch.myPics(13, 0) = PB14
        Patch.myPics(14, 0) = PB15
        Patch.myPics(15, 0) = PB16
        Patch.myPics(16, 0) = PB17
        Patch.myPics(17, 0) = PB18
        Patch.myPics(18, 0) = PB19
        Patch.myPics(19, 0) = PB20
        Patch.myPics(20, 0) = PB21

        Patch.myPics(0, 1) = PB22
        Patch.myPics(1, 1) = PB23
        Patch.myPics(2, 1) = PB24
        Patch.myPics(3, 1) = PB25
        Patch.myPics(4, 1) = PB26
        Patch.myPics(5, 1) = PB27
        Patch.myPics(6, 1) = PB28
        Patch.myPics(7, 1) = PB29
        Patch.myPics(8, 1) = PB30
        Patch.myPics(9, 1) = PB31
        Patch.myPics(10, 1) = PB32
        Patch.myPics(11, 1) = PB33
        Patch.myPics(12, 1) = PB34
        Patch.myPics(13, 1) = PB35
        Patch.myPics(14, 1) = PB36
        Patch.myPics(15, 1) = PB37
        Patch.myPics(16, 1) = PB38
        Patch.myPics(17, 1) = PB39
        Patch.myPics(18, 1) = PB40
        Patch.myPics(19, 1) = PB41

        Patch.myPics(0, 2) = PB42
        Patch.myPics(1, 2) = PB43
        Patch.myPics(2, 2) = PB44
        Patch.myPics(3, 2) = PB45
        Patch.myPics(4, 2) = PB46
        Patch.myPics(5, 2) = PB47
        Patch.myPics(6, 2) = PB48
        Patch.myPics(7, 2) = PB49
        Patch.myPics(8, 2) = PB50
        Patch.myPics(9, 2) = PB51
        Patch.myPics(10, 2) = PB52
        Patch.myPics(11, 2) = PB53
        Patch.myPics(12, 2) = PB54
        Patch.myPics(13, 2) = PB55
        Patch.myPics(14, 2) = PB56
        Patch.myPics(15, 2) = PB57
        Patch.myPics(16, 2) = PB58
        Patch.myPics(17, 2) = PB59
        Patch.myPics(18, 2) = PB60

        Patch.myPics(0, 3) = PB61
        Patch.myPics(1, 3) = PB62
        Patch.myPics(2, 3) = PB63
        Patch.myPics(3, 3) = PB64
        Patch.myPics(4, 3) = PB65
        Patch.myPics(5, 3) = PB66
        Patch.myPics(6, 3) = PB67
        Patch.myPics(7, 3) = PB68
        Patch.myPics(8, 3) = PB69
        Patch.myPics(9, 3) = PB70
        Patch.myPics(10, 3) = PB71
        Patch.myPics(11, 3) = PB72
        Patch.myPics(12, 3) = PB73
        Patch.myPics(13, 3) = PB74
        Patch.myPics(14, 3) = PB75
        Patch.myPics(15, 3) = PB76
        Patch.myPics(16, 3) = PB77
        Patch.myPics(17, 3) = PB78

        Patch.myPics(0, 4) = PB79
        Patch.myPics(1, 4) = PB80
        Patch.myPics(2, 4) = PB81
        Patch.myPics(3, 4) = PB82
        Patch.myPics(4, 4) = PB83
        Patch.myPics(5, 4) = PB84
        Patch.myPics(6, 4) = PB85
        Patch.myPics(7, 4) = PB86
        Patch.myPics(8, 4) = PB87
        Patch.myPics(9, 4) = PB88
        Patch.myPics(10, 4) = PB89
        Patch.myPics(11, 4) = PB90
        Patch.myPics(12, 4) = PB91
        Patch.myPics(13, 4) = PB92
        Patch.myPics(14, 4) = PB93
        Patch.myPics(15, 4) = PB94
        Patch.myPics(16, 4) = PB95

        Patch.myPics(0, 5) = PB96
        Patch.myPics(1, 5) = PB97
        Patch.myPics(2, 5) = PB98
        Patch.myPics(3, 5) = PB99
        Patch.myPics(4, 5) = PB100
        Patch.myPics(5, 5) = PB101
        Patch.myPics(6, 5) = PB102
        Patch.myPics(7, 5) = PB103
        Patch.myPics(8, 5) = PB104
        Patch.myPics(9, 5) = PB105
        Patch.myPics(10, 5) = PB106
        Patch.myPics(11, 5) = PB107
        Patch.myPics(12, 5) = PB108
        Patch.myPics(13, 5) = PB109
        Patch.myPics(14, 5) = PB110
        Patch.myPics(15, 5) = PB111

        Patch.myPics(0, 6) = PB112
        Patch.myPics(1, 6) = PB113
        Patch.myPics(2, 6) = PB114
        Patch.myPics(3, 6) = PB115
        Patch.myPics(4, 6) = PB116
        Patch.myPics(5, 6) = PB117
        Patch.myPics(6, 6) = PB118
        Patch.myPics(7, 6) = PB119
        Patch.myPics(8, 6) = PB120
        Patch.myPics(9, 6) = PB121
        Patch.myPics(10, 6) = PB122
        Patch.myPics(11, 6) = PB123
        Patch.myPics(12, 6) = PB124
        Patch.myPics(13, 6) = PB125
        Patch.myPics(14, 6) = PB126

        Patch.myPics(0, 7) = PB127
        Patch.myPics(1, 7) = PB128
        Patch.myPics(2, 7) = PB129
        Patch.myPics(3, 7) = PB130
        Patch.myPics(4, 7) = PB131
        Patch.myPics(5, 7) = PB132
        Patch.myPics(6, 7) = PB133
        Patch.myPics(7, 7) = PB134
        Patch.myPics(8, 7) = PB135
        Patch.myPics(9, 7) = PB136
        Patch.myPics(10, 7) = PB137
        Patch.myPics(11, 7) = PB138
        Patch.myPics(12, 7) = PB139
        Patch.myPics(13, 7) = PB140

        Patch.myPics(0, 8) = PB141
        Patch.myPics(1, 8) = PB142
        Patch.myPics(2, 8) = PB143
        Patch.myPics(3, 8) = PB144
        Patch.myPics(4, 8) = PB145
        Patch.myPics(5, 8) = PB146
        Patch.myPics(6, 8) = PB147
        Patch.myPics(7, 8) = PB148
        Patch.myPics(8, 8) = PB149
        Patch.myPics(9, 8) = PB150
        Patch.myPics(10, 8) = PB151
        Patch.myPics(11, 8) = PB152
        Patch.myPics(12, 8) = PB153

        Patch.myPics(0, 9) = PB154
        Patch.myPics(1, 9) = PB155
        Patch.myPics(2, 9) = PB156
        Patch.myPics(3, 9) = PB157
        Patch.myPics(4, 9) = PB158
        Patch.myPics(5, 9) = PB159
        Patch.myPics(6, 9) = PB160
        Patch.myPics(7, 9) = PB161
        Patch.myPics(8, 9) = PB162
        Patch.myPics(9, 9) = PB163
        Patch.myPics(10, 9) = PB164
        Patch.myPics(11, 9) = PB165

        Patch.myPics(0, 10) = PB166
        Patch.myPics(1, 10) = PB167
        Patch.myPics(2, 10) = PB168
        Patch.myPics(3, 10) = PB169
        Patch.myPics(4, 10) = PB170
        Patch.myPics(5, 10) = PB171
        Patch.myPics(6, 10) = PB172
        Patch.myPics(7, 10) = PB173
        Patch.myPics(8, 10) = PB174
        Patch.myPics(9, 10) = PB175
        Patch.myPics(10, 10) = PB176

        Patch.myPics(0, 11) = PB177
        Patch.myPics(1, 11) = PB178
        Patch.myPics(2, 11) = PB179
        Patch.myPics(3, 11) = PB180
        Patch.myPics(4, 11) = PB181
        Patch.myPics(5, 11) = PB182
        Patch.myPics(6, 11) = PB183
        Patch.myPics(7, 11) = PB184
        Patch.myPics(8, 11) = PB185
        Patch.myPics(9, 11) = PB186

        Patch.myPics(0, 12) = PB187
        Patch.myPics(1, 12) = PB188
        Patch.myPics(2, 12) = PB189
        Patch.myPics(3, 12) = PB190
        Patch.myPics(4, 12) = PB191
        Patch.myPics(5, 12) = PB192
        Patch.myPics(6, 12) = PB193
        Patch.myPics(7, 12) = PB194
        Patch.myPics(8, 12) = PB195


        Patch.myPics(0, 13) = PB196
        Patch.myPics(1, 13) = PB197
        Patch.myPics(2, 13) = PB198
        Patch.myPics(3, 13) = PB199
        Patch.myPics(4, 13) = PB200
        Patch.myPics(5, 13) = PB201
        Patch.myPics(6, 13) = PB202
        Patch.myPics(7, 13) = PB203

        Patch.myPics(0, 14) = PB204
        Patch.myPics(1, 14) = PB205
        Patch.myPics(2, 14) = PB206
        Patch.myPics(3, 14) = PB207
        Patch.myPics(4, 14) = PB208
        Patch.myPics(5, 14) = PB209
        Patch.myPics(6, 14) = PB210

        Patch.myPics(0, 15) = PB211
        Patch.myPics(1, 15) = PB212
        Patch.myPics(2, 15) = PB213
        Patch.myPics(3, 15) = PB214
        Patch.myPics(4, 15) = PB215
        Patch.myPics(5, 15) = PB216

        Patch.myPics(0, 16) = PB217
        Patch.myPics(1, 16) = PB218
        Patch.myPics(2, 16) = PB219
        Patch.myPics(3, 16) = PB220
        Patch.myPics(4, 16) = PB221

        Patch.myPics(0, 17) = PB222
        Patch.myPics(1, 17) = PB223
        Patch.myPics(2, 17) = PB224
        Patch.myPics(3, 17) = PB225

        Patch.myPics(0, 18) = PB226
        Patch.myPics(1, 18) = PB227
        Patch.myPics(2, 18) = PB228

        Patch.myPics(0, 19) = PB229
        Patch.myPics(1, 19) = PB230

        Patch.myPics(0, 20) = PB231

        'Attribuisci evento "Click" e nome a quadrato
        For i As Integer = 0 To 20
            For j As Integer = 0 To 20
                If Patch.myPics(i, j) IsNot Nothing Then
                    ' The name encodes the indices as "column-row", e.g. "3-17"; Patch_Click
                    ' parses this format back, so both must change together.
                    Patch.myPics(i, j).Name = i & "-" & j
                    ' All boxes share one handler, which tells them apart only by the name set
                    ' above.
                    AddHandler Patch.myPics(i, j).Click, AddressOf Patch_Click
                End If
            Next
        Next

        'Imposta quadrati su form
        Call ImpostaCaselle()

        'Imposta etichette pigmenti
        lblPigm1.Text = Pigm1
        lblPigm2.Text = Pigm2
        lblPigm3.Text = Pigm3
        lblPigm4.Text = Pigm4

        INIZIO = True

        ' Selects the first observer and the fifth illuminant entry (index 4); Items(4) throws if
        ' the list has fewer than five entries.
        ComboBoxOsservatore.SelectedItem = ComboBoxOsservatore.Items(0)
        cmbIlluminant.SelectedItem = cmbIlluminant.Items(4)

    End Sub
#End Region


#Region "Next Azioni"

    ''' <summary>
    ''' Places each box on a grid of Larghezza by Altezza cells: x grows with the column, y shrinks
    ''' with the row, and each column's baseline sits 11 pixels higher than the one before.
    ''' </summary>
    Sub ImpostaCaselle()

        Dim i, j, posx, posy As Integer
        ' Declared As Object, so the arithmetic is late-bound; after the subtraction of 11.0 maxFO
        ' holds a Double, and the sums are converted back to Integer when stored in posx and posy.
        Dim minFO As Object = 20
        Dim maxFO As Object = 470

        'Imposta quadrati su form
        For i = 0 To 20
            For j = 0 To 20

                If Patch.myPics(i, j) IsNot Nothing Then

                    'Imposta la proprieta' del picture box in base al ZOOM impostato
                    Patch.myPics(i, j).Width = Larghezza
                    Patch.myPics(i, j).Height = Altezza

                    posx = minFO + (i * Larghezza)
                    ' Rows stack upward from the column's baseline, so row 0 is lowest on screen.
                    posy = maxFO - (j * Altezza)

                    Patch.myPics(i, j).Location = New System.Drawing.Point(posx, posy)

                End If

            Next

            ' Example with Altezza 20: column 0 puts row 0 at y 470 and row 1 at 450; column 1
            ' puts row 0 at 459 and row 1 at 439.
            maxFO = maxFO - 11.0

        Next

    End Sub

    ''' <summary>
    ''' Recomputes every mixture and repaints the grid; the arrays from KMSMixture are indexed (row,
    ''' column), the reverse of Patch, hence the swapped indices below.
    ''' </summary>
    Sub ColoraQuadrati()

        Dim KMS4Mix As KMSMixture.struct_KMSMix4
        Dim i, j As Integer
        Dim RW As ReferenceWhite.struct_ReferenceWhite
        Dim Correct As Boolean

        ProgressBar1.Visible = True
        ProgressBar1.Value = 0

        'Componente speculare
        Dim NewComp As Integer
        ' The scroll bar value set by SBPigm4_Scroll is passed to the mixture calculation as
        ' NewComp.
        NewComp = SBPigm4.Value

        ' Correct mirrors the checkbox and is passed to the mixture calculation together with the
        ' refractive index.
        If CBComponenteSpeculare.Checked = True Then
            Correct = True
        Else
            Correct = False

        End If

        'Indice di rifrazione
        Dim IndiceRifrazione As Double
        ' CDbl throws if the text is not a number in the current culture's format; the value is
        ' narrowed to Single in the call below.
        IndiceRifrazione = CDbl(txtIndiceRifrazione.Text)

        ProgressBar1.Value = 10

        ' The reference white is used only for its display color, which the faked cells take on
        ' through PanelColori.
        RW = ReferenceWhite.ReferenceWhite(ComboBoxOsservatore.Text, cmbIlluminant.Text)
        KMS4Mix = KMSMixture.GetKMS4PigmentsMixture(ComboBoxOsservatore.Text, cmbIlluminant.Text, Pigm1, Pigm2, Pigm3, Pigm4, NewComp, Correct, CSng(IndiceRifrazione))

        PanelColori.BackColor = RW.ColorRW
        ProgressBar1.Value = 20

        ProgressBar1.Value = 30

        For i = 0 To 20

            ' Set on every pass, so the bar shows only the fixed steps 10, 20, 30, 60 and 100.
            ProgressBar1.Value = 60

            'colora quadrati
            Dim RegionaCruda, RegionaCotta As Integer

            RegionaCruda = 20 - (i + 1)
            ' Row j runs from 0 to Altezza - i - 2, so the rows filled in column i depend on
            ' Altezza, the same value used as box height; e.g. Altezza 22 gives rows 0 to 20 - i,
            ' matching the triangle built in Load.
            RegionaCotta = Altezza - (i + 1)

            For j = 0 To RegionaCotta - 1

                ' Cells flagged in FakedIM are painted with the reference-white color, given a
                ' border and made unselectable; the others show the mixture color and can be
                ' clicked.
                If KMS4Mix.FakedIM(j, i) = True Then
                    Patch.myPics(i, j).BackColor = PanelColori.BackColor
                    Patch.myPics(i, j).BorderStyle = BorderStyle.FixedSingle
                    Patch.NR(i, j) = False

                Else
                    Patch.myPics(i, j).BackColor = KMS4Mix.ColorIM(j, i)
                    Patch.myPics(i, j).BorderStyle = BorderStyle.None
                    Patch.NR(i, j) = True  'Questo oggetto è selezionabile
                    Patch.myPics(i, j).Cursor = Cursors.Hand

                End If

                ' XYZ and concentrations are copied for faked cells too, but ShowPatch is reached
                ' only for cells with NR True.
                Patch.XYZv(i, j) = KMS4Mix.XYZIM(j, i)
                Patch.I1Conc(i, j) = KMS4Mix.I1Conc(j, i)
                Patch.I2Conc(i, j) = KMS4Mix.I2Conc(j, i)
                Patch.I3Conc(i, j) = KMS4Mix.I3Conc(j, i)
                Patch.I4Conc(i, j) = KMS4Mix.I4Conc(j, i)
            Next
        Next

        ProgressBar1.Value = 100
        ProgressBar1.Visible = False

    End Sub

#End Region


#Region "BUTTON 1 Click"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click recomputes the whole grid with the current observer, illuminant, scroll
        ' value, checkbox and refractive index.
        Call ColoraQuadrati()
    End Sub

#End Region

#Region "Componente Speculare scroll"

    Private Sub SBPigm4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBPigm4.Scroll
        ' The Integer value is converted implicitly to text; the same value is read again as
        ' NewComp when ColoraQuadrati runs.
        lblPercPigm.Text = SBPigm4.Value
    End Sub

#End Region


    ''' <summary>
    ''' Recovers the column and row from the name set in Load; e.g. "12-3" reads "1", "2", "-" with
    ''' i ending at 3, sY "12-" is cut to "12" so Cx is 12, and the characters from index 3 on give
    ''' Rx 3.
    ''' </summary>
    Private Sub Patch_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        'at entry, sender is the PictureBox clicked
        Dim ClickedPic As PictureBox = sender
        Dim s As String
        Dim sX, sY, sTemp As String                       'Will store intermediary substring values
        Dim lenS, Cx, Rx, i As Integer

        'ClickedPic.Name contains Cx and Rx plus - : "Cx" & "-" & "Rx"
        s = ClickedPic.Name

        'calculate length of s
        lenS = s.Length

        'Initialize sX and sY and sTemp (intermediary)
        sX = ""
        sY = ""
        sTemp = ""

        'locate "-" between 1st and 2nd number
        'and build up sY gradually by adding found substrings
        'search for "-", if not located yet
        i = 0
        ' Stops after the first "-"; a name without one would make Substring throw once i passes
        ' the end, but every box named in Load contains one.
        Do While sTemp <> "-"

            'get substring (element i of array = character i of s)
            sTemp = s.Substring(i, 1)

            'add located substring to sY
            sY = sY + sTemp

            'increase pointer i
            i = i + 1

        Loop

        'Now, sY = Cx & "-" at end of the Do While loop
        'remove end character (= "-" is the last character of sY)
        sY = sY.Substring(0, (i - 1))

        'Now, sY = Cx
        'Convert sY to Cx
        Cx = CInt(sY)

        'Get Substring for Rx part
        'Number of characters for sX is Len(s) - Len(sY) - Len("-")
        For j As Integer = i To lenS - 1
            'get substring (element j of array = character j of s)
            sX = sX + s.Substring(j, 1)
        Next

        'Now, sX = Rx
        'Convert sX to Rx
        Rx = CInt(sX)



        'If the patch is selectable then start procedure, otherwise don't do anything.
        If Patch.NR(Cx, Rx) = True Then
            ' Cells that are faked, or not yet colored because ColoraQuadrati has not run, have NR
            ' False and are ignored.
            Call ShowPatch(Cx, Rx)
        End If

    End Sub

    ''' <summary>
    ''' Opens a new frmColor on every call, showing the cell's XYZ value under the current observer
    ''' and illuminant together with the four pigment names and their percentages.
    ''' </summary>
    Private Sub ShowPatch(ByVal i As Integer, ByVal j As Integer)

        'Call Patch class element
        Dim XYZv As ColorSpace.struct_XYZ = Patch.XYZv(i, j)

        'Call Form and set controls
        'Set New instance for form frmColor(showing the xy chromaticity diagram)
        Dim myFrmColor = New frmColor()

        ' CInt rounds half to even, so a concentration of 0.125 gives 12.5 and shows as 12.
        Dim Pigm1Conc As Integer = CInt(Patch.I1Conc(i, j) * 100)
        Dim Pigm2Conc As Integer = CInt(Patch.I2Conc(i, j) * 100)
        Dim Pigm3Conc As Integer = CInt(Patch.I3Conc(i, j) * 100)
        Dim Pigm4Conc As Integer = CInt(Patch.I4Conc(i, j) * 100)

        'Set variable ShowXYZ to True to load value into the class variable ShowXYZ
        myFrmColor.ShowXYZ = True
        ' All four display flags are set on the new form before InitializefrmColor and WriteKMS4
        ' are called.
        myFrmColor.ShowLABLUV = True
        myFrmColor.Showuv = True
        myFrmColor.ShowLightSource = True

        'call the default settings for frmColor
        myFrmColor.InitializefrmColor(ComboBoxOsservatore.Text, cmbIlluminant.Text, XYZv)
        myFrmColor.WriteKMS4(Pigm1, Pigm1Conc, Pigm2, Pigm2Conc, Pigm3, Pigm3Conc, Pigm4, Pigm4Conc)

        'Show the defined form on screen
        myFrmColor.Show()

    End Sub

#Region "ButtonOK"

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Closes only this form; any frmColor windows opened by ShowPatch are separate instances.
        Me.Close()
    End Sub

#End Region

End Class
