''' <summary>
''' Measures a monitor's gamma for the red, green, blue and white channels by visual matching: the
''' user moves the slider until the solid box PBPiena looks as bright as the line pattern in
''' PBMezza, then records the match. Each recorded step n stores a target luminance of 1/2^n in Lv
''' and the slider level over 255 in En, and the matched colour becomes the background of the next
''' pattern. ButtonGamma fits the selected channel's gamma from those pairs by least squares, shows
''' the graph form and resets the steps through RadioButton_CheckedChanged, which every colour
''' change also calls. The four gammas can then be saved or passed to the test form, while a timer
''' keeps redrawing the pattern with alternating line parity.
''' </summary>
Public Class frmGammaEvaluation

    '********************************************************************************************
    '*                                 VARIABILI DI MODULO                                      *
    '********************************************************************************************
    Dim LATO As Integer         'lato di una casella
    ''' <summary>
    ''' Index of the next free slot in Lv and En; it is 1 after a reset because slot 0 holds the
    ''' full-brightness reference, so k recorded matches leave it at k+1.
    ''' </summary>
    Dim nPassi As Integer       'numero di passi
    ''' <summary>
    ''' Also the index into Gamma, Gain and Offset for the channel being measured.
    ''' </summary>
    Dim Fosforo As Integer      'colore selezionato: 0=Rosso, 1=Verde, 2=Blu, 3=Bianco
    ''' <summary>
    ''' Slots 0 to 20: slot 0 is the reference value 1, and after a reset every later slot is 0
    ''' until a match fills it.
    ''' </summary>
    Friend Lv(20) As Single     'luminanze delle caselle (0 a 1)
    Friend En(20) As Single     'normalized luminosity levels (0 a 1)
    Friend Gamma(4) As Single   'gamma per Rosso Verde Blu e Bianco
    Friend Gain(4) As Single    'Gain per Rosso Verde Blu e Bianco
    Friend Offset(4) As Single  'Offset per Rosso Verde Blu e Bianco
    Friend X(20) As Single      'ascisse grafico
    Friend Y(20) As Single      'ordinate grafico
    Private OffBmpMezza As Bitmap
    Private OffGraphMezza As Graphics
    ''' <summary>
    ''' Background of the comparison pattern: the full selected colour after a reset, then the
    ''' colour of the last recorded match.
    ''' </summary>
    Dim BGC As Color
    Dim penNera As Pen 'infine penna nera
    ''' <summary>
    ''' Even is the parity of the line pattern passed to GammaLines, flipped on every timer tick.
    ''' </summary>
    Dim INIZIO, Even As Boolean
    Dim VR As Integer 'vertical refresh
    '********************************************************************************************
    '*                     INIZIALIZZAZIONE DEL FORM, DISEGNO DELLE CASELLE                     *
    '********************************************************************************************
    Private Sub frmGammaEvaluation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        Me.ShowIcon = False
        InizializzaTabella()

        'assegna il refresh verticale del monitor
        VR = f.CurrentSettings.VerticalRefresh

        'assegna il massimo alla scroll bar
        SBLuminosita.Maximum += SBLuminosita.LargeChange - 1

        'inizializzazioni
        Lv(0) = 1
        En(0) = 1
        nPassi = 1
        Fosforo = 0

        penNera = New Pen(Color.Black)  'penna per disegnare la linea esterna

        BGC = Color.FromArgb(255, 0, 0)     'colore iniziale: Rosso
        PBPiena.BackColor = BGC
        PBMezza.BackColor = BGC
        AddHandler Me.PBMezza.Paint, AddressOf PBMezza_Paint

        Even = True
        INIZIO = True
        ' Sets Fosforo, BGC and PBPiena from whichever colour radio button is checked and clears
        ' all steps.
        RadioButton_CheckedChanged(Me, e)

        ' A Windows scroll bar lets the user reach only Maximum - LargeChange + 1, which is why
        ' Maximum was raised by LargeChange - 1 above; setting the value in code raises no Scroll
        ' event, so PBPiena keeps the colour set by RadioButton_CheckedChanged.
        SBLuminosita.Value = 255

        ' Builds the first pattern the same way DisegnaMezza does; the bitmap is kept so
        ' PBMezza_Paint can redraw it.
        OffBmpMezza = New Bitmap(PBMezza.Width, PBMezza.Height)
        OffBmpMezza = Global.CVC.BMPGraphics.GammaLines(OffBmpMezza, Color.Black, Even)
        OffGraphMezza = PBMezza.CreateGraphics
        OffGraphMezza.Clear(BGC)
        OffGraphMezza.DrawImage(OffBmpMezza, 0, 0)

    End Sub

    ''' <summary>
    ''' Loads each channel's starting gamma from the stored settings, gives all four channels the
    ''' white gain and offset, and fills ListViewRisultati with one row per channel in the order
    ''' red, green, blue, white, matching the array indexes.
    ''' </summary>
    Private Sub InizializzaTabella()
        Dim i As Integer
        Gamma(0) = f.Gamma.GammaR
        Gamma(1) = f.Gamma.GammaG
        Gamma(2) = f.Gamma.GammaB
        Gamma(3) = f.Gamma.GammaW

        For i = 0 To 3
            Gain(i) = f.Gain.GainW
            Offset(i) = f.Offset.OffsetW
        Next
        ListViewRisultati.Items.Clear()
        Dim item As New ListViewItem
        item.Text = "Red"
        item.ForeColor = Color.Red
        item.SubItems.Add(Gamma(0))
        item.SubItems.Add(Gain(0))
        item.SubItems.Add(Offset(0))
        ListViewRisultati.Items.Add(item)

        item = New ListViewItem
        item.Text = "Green"
        item.ForeColor = Color.Green
        item.SubItems.Add(Gamma(1))
        item.SubItems.Add(Gain(1))
        item.SubItems.Add(Offset(1))
        ListViewRisultati.Items.Add(item)
        item = New ListViewItem


        item.Text = "Blue"
        item.ForeColor = Color.Blue
        item.SubItems.Add(Gamma(2))
        item.SubItems.Add(Gain(2))
        item.SubItems.Add(Offset(2))
        ListViewRisultati.Items.Add(item)


        item = New ListViewItem
        item.Text = "White"
        item.SubItems.Add(Gamma(3))
        item.SubItems.Add(Gain(3))
        item.SubItems.Add(Offset(3))
        ListViewRisultati.Items.Add(item)
        ListViewRisultati.View = View.Details
    End Sub

    '********************************************************************************************
    '*              GESTIONE DELL'EVENTO CLICK DEL BOTTONE PROSSIMO PASSO                       *
    '********************************************************************************************
    Private Sub ButtonProssimoPasso_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ButtonProssimoPasso.Click

        'se sono stati eseguiti tutti i passi esce senza fare nulla
        If nPassi >= Lv.Length - 1 Then
            ' Slot 20 is never filled here, so at most 19 matches are recorded and ButtonGamma can
            ' still write its zero closing point at index N.
            MessageBox.Show("No more comparisons are allowed", "Error", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
            Exit Sub
        End If
        ' P is 2^nPassi, so the target luminance halves at each step: 0.5 on step 1, 0.25 on step
        ' 2. Example: a match at slider 186 on step 1 stores Lv(1)=0.5 and En(1)=186/255≈0.729.
        Dim P As Integer = 2 ^ (nPassi)
        Dim Lx As Single
        Lx = 1 / P
        Dim Ln As Single
        Ln = SBLuminosita.Value / 255
        Lv(nPassi) = 1 / P
        En(nPassi) = Ln
        nPassi += 1
        ' The colour just matched becomes the pattern background, so the next comparison is made
        ' against this level rather than against full brightness.
        BGC = PBPiena.BackColor
        DisegnaMezza()
    End Sub

    Private Sub ButtonGamma_Click(ByVal sender As Object, ByVal ee As System.EventArgs) Handles ButtonGamma.Click
        'crea una nuova form per la visualizzazione grafica
        Dim frmX As New frmGammaGraphic

        Dim N As Integer = nPassi

        ' N includes the reference slot, so N < 3 means fewer than two recorded matches.
        Select Case N
            Case Is < 3
                MessageBox.Show("Not enough matchings!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Refresh()
            Case Else

                'assegna i valori di x e y
                Lv(0) = 1
                En(0) = 1
                ' Slot N, one past the last match, becomes a zero point; it and slot 0 are left
                ' out of the fit below but are copied to the graph form.
                Lv(N) = 0
                En(N) = 0
                Dim i As Integer
                'calcolo y e x
                For i = 1 To N - 1
                    ' Y is -ln of the relative target luminance and X is -ln of the gain-adjusted
                    ' relative level; with gain 1 the step-1 example gives Y=-ln 0.5≈0.693 and
                    ' X=-ln 0.729≈0.316.
                    Y(i) = -Math.Log(Lv(i) / Lv(0))
                    X(i) = -Math.Log(Gain(Fosforo) * ((En(i) / En(0)) - 1) + 1)
                    ' A negative log argument gives NaN, which becomes 1, and a zero argument
                    ' gives +infinity, which is clamped to Single.MaxValue, so every point
                    ' entering the sums is finite.
                    If Single.IsNaN(X(i)) Then
                        X(i) = 1
                    ElseIf Single.IsNegativeInfinity(X(i)) Then
                        X(i) = Single.MinValue
                    ElseIf Single.IsPositiveInfinity(X(i)) Then
                        X(i) = Single.MaxValue
                    End If

                    If Single.IsNaN(Y(i)) Then
                        Y(i) = 1
                    ElseIf Single.IsNegativeInfinity(Y(i)) Then
                        Y(i) = Single.MinValue
                    ElseIf Single.IsPositiveInfinity(Y(i)) Then
                        Y(i) = Single.MaxValue
                    End If
                Next

                Y(N) = 0
                X(N) = 0

                'calcolo del Gamma con il metodo dei minimi quadrati
                'Calcolo del Gamma
                Dim NumAcc, DenAcc As Double
                ' Least-squares slope of a line through the origin: Gamma = Σ(X·Y) / Σ(X²) over
                ' points 1 to N-1. The Double accumulators keep Single.MaxValue squared finite.
                ' With only the example point, the slope is 0.693/0.316≈2.19. If every X is 0,
                ' DenAcc stays 0 and the quotient is not finite.
                NumAcc = 0
                DenAcc = 0
                For i = 1 To N - 1
                    NumAcc += Y(i) * X(i)
                    DenAcc += X(i) * X(i)

                Next
                Gamma(Fosforo) = NumAcc / DenAcc
                Gamma(Fosforo) = Math.Round(Gamma(Fosforo), 2)
                ' The graph is shown modally before the table is rebuilt, and only the selected
                ' channel's gamma has changed.
                VisualizzaGrafico()
                ListViewRisultati.Items.Clear()
                Dim item As ListViewItem
                item = New ListViewItem
                item.Text = "Red"
                item.ForeColor = Color.Red
                item.SubItems.Add(Gamma(0))
                item.SubItems.Add(Gain(0))
                item.SubItems.Add(Offset(0))

                ListViewRisultati.Items.Add(item)
                item = New ListViewItem

                item.Text = "Green"
                item.ForeColor = Color.Green
                item.SubItems.Add(Gamma(1))
                item.SubItems.Add(Gain(1))
                item.SubItems.Add(Offset(1))
                ListViewRisultati.Items.Add(item)

                item = New ListViewItem
                item.Text = "Blue"
                item.ForeColor = Color.Blue
                item.SubItems.Add(Gamma(2))
                item.SubItems.Add(Gain(2))
                item.SubItems.Add(Offset(2))
                ListViewRisultati.Items.Add(item)

                item = New ListViewItem
                item.Text = "White"
                item.SubItems.Add(Gamma(3))
                item.SubItems.Add(Gain(3))
                item.SubItems.Add(Offset(3))
                ListViewRisultati.Items.Add(item)
                ListViewRisultati.View = View.Details
                ' Clears the steps and restores full brightness, so another channel can be
                ' measured while earlier results stay in Gamma.
                RadioButton_CheckedChanged(sender, ee)

                'nel caso in cui venga aperta la finestra dei gamma 
                ButtonGammaCalcolato.Visible = True

                'label che informa dell'ultima variazione avvenuta
                lblMod.Visible = False
        End Select

    End Sub

    ''' <summary>
    ''' Copies the channel index, the step count, all four channels' settings and all 21 Lv/En
    ''' slots, including the zero closing point, into a new graph form, shows it modally and
    ''' disposes of it after it closes.
    ''' </summary>
    Private Sub VisualizzaGrafico()
        'crea una nuova form per la visualizzazione grafica
        Dim frmX As New frmGammaGraphic
        'Passa valori alla form per il modulo
        frmX.FosforoG = Fosforo
        frmX.nPassiG = nPassi
        Dim j As Integer
        For j = 0 To 3
            frmX.GammaG(j) = Gamma(j)
            frmX.GainG(j) = Gain(j)
            frmX.OffsetG(j) = Offset(j)
        Next
        For j = 0 To 20
            frmX.LvG(j) = Lv(j)
            frmX.EnG(j) = En(j)
        Next
        frmX.ShowDialog()
        frmX.Dispose()

    End Sub

    Private Sub ButtonGammaCalcolato_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGammaCalcolato.Click
        ' Saves all four gammas; channels not measured in this session still hold the values
        ' loaded by InizializzaTabella. The button stays hidden until the next fit.
        WriteMonitorGamma(Gamma(0), _
            Gamma(1), Gamma(2), Gamma(3))
        'Reinizializza la form e ricarica i valori del gamma
        InitializeMonitor()
        MessageBox.Show("Gamma data saved!", "", MessageBoxButtons.OK)
        ButtonGammaCalcolato.Visible = False
    End Sub

    Private Sub ButtonShowTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowTest.Click
        Dim frmX As New frmGammaTest
        Dim i As Integer
        For i = 0 To 3
            frmX.gammat(i) = Gamma(i)
            frmX.gaint(i) = Gain(i)
            frmX.offsett(i) = Offset(i)
            ' The check runs as each channel is copied: the first zero gamma or gain shows a
            ' message and returns before the test form is shown.
            If Gamma(i) = 0 Or Gain(i) = 0 Then
                MsgBox("gamma o gain sono posti a 0", MsgBoxStyle.Information, "Errore")
                Exit Sub
            End If
        Next
        frmX.ShowDialog()
    End Sub
    '********************************************************************************************
    '*                  GESTIONE DEL CLICK DEI RADIO BUTTON COLORE                              *
    '********************************************************************************************
    Private Sub RadioButton_CheckedChanged( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles RBRosso.CheckedChanged, RBVerde.CheckedChanged, RBBlu.CheckedChanged, _
        RBBianco.CheckedChanged

        ' Switching colours raises CheckedChanged on both the cleared button and the newly set
        ' button, and each call leaves the same reset state.
        nPassi = 1
        Dim i As Integer
        For i = 1 To Lv.Length - 1
            Lv(i) = 0
            En(i) = 0
        Next
        Lv(0) = 1
        En(0) = 1

        'assegna il colore del rettangolo succesivamente alla selezione del colore
        If RBRosso.Checked Then
            Fosforo = 0
            BGC = Color.FromArgb(255, 0, 0)
            PBPiena.BackColor = BGC
        ElseIf RBVerde.Checked Then
            Fosforo = 1
            BGC = Color.FromArgb(0, 255, 0)
            PBPiena.BackColor = BGC
        ElseIf RBBlu.Checked Then
            Fosforo = 2
            BGC = Color.FromArgb(0, 0, 255)
            PBPiena.BackColor = BGC
        ElseIf RBBianco.Checked Then
            Fosforo = 3
            BGC = Color.FromArgb(255, 255, 255)
            PBPiena.BackColor = BGC
        End If

        ' Setting Value in code raises no Scroll event, so PBPiena's colour is set above and the
        ' pattern is redrawn here.
        SBLuminosita.Value = 255
        DisegnaMezza()
    End Sub
    '********************************************************************************************
    '*             GESTIONE DELLO SCORRIMENOT DELLA SCROLL BAR DI LUMINOSITA'                   *
    '********************************************************************************************
    Private Sub SBLuminosita_Scroll( _
        ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBLuminosita.Scroll

        'disegna il rettangolo pieno col colore selezionato
        If Fosforo = 0 Then
            ' Only the selected channel's component follows the slider, and white sets all three,
            ' giving grey levels.
            PBPiena.BackColor = Color.FromArgb(SBLuminosita.Value, 0, 0)
        End If
        If Fosforo = 1 Then
            PBPiena.BackColor = Color.FromArgb(0, SBLuminosita.Value, 0)
        End If
        If Fosforo = 2 Then
            PBPiena.BackColor = Color.FromArgb(0, 0, SBLuminosita.Value)
        End If
        If Fosforo = 3 Then
            PBPiena.BackColor = Color.FromArgb(SBLuminosita.Value, SBLuminosita.Value, SBLuminosita.Value)
        End If
        DisegnaMezza()
    End Sub

    '********************************************************************************************
    '*                          DISEGNO DEL RETTANGOLO BIANCO E NERO                            *
    '********************************************************************************************
    Private Sub DisegnaMezza()

        ' The previous Graphics and Bitmap are disposed before being replaced, since this runs on
        ' every timer tick and every slider movement.
        If OffGraphMezza IsNot Nothing Then OffGraphMezza.Dispose()
        If OffBmpMezza IsNot Nothing Then OffBmpMezza.Dispose()
        OffBmpMezza = New Bitmap(PBMezza.Width, PBMezza.Height)
        OffBmpMezza = Global.CVC.BMPGraphics.GammaLines(OffBmpMezza, Color.Black, Even)
        ' Draws straight to the screen; PBMezza_Paint redraws BGC and the bitmap when the control is
        ' invalidated.
        OffGraphMezza = PBMezza.CreateGraphics
        ' Clearing with BGC first lets the background show wherever the line bitmap is left
        ' transparent.
        OffGraphMezza.Clear(BGC)
        OffGraphMezza.DrawImage(OffBmpMezza, 0, 0)

    End Sub

    Private Sub PBMezza_Paint(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBMezza.Paint
        ' Skips painting until the pattern bitmap exists.
        If OffBmpMezza Is Nothing Then Exit Sub
        Dim graphM As Graphics = e.Graphics
        graphM.Clear(BGC)
        graphM.DrawImage(OffBmpMezza, 0, 0)
    End Sub

    Private Sub TimerRF_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRF.Tick
        ' Flips the line parity on each tick so the pattern alternates.
        If Even Then
            Even = False
        ElseIf Not Even Then
            Even = True
        End If

        DisegnaMezza()
        ' Disabling and re-enabling restarts the interval, so the next tick is counted from the
        ' end of this redraw.
        TimerRF.Enabled = False
        TimerRF.Enabled = True
        ' A collection is forced after each redraw, and each redraw allocates a new Bitmap and
        ' Graphics on every tick.
        System.GC.Collect()
    End Sub
End Class
