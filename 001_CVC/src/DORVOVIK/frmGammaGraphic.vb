' Plots measured luminance against normalized input for one phosphor channel, scores a
' gain-and-gamma curve against those points, and draws the curve over them. Callers fill the
' Friend arrays and pick the channel with FosforoG before the form loads, because Load sizes the
' plot and calls DisegnaGamma only once. All drawing goes to one off-screen bitmap, which the
' screen copy, the Paint handler and the save button reuse. A scrollbar sets a gray background for
' the plot, applied only once INIZIO is true.
Imports CVC
Imports Microsoft.VisualBasic.ApplicationServices
Namespace Global.DORVOVIK
Public Class frmGammaGraphic
    Inherits System.Windows.Forms.Form
    Private Lato As Integer
    Friend X(20) As Single
    Friend Y(20) As Single
    Friend nPassiG As Integer
    Friend FosforoG As Integer
    ''' <summary>
    ''' Points are indexed 0 to nPassiG, so nPassiG must not exceed 20. EnG is the horizontal value
    ''' and LvG the vertical one, and both must lie in 0 to 1 to land inside the frame.
    ''' </summary>
    Friend LvG(20) As Single
    Friend EnG(20) As Single
    ''' <summary>
    ''' These hold one entry per channel, indexed by FosforoG.
    ''' </summary>
    Friend GammaG(4) As Single
    Friend GainG(4) As Single
    Friend OffsetG(4) As Single
    Dim OffBMPGamma As Bitmap
    Dim sSaveFilePath As String
    Public INIZIO As Boolean

    Private Sub FormGrafico_Load(ByVal sender As Object, ByVal ee As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler ButtonOK.Click, AddressOf frmClose
        Lato = PBGrafico.Height - 60
        DisegnaGamma()
        ' This is set before the scrollbar and label change below, so LabelGrigio_TextChanged
        ' applies the starting gray of 127.
        INIZIO = True
        Me.ScrollBarGrigio.Value = 127
        Me.LabelGrigio.Text = 127
    End Sub

    Private Sub DisegnaGamma()
        Dim myGraphic As Graphics
        Dim Brush1 As New SolidBrush(Color.Red)
        Dim GammaPen As Pen
        Dim JTemp As Integer
        Dim EfficienzaTemp As Single
        Dim GainTemp As Single
        Dim MinEfficienza As Single
        Dim BestGainTemp As Single
        Dim i As Integer
        Dim j As Integer
        Dim JBest As Integer
        Dim GammaBest As Single
        Dim P1 As PointF
        Dim P2 As PointF
        Dim XTemp As Single
        Dim YTemp As Single
        ' The plot is a square of side Lato with a 30-pixel margin. A value v maps to 30 + Lato*v
        ' across and to 30 + Lato - Lato*v down, so larger values sit higher.
        Lato = PBGrafico.Height - 60
        GammaPen = New Pen(Color.Black, 1.0F)
        OffBMPGamma = New Bitmap(Me.PBGrafico.Width, Me.PBGrafico.Height)
        myGraphic = Graphics.FromImage(OffBMPGamma)
        ' Draws Reference Lines
        myGraphic.DrawLine(GammaPen, 30, 30, 30, Lato + 30)
        myGraphic.DrawLine(GammaPen, 30, Lato + 30, Lato + 30, Lato + 30)
        myGraphic.DrawLine(GammaPen, Lato + 30, Lato + 30, Lato + 30, 30)
        myGraphic.DrawLine(GammaPen, Lato + 30, 30, 30, 30)
        myGraphic.DrawLine(GammaPen, 30, Lato + 30, Lato + 30, 30)
        ' Any value outside 0 to 3 leaves a red brush and a black pen.
        Select Case FosforoG
            Case 0
                Brush1.Color = Color.Red
                GammaPen.Color = Color.Red
            Case 1
                Brush1.Color = Color.Green
                GammaPen.Color = Color.Green
            Case 2
                Brush1.Color = Color.Blue
                GammaPen.Color = Color.Blue
            Case 3
                Brush1.Color = Color.White
                GammaPen.Color = Color.White
        End Select
        ' This marks the (1, 1) corner, where every curve drawn below ends.
        myGraphic.DrawEllipse(GammaPen, Lato + 30 - 3, 27, 6, 6)
        myGraphic.FillEllipse(Brush1, Lato + 30 - 3, 27, 6, 6)
        For i = 0 To nPassiG
            myGraphic.DrawEllipse(GammaPen, 30 + Lato * EnG(i) - 3, 30 + Lato - Lato * LvG(i) - 3, 6, 6)
            myGraphic.FillEllipse(Brush1, 30 + Lato * EnG(i) - 3, 30 + Lato - Lato * LvG(i) - 3, 6, 6)
        Next i
        ' Calculates the best gamma curve parameters
        MinEfficienza = 99999
        JTemp = nPassiG
        JBest = 0
        EfficienzaTemp = 0
        ' Sums the squared error between each ratio LvG(j)/LvG(1) and the curve at EnG(j)/EnG(1),
        ' for points 2 to nPassiG-1 only.
        For j = 2 To JTemp - 1
            GainTemp = GainG(FosforoG) * (EnG(j) / EnG(1) - 1) + 1
            If GainTemp < 0 Then
                GainTemp = 0
            End If
            EfficienzaTemp = EfficienzaTemp + (LvG(j) / LvG(1) - (GainTemp ^ GammaG(FosforoG))) ^ 2
        Next j
        ' This comparison runs once. If the error is below 99999, the 0.001 gain step is undone
        ' and gain and gamma keep their values. Otherwise both become zero, because the best
        ' values were never assigned.
        If EfficienzaTemp < MinEfficienza Then
            BestGainTemp = GainG(FosforoG)
            MinEfficienza = EfficienzaTemp
            GammaBest = (GammaG(FosforoG))
            GainG(FosforoG) = GainG(FosforoG) + 0.001
            JBest = JBest + 1
        End If
        JBest = JBest - 1
        GainG(FosforoG) = BestGainTemp
        EfficienzaTemp = MinEfficienza
        GammaG(FosforoG) = GammaBest
        ' Draw the best gamma curve
        P1.X = 30 + XTemp * Lato
        P1.Y = 30 + Lato - YTemp * Lato
        For j = 1 To 101
            XTemp = (j - 1) / 100
            ' For example, gain 1.2 and gamma 2.2 at x = 0.5 give a base of 0.4 and y of about
            ' 0.133. At x = 1 the base is 1, so y = 1. A gain above 1 clamps the low end to zero.
            GainTemp = GainG(FosforoG) * (((j - 1) / 100) - 1) + 1
            If GainTemp < 0 Then
                GainTemp = 0
            End If
            YTemp = (GainTemp) ^ GammaG(FosforoG)
            P2.X = 30 + XTemp * Lato
            P2.Y = 30 + Lato - YTemp * Lato
            myGraphic.DrawLine(GammaPen, P1, P2)
            P1 = P2
        Next j
        myGraphic.Dispose()
        ' This puts the bitmap on screen now; the Paint handler redraws it later.
        myGraphic = PBGrafico.CreateGraphics
        myGraphic.Clear(Color.White)
        myGraphic.DrawImage(OffBMPGamma, 0, 0)
        myGraphic.Dispose()
        GammaPen.Dispose()
        Brush1.Dispose()
        LabelGamma.Text = GammaG(FosforoG)
        LabelGain.Text = GainG(FosforoG)
        LabelOffset.Text = OffsetG(FosforoG)
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveImage(Me.OffBMPGamma)
    End Sub

    Private Sub PBGrafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBGrafico.Paint
        ' Paint can arrive before DisegnaGamma has created the bitmap.
        If OffBMPGamma Is Nothing Then
            Return
        End If
        Dim myGraphic As Graphics = e.Graphics
        myGraphic.DrawImage(OffBMPGamma, 0, 0)
    End Sub

    Private Sub ScrollBarGrigio_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ScrollBarGrigio.Scroll
        Me.ScrollBarGrigio.Value = e.NewValue
        ' Changing the label text raises LabelGrigio_TextChanged, which applies the gray.
        Me.LabelGrigio.Text = Me.ScrollBarGrigio.Value
    End Sub

    Private Sub LabelGrigio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelGrigio.TextChanged
        Dim NewColor As Color

        If INIZIO Then
            ' Equal red, green and blue give a gray level.
            NewColor = Color.FromArgb(Me.ScrollBarGrigio.Value, Me.ScrollBarGrigio.Value, Me.ScrollBarGrigio.Value)
            Me.PBGrafico.BackColor = NewColor
        End If
    End Sub
End Class
End Namespace
