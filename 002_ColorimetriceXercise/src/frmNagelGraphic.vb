' Plots each observer match as a point whose x is the R/G ratio and whose y is the Y/G ratio,
' joins the points in entry order, and draws them once onto an offscreen bitmap that the picture
' box repaints from. InitializefrmNagel must run before the form loads, because Load draws the
' bitmap from whatever arrays are held at that moment. The bitmap can be saved as PNG, WMF or
' TIFF, and a scrollbar sets a grey background behind the plot and axis labels.
Imports CVC
Public Class frmNagelGraphic
    Inherits System.Windows.Forms.Form

    Friend RatioYG(20) As Single
    Friend RatioRG(20) As Single
    ''' <summary>
    ''' These arrays are replaced by the caller's arrays in InitializefrmNagel, so their declared
    ''' size does not limit how many matches can be plotted.
    ''' </summary>
    Dim R(20) As Single
    Dim G(20) As Single
    Dim K(20) As Single
    Dim Y(20) As Single
    Dim NumMatches As Integer   'numero reale di match inseriti dall'osservatore
    Dim OffBMPNagel As Bitmap
    Dim sSaveFilePath As String
    Public INIZIO As Boolean

#Region "Form load & initialize"
    Private Sub frmNagelGraphic_Load(ByVal sender As System.Object, ByVal ee As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        Me.ShowIcon = False
        ImpostaLabels()
        DisegnaNagel()
        SaveFileDialog1.Filter = "PNG (*.PNG)|*.PNG|WMF (*.wmf)|*.wmf|TIFF (*.TIFF)|*.tiff"
        ' Set before the scrollbar and label are changed, so the TextChanged handler runs and
        ' applies the initial white background.
        INIZIO = True   'dichiara terminato il Loading del form
        ScrollBarGrigio.Value = 255
        LabelGrigio.Text = 255
        AddHandler ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose
    End Sub
    Public Sub InitializefrmNagel(ByVal MatchR() As Single, ByVal MatchG() As Single, ByVal MatchK() As Single, _
                                  ByVal MatchY() As Single, ByVal nmatches As Integer)
        ' Array assignment keeps the caller's arrays rather than copying them.
        R = MatchR
        G = MatchG
        K = MatchK
        Y = MatchY
        NumMatches = nmatches

    End Sub
    Private Sub ImpostaLabels()
        Dim lContainerx As Single
        Dim lContainery As Single
        ' One tenth of the box is one ratio unit, so the "1" labels sit at the first grid line and
        ' the "10" labels sit at the far edges.
        lContainerx = PBGrafico.Width / 10
        lContainery = PBGrafico.Height / 10

        lblx1.Location = New Point(lContainerx + 34, PBGrafico.Height + 12)
        lblx10.Location = New Point(PBGrafico.Width + 34, PBGrafico.Height + 12)
        lbly1.Location = New Point(6, 9 * lContainery)
        lbly10.Location = New Point(6, 12)
    End Sub
#End Region

#Region "Draw the Nagel graphic"
    Private Sub DisegnaNagel()

        Dim gr As Graphics
        Dim point2line As PointF
        Dim point1line As PointF
        Dim largbox As Single
        Dim altbox As Single
        Dim cicilo As Integer
        Dim ynagel As Single
        Dim xnagel As Single
        Dim penskala As Pen
        Dim brushskalp As SolidBrush

        largbox = PBGrafico.Width / 10
        altbox = PBGrafico.Height / 10

        penskala = New Pen(Color.Black, 1)

        Dim rapportoRG As Single
        Dim rapportoYG As Single
        brushskalp = New SolidBrush(Color.Black)
        OffBMPNagel = New Bitmap(PBGrafico.Width, PBGrafico.Height)
        gr = Graphics.FromImage(OffBMPNagel)
        'traccia le linee della griglia
        point1line = New PointF(0, 9 * altbox)
        point2line = New PointF(PBGrafico.Width, 9 * altbox)
        gr.DrawLine(penskala, point1line, point2line)

        point1line = New PointF(largbox, 0)
        point2line = New PointF(largbox, PBGrafico.Height)
        gr.DrawLine(penskala, point1line, point2line)

        'calcola & traccia i valori dei match
        For cicilo = 0 To NumMatches - 1
            ' Single division by a zero G gives Infinity or NaN instead of throwing. Example:
            ' R=1.2, G=0.8 and Y=1.6 give RG=1.5 and YG=2.
            rapportoRG = R(cicilo) / G(cicilo)
            rapportoYG = Y(cicilo) / G(cicilo)
            'mette in coord il cerchietto
            xnagel = rapportoRG * largbox
            ' The y value is flipped because screen y grows downward. With a 400x300 box, the
            ' example gives x=1.5*40=60 and y=300-2*30=240. A ratio of 1 lands on the grid lines,
            ' which cross at (1,1).
            ynagel = PBGrafico.Height - rapportoYG * altbox
            'disegna il cerchietto
            gr.DrawEllipse(penskala, xnagel - 1, ynagel - 1, 2, 2)
            gr.FillEllipse(brushskalp, xnagel - 1, ynagel - 1, 2, 2)
            'disegna le linee
            point1line = New PointF(xnagel, ynagel)
            ' The first match has no predecessor, so a line is drawn only from the second match
            ' onward.
            If cicilo > 0 Then
                gr.DrawLine(penskala, point1line, point2line)
            End If

            point2line = point1line

        Next

        gr.DrawImage(OffBMPNagel, 0, 0)
        gr.Dispose()
        penskala.Dispose()
        brushskalp.Dispose()

    End Sub
#End Region

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim nFilterIndex As Integer
        sSaveFilePath = SaveFileDialog1.FileName
        nFilterIndex = SaveFileDialog1.FilterIndex
        ' Bmp is used only if FilterIndex, which is 1-based, falls outside the three listed
        ' filters.
        Dim SaveFileInfo As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Bmp
        Select Case nFilterIndex
            Case 1
                SaveFileInfo = System.Drawing.Imaging.ImageFormat.Png
            Case 2
                SaveFileInfo = System.Drawing.Imaging.ImageFormat.Wmf
            Case 3
                SaveFileInfo = System.Drawing.Imaging.ImageFormat.Tiff
        End Select
        SaveBMPGraphics(OffBMPNagel, sSaveFilePath, SaveFileInfo)
    End Sub

    Private Sub PBGrafico_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBGrafico.Paint
        ' Paint can fire before Load has created the bitmap.
        If OffBMPNagel Is Nothing Then Exit Sub
        Dim gr As Graphics = e.Graphics
        gr.DrawImage(OffBMPNagel, 0, 0)
    End Sub

    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        LabelGrigio.Text = ScrollBarGrigio.Value
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        ' Ignores text changes made before Load finishes.
        If Not INIZIO Then Exit Sub
        Dim colorebackground As Color
        colorebackground = Color.FromArgb(ScrollBarGrigio.Value, ScrollBarGrigio.Value, ScrollBarGrigio.Value)
        ' A new Bitmap starts transparent, so this colour shows behind the plotted lines.
        PBGrafico.BackColor = colorebackground
        LabelX.BackColor = colorebackground
        LabelY.BackColor = colorebackground
    End Sub
End Class
