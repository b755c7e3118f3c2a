Public Class NagelTest
    Private OffBMPYellow As Bitmap  'BackBMP for the big picture (yellow bar)
    Private OffBMPRedGreen As Bitmap  'BackBMP for the big picture (RedGreen bar)
    Private GrY As Graphics   'usefull for drawing the Yellow bar
    Private GrRG As Graphics   'usefull for drawing the RedGreen bar
    Private CCRedGreen() As Color   'colors of pure reds and greens
    Private CCYellow() As Color   'colors of saturated yellows
    Private myGrigio As Color 'background colour
    Private myOppGrigio As Color 'background opponent colour
    Private MatchR(20) As Single 'red part of the saturated yellow on the yellow background
    Private MatchG(20) As Single 'green part of the saturated yellow on the yellow background
    Private MatchK(20) As Single 'black part of the saturated yellow on the yellow background
    Private MatchY(20) As Single 'yellow part of the saturated yellow on the yellow background
    Private nMatches As Integer
    Private INIZIO As Boolean
    Private Sub NagelTest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler PBYellow.Paint, AddressOf Me.PBYellow_Paint
        AddHandler PBRedGreen.Paint, AddressOf Me.PBRedGreen_Paint
        CalculateYellowBar()
        CalculateRedGreenBar()
        ' This must be set after both colour tables exist. The label changes below raise
        ' TextChanged, and the redraw handlers read those tables.
        INIZIO = True
        SBRedGreen.Value = 25
        SBYellow.Value = 254
        lblVMatchYellow.Text = 254
        lblVMatchBlack.Text = 1
        lblHMatchGreen.Text = 25
        lblHMatchRed.Text = 230
        ' Direct calls draw both fields and fill the RGB labels even if a text change raised
        ' nothing.
        lblHMatch_TextChanged(sender, e)
        lblVMatch_TextChanged(sender, e)
        nMatches = 0
    End Sub
    ''' <summary>
    ''' The field is repainted from the back bitmap, so an invalidated box shows the last colour
    ''' again.
    ''' </summary>
    Private Sub PBYellow_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBYellow.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPYellow, 0, 0)
    End Sub
    Private Sub PBRedGreen_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBRedGreen.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(OffBMPRedGreen, 0, 0)
    End Sub

    Private Sub CalculateYellowBar()
        ' routine called to draw one of the two big pictures
        ' CalculateColorBar calculates the set of saturated colors

        Dim i As Integer
        ReDim CCYellow(255)
        OffBMPYellow = New Bitmap(PBYellow.Width, PBYellow.Height)
        For i = 0 To 255
            CCYellow(i) = Color.FromArgb(255 - i, 255 - i, 0)
        Next
    End Sub
    Private Sub CalculateRedGreenBar()
        ' routine called to draw one of the two big pictures
        ' CalculateColorBar calculates the set of saturated colors

        Dim i, GR As Integer
        ReDim CCRedGreen(255)
        Dim BL As Integer = 255
        OffBMPRedGreen = New Bitmap(PBRedGreen.Width, PBRedGreen.Height)

        GR = 0
        For i = 0 To 255
            CCRedGreen(i) = Color.FromArgb(GR, BL - GR, 0)
            GR = GR + 1
        Next
    End Sub


    Private Sub ScrollBarGrigio_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        'to avoid event Overflow
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        ' For example, value 100 gives grey (100, 100, 100) and opponent (155, 155, 155).
        myGrigio = Color.FromArgb(ScrollBarGrigio.Value, ScrollBarGrigio.Value, ScrollBarGrigio.Value)
        myOppGrigio = Color.FromArgb(255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value)
    End Sub

    Private Sub SBYellow_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBYellow.Scroll

        ' Setting these texts raises lblVMatch_TextChanged, which redraws the yellow field.
        lblVMatchYellow.Text = SBYellow.Value
        lblVMatchBlack.Text = 255 - SBYellow.Value
    End Sub

    Private Sub ScrollBarHMatch_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBRedGreen.Scroll
        ' Setting these texts raises lblHMatch_TextChanged, which redraws the mixture field.
        lblHMatchGreen.Text = SBRedGreen.Value
        lblHMatchRed.Text = 255 - SBRedGreen.Value
    End Sub
    Private Sub lblVMatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVMatchBlack.TextChanged, lblVMatchYellow.TextChanged
        If INIZIO = False Then
            Exit Sub
        End If
        OffBMPYellow = New Bitmap(PBYellow.Width, PBYellow.Height)
        ' Index 255 - value picks (v, v, 0), since CCYellow(i) is (255 - i, 255 - i, 0). For
        ' example, value 254 gives index 1, which is (254, 254, 0). The scroll range of 1 to 254
        ' keeps the index within 1 to 254.
        OffBMPYellow = CVC.BMPGraphics.ChangeBMPBackGround(OffBMPYellow, CCYellow(255 - SBYellow.Value))
        GrY = Me.PBYellow.CreateGraphics()
        GrY.DrawImage(OffBMPYellow, 0, 0)
        GrY.Dispose()
        lblRV.Text = CCYellow(255 - SBYellow.Value).R
        lblGV.Text = CCYellow(255 - SBYellow.Value).G
        lblBV.Text = CCYellow(255 - SBYellow.Value).B
    End Sub

    Private Sub lblHMatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHMatchRed.TextChanged, lblHMatchGreen.TextChanged
        If INIZIO = False Then
            Exit Sub
        End If

        OffBMPRedGreen = New Bitmap(PBRedGreen.Width, PBRedGreen.Height)
        ' CCRedGreen(i) is (i, 255 - i, 0), so index 255 - v gives red 255 - v and green v. For
        ' example, value 25 gives index 230, which is (230, 25, 0), matching the red and green
        ' labels.
        OffBMPRedGreen = CVC.BMPGraphics.ChangeBMPBackGround(OffBMPRedGreen, CCRedGreen(255 - SBRedGreen.Value))
        GrRG = Me.PBRedGreen.CreateGraphics()
        GrRG.DrawImage(OffBMPRedGreen, 0, 0)
        GrRG.Dispose()
        lblRH.Text = CCRedGreen(255 - SBRedGreen.Value).R
        lblGH.Text = CCRedGreen(255 - SBRedGreen.Value).G
        lblBH.Text = CCRedGreen(255 - SBRedGreen.Value).B
    End Sub
    Private Sub ButtonProssimoPasso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProssimoPasso.Click
        ' The arrays hold 21 matches at indexes 0 to 20. Further clicks are ignored without a
        ' message.
        If nMatches > MatchY.GetUpperBound(0) Then
            Exit Sub
        End If
        MatchY(nMatches) = SBYellow.Value
        MatchK(nMatches) = 255 - SBYellow.Value
        MatchG(nMatches) = SBRedGreen.Value
        MatchR(nMatches) = 255 - SBRedGreen.Value
        nMatches = nMatches + 1
    End Sub
    Private Sub ButtonNagel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNagel.Click
        If nMatches < 1 Then
            MessageBox.Show("At least one matching is required!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim frmNG As New frmNagelGraphic
            ' The full arrays are passed. Only the first nMatches entries are filled.
            frmNG.InitializefrmNagel(MatchR, MatchG, MatchK, MatchY, nMatches)
            frmNG.Show()
        End If
    End Sub
End Class
