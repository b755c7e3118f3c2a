''' <summary>
''' Shows a picture box holding a cached bitmap built once at load from a blank image the size of
''' the box, passed with its centre and black to CVC.BMPGraphics.DrawPointFromCenterBMP. A scroll
''' bar sets a grey form background, and its inverse grey colours the labels and buttons. The Show
''' and Reset buttons toggle the picture box.
''' </summary>
Public Class AfterImage
    Dim PBYellowOx As Single
    Dim PBYellowOy As Single
    Dim PBMatchOx As Single
    Dim PBMatchOy As Single
    Dim OffBMPAI As Bitmap
    Dim myGrigio As Color
    Dim myOppGrigio As Color
    Dim INIZIO As Boolean
    Private Sub AfterImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler PBAI.Paint, AddressOf PBAI_Paint

        ' Setting Value in code does not raise Scroll, so the label is written directly. Its
        ' TextChanged handler then applies the colours.
        ScrollBarGrigio.Value = 255
        LabelGrigio.Text = 255
        ' CalculateAI exits while INIZIO is False, leaving OffBMPAI Nothing for the Paint handler.
        INIZIO = True
        CalculateAI()
    End Sub
    Private Sub PBAI_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBAI.Paint

        Dim g As Graphics = e.Graphics

        g.DrawImage(OffBMPAI, 0, 0)

    End Sub
    Private Sub CalculateAI()
        If Not INIZIO Then Exit Sub
        ' Sized to the box at load and not rebuilt later.
        OffBMPAI = New Bitmap(PBAI.Width, PBAI.Height)

        Dim pcenter As New PointF(PBAI.Width / 2, PBAI.Height / 2)
        Dim ptopaint As New PointF(0, 0)
        OffBMPAI = CVC.BMPGraphics.DrawPointFromCenterBMP(OffBMPAI, pcenter, ptopaint, 4, Color.Black, 4, Color.Black, 1.0F, Nothing)

        Dim gr As Graphics
        gr = PBAI.CreateGraphics

        ' Draws immediately; later repaints come from OffBMPAI in PBAI_Paint.
        gr.DrawImage(OffBMPAI, 0, 0)
        gr.Dispose()
    End Sub
    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub
    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        myGrigio = Color.FromArgb(ScrollBarGrigio.Value, ScrollBarGrigio.Value, ScrollBarGrigio.Value)
        ' Value 200 gives a (200,200,200) background with (55,55,55) text. Near 128 the two greys
        ' nearly match.
        myOppGrigio = Color.FromArgb(255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value, 255 - ScrollBarGrigio.Value)
        Me.BackColor = myGrigio
        LabelBG.ForeColor = myOppGrigio
        LabelGrigio.ForeColor = myOppGrigio
        ButtonReset.ForeColor = myOppGrigio
        ButtonShow.ForeColor = myOppGrigio
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        PBAI.Visible = True
        PBAI.BackColor = Color.White
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        PBAI.Visible = False
    End Sub
End Class
