''' <summary>
''' Shows seven colours as rows of nine progressively darker shades in a 7×9 grid of picture boxes,
''' lets the user change the gaps between the boxes, and sets the form background to a chosen grey.
''' Load gathers the designer's 63 picture boxes into myPics, reads per-channel gamma from
''' CVC.Monitor.f.Gamma and calls ColoraPicturebox. Reset, Next and both gap scroll bars update the
''' gap fields and call ColoraPicturebox again to resize and recolour every box. The grey scroll bar
''' writes its value into LabelGrigio, whose TextChanged handler recolours the form and gives the
''' text the opposite grey.
''' </summary>
Public Class frmColorScales

    ''' <summary>
    ''' VB array bounds are inclusive, so this is 7 rows (one per base colour) by 9 columns (one per
    ''' shade step).
    ''' </summary>
    Private myPics(6, 8) As PictureBox
    ''' <summary>
    ''' Pixel gaps subtracted from a 70-pixel cell; only the box size changes, so a larger value
    ''' leaves more empty space around boxes whose positions stay fixed.
    ''' </summary>
    Private separazioneOrizzontale, separazioneVerticale As Integer
    ''' <summary>
    ''' Selects the preset ButtonNext applies on its next click; it cycles 1, 2, 3, 0.
    ''' </summary>
    Private contatoreNext As Integer
    ''' <summary>
    ''' These fields are assigned only at load, so every recolouring uses the gamma read then.
    ''' </summary>
    Private GammaR, GammaG, GammaB As Double

    Private Sub frmColorScales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' CVC objects ONLY: Startup of the application

        CVC.Monitor.AdjustForm(Me) ' Correct the window scale and size
        Me.ShowIcon = False        ' Remove the CVC icon

        ' END CVC 

        myPics(0, 0) = PictureBox1
        myPics(0, 1) = PictureBox2
        myPics(0, 2) = PictureBox3
        myPics(0, 3) = PictureBox4
        myPics(0, 4) = PictureBox5
        myPics(0, 5) = PictureBox6
        myPics(0, 6) = PictureBox7
        myPics(0, 7) = PictureBox8
        myPics(0, 8) = PictureBox9
        myPics(1, 0) = PictureBox10
        myPics(1, 1) = PictureBox11
        myPics(1, 2) = PictureBox12
        myPics(1, 3) = PictureBox13
        myPics(1, 4) = PictureBox14
        myPics(1, 5) = PictureBox15
        myPics(1, 6) = PictureBox16
        myPics(1, 7) = PictureBox17
        myPics(1, 8) = PictureBox18
        myPics(2, 0) = PictureBox19
        myPics(2, 1) = PictureBox20
        myPics(2, 2) = PictureBox21
        myPics(2, 3) = PictureBox22
        myPics(2, 4) = PictureBox23
        myPics(2, 5) = PictureBox24
        myPics(2, 6) = PictureBox25
        myPics(2, 7) = PictureBox26
        myPics(2, 8) = PictureBox27
        myPics(3, 0) = PictureBox28
        myPics(3, 1) = PictureBox29
        myPics(3, 2) = PictureBox30
        myPics(3, 3) = PictureBox31
        myPics(3, 4) = PictureBox32
        myPics(3, 5) = PictureBox33
        myPics(3, 6) = PictureBox34
        myPics(3, 7) = PictureBox35
        myPics(3, 8) = PictureBox36
        myPics(4, 0) = PictureBox37
        myPics(4, 1) = PictureBox38
        myPics(4, 2) = PictureBox39
        myPics(4, 3) = PictureBox40
        myPics(4, 4) = PictureBox41
        myPics(4, 5) = PictureBox42
        myPics(4, 6) = PictureBox43
        myPics(4, 7) = PictureBox44
        myPics(4, 8) = PictureBox45
        myPics(5, 0) = PictureBox46
        myPics(5, 1) = PictureBox47
        myPics(5, 2) = PictureBox48
        myPics(5, 3) = PictureBox49
        myPics(5, 4) = PictureBox50
        myPics(5, 5) = PictureBox51
        myPics(5, 6) = PictureBox52
        myPics(5, 7) = PictureBox53
        myPics(5, 8) = PictureBox54
        myPics(6, 0) = PictureBox55
        myPics(6, 1) = PictureBox56
        myPics(6, 2) = PictureBox57
        myPics(6, 3) = PictureBox58
        myPics(6, 4) = PictureBox59
        myPics(6, 5) = PictureBox60
        myPics(6, 6) = PictureBox61
        myPics(6, 7) = PictureBox62
        myPics(6, 8) = PictureBox63

        ' Starting at 1 makes the first Next click apply the 0/0 preset.
        contatoreNext = 1
        separazioneOrizzontale = 5
        separazioneVerticale = 5
        GammaR = CVC.Monitor.f.Gamma.GammaR
        GammaG = CVC.Monitor.f.Gamma.GammaG
        GammaB = CVC.Monitor.f.Gamma.GammaB
        ' Setting Value in code does not raise Scroll, so the handler is called directly to colour
        ' the form for grey 0: black background, white text.
        ColoraPicturebox()
        ScrollBarGrigio.Value = 0
        LabelGrigio_TextChanged(sender, e)
    End Sub

    Private Sub ColoraPicturebox()

        Dim Cont1, Cont2, Rosso, Verde, Blu, TonoR, TonoG, TonoB As Integer
        Dim Dimensioni As Size

        For Cont1 = 0 To 6
            For Cont2 = 0 To 8
                ' Gap 5 gives 65×65 boxes, gap 0 gives 70×70, gap 10 gives 60×60.
                Dimensioni.Height = 70 - separazioneVerticale
                Dimensioni.Width = 70 - separazioneOrizzontale
                myPics(Cont1, Cont2).Size = Dimensioni
            Next Cont2
        Next Cont1

        ' Row colours in order: red, yellow, green, cyan, blue, magenta, white.
        For Cont1 = 0 To 6

            If Cont1 = 0 Then
                Rosso = 255            '<-- il massimo   di rosso e' 255
                Verde = 0              '<-- il massimo   di verde e' 255
                Blu = 0                '<-- il massimo   di blu e' 255
            End If

            If Cont1 = 1 Then
                Rosso = 255            '<-- il massimo   di rosso e' 255
                Verde = 255              '<-- il massimo   di verde e' 255
                Blu = 0                '<-- il massimo   di blu e' 255
            End If

            If Cont1 = 2 Then
                Rosso = 0            '<-- il massimo   di rosso e' 255
                Verde = 255              '<-- il massimo   di verde e' 255
                Blu = 0                '<-- il massimo   di blu e' 255
            End If

            If Cont1 = 3 Then
                Rosso = 0            '<-- il massimo   di rosso e' 255
                Verde = 255              '<-- il massimo   di verde e' 255
                Blu = 255                '<-- il massimo   di blu e' 255
            End If

            If Cont1 = 4 Then
                Rosso = 0            '<-- il massimo   di rosso e' 255
                Verde = 0              '<-- il massimo   di verde e' 255
                Blu = 255                '<-- il massimo   di blu e' 255
            End If

            If Cont1 = 5 Then
                Rosso = 255            '<-- il massimo   di rosso e' 255
                Verde = 0              '<-- il massimo   di verde e' 255
                Blu = 255                '<-- il massimo   di blu e' 255
            End If

            If Cont1 = 6 Then
                Rosso = 255            '<-- il massimo   di rosso e' 255
                Verde = 255              '<-- il massimo   di verde e' 255
                Blu = 255                '<-- il massimo   di blu e' 255
            End If

            For Cont2 = 0 To 8
                ' Shade = c − c·((k+1)/12)^gamma for columns k = 0..8, so the fraction runs from
                ' 1/12 to 9/12 and never reaches black. With gamma 1 and c = 255: k = 0 gives
                ' 233.75, rounded to 234; k = 8 gives 63.75, rounded to 64. A zero channel stays
                ' 0. For a positive gamma the power lies between 0 and 1, keeping each value
                ' within 0..c as FromArgb requires.
                TonoR = CInt(Rosso - Rosso * ((Cont2 + 1) / 12) ^ GammaR)
                TonoG = CInt(Verde - Verde * ((Cont2 + 1) / 12) ^ GammaG)
                TonoB = CInt(Blu - Blu * ((Cont2 + 1) / 12) ^ GammaB)
                myPics(Cont1, Cont2).BackColor = Color.FromArgb(TonoR, TonoG, TonoB)
            Next Cont2

        Next Cont1

    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' Scroll bars and fields are set together so the bars match the gaps drawn; contatoreNext
        ' is left unchanged.
        HScrollBar1.Value = 5
        HScrollBar2.Value = 5
        separazioneOrizzontale = 5
        separazioneVerticale = 5
        ColoraPicturebox()
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click

        ' Presets (vertical, horizontal): state 0 gives 10/10, 1 gives 0/0, 2 gives 0/10, 3 gives
        ' 10/0.
        If contatoreNext = 0 Then
            separazioneVerticale = 10
            separazioneOrizzontale = 10
            contatoreNext = 1
        ElseIf contatoreNext = 1 Then
            separazioneVerticale = 0
            separazioneOrizzontale = 0
            contatoreNext = 2
        ElseIf contatoreNext = 2 Then
            separazioneVerticale = 0
            separazioneOrizzontale = 10
            contatoreNext = 3
        ElseIf contatoreNext = 3 Then
            separazioneVerticale = 10
            separazioneOrizzontale = 0
            contatoreNext = 0
        End If
        ' Redrawing after the presets applies the new gaps, but the two scroll bars keep their old
        ' positions.
        ColoraPicturebox()
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' The scroll value is used directly as the gap in pixels.
        separazioneOrizzontale = HScrollBar1.Value
        ColoraPicturebox()
    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        separazioneVerticale = HScrollBar2.Value
        ColoraPicturebox()
    End Sub

    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        ' Assigning a new text raises LabelGrigio.TextChanged, which does the recolouring.
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        Dim ColoreLabel, ColoreFormWhite As Color
        ' Value 40 gives a background of RGB(40,40,40) and text of RGB(215,215,215), so text
        ' contrasts with the background except near mid-grey, where 127 and 128 almost match.
        ColoreLabel = Color.FromArgb(ScrollBarGrigio.Value, ScrollBarGrigio.Value, ScrollBarGrigio.Value)
        ColoreFormWhite = Color.FromArgb(255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value)
        Me.BackColor = ColoreLabel
        lblHsep.ForeColor = ColoreFormWhite
        lblVsep.ForeColor = ColoreFormWhite
        LabelBG.ForeColor = ColoreFormWhite
        LabelGrigio.ForeColor = ColoreFormWhite
        ButtonNext.ForeColor = ColoreFormWhite
        ButtonReset.ForeColor = ColoreFormWhite
    End Sub

End Class
