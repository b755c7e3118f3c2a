''' <summary>
''' Draws a chromaticity diagram with a monitor gamut in a picture box and lets the user save it as
''' an image. Each redraw builds an off-screen bitmap by passing it through a chain of BMPGraphics
''' calls: diagram, monitor gamut outline, axes, then gamut fill. The result is copied to the
''' picture box, and the Paint handler repaints from that same bitmap. The observer combo box, the
''' background radio buttons and the origin and size set at load feed every redraw, and the save
''' dialog writes the current bitmap.
''' </summary>
Public Class frmShowGamut
    Inherits System.Windows.Forms.Form
    Dim myPen As New System.Drawing.Pen(Color.Black)
    ''' <summary>
    ''' Xorig and Yorig give the diagram origin in pixels and become Centroxy; FS is passed
    ''' unchanged to every drawing call.
    ''' </summary>
    Dim Xorig, Yorig, FS As Integer
    Dim Centroxy As PointF
    Dim sObs As String
    Dim OffBMP, OFFBMPGamut As Bitmap
    Dim OffGraph As Graphics
    Dim BGC, MWL As Color
    ''' <summary>
    ''' Starts as False, so background changes raised before Load runs only store colours and draw
    ''' nothing.
    ''' </summary>
    Dim INIZIO As Boolean
    Dim sSaveFilePath As String


#Region " form load"

    Private Sub frmChromaticityDiagram_Load(ByVal sender As Object, ByVal e As _
    System.EventArgs) Handles MyBase.Load

        AdjustForm(Me)
        Me.ShowIcon = False

        INIZIO = True
        FS = 350
        Xorig = 65
        Yorig = 330
        Centroxy = New PointF(Xorig, Yorig)
        ' An observer must be selected before the first draw so that sObs resolves to a value.
        ComboBoxOsservatore.SelectedItem = Me.ComboBoxOsservatore.Items(0)

        AddHandler PBGrafico.Paint, AddressOf PBGrafico_Paint 'gestione eventi grafica
        AddHandler ButtonOK.Click, AddressOf CVCCommonRoutines.frmClose
        INIZIO = True
        ButtonVisualizza_Click(Me, e)

        Me.SaveFileDialog1.Filter = "PNG (*.PNG)|*.PNG|WMF (*.wmf)|*.wmf|TIFF (*.TIFF)|*.tiff"

    End Sub


#End Region 'ok form load

#Region " Disegno spazio colore "

    Private Sub VisualizzaRiferimentoxyY()
        ' Each BMPGraphics call receives the current bitmap and returns the one to keep, so the
        ' layers accumulate in order.
        OffBMP = BMPGraphics.CromaticityDiagramBMP(OffBMP, Centroxy, sObs, MWL, FS)
    End Sub

    Private Sub VisualizzaRiferimentoMonitor()
        OffBMP = BMPGraphics.MonitorGammutOnCDBMP(OffBMP, Centroxy, sObs, MWL, FS)
    End Sub

    Private Sub VisualizzaAssi()
        OffBMP = BMPGraphics.AxisCDBMP(OffBMP, Centroxy, MWL, FS)
    End Sub

    Private Sub ColoraGamutMonitor()
        OffBMP = BMPGraphics.ColorGammutOnCDBMP(OffBMP, Centroxy, sObs, 1, FS)
    End Sub

    Private Sub DisegnaRiferimenti()
        ' Replaces the bitmap the caller has just created, so the reference layers always start on
        ' a blank image of the picture box size.
        If OffBMP IsNot Nothing Then OffBMP.Dispose()
        OffBMP = New Bitmap(PBGrafico.Width, PBGrafico.Height)
        VisualizzaRiferimentoxyY()
        VisualizzaRiferimentoMonitor()
        VisualizzaAssi()
        OffGraph = PBGrafico.CreateGraphics
        OffGraph.Clear(BGC)
        OffGraph.DrawImage(OffBMP, 0, 0)
        OffGraph.Dispose()
    End Sub

    Private Sub ButtonVisualizza_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonVisualizza.Click

        ProgressBar1.Visible = True
        ProgressBar1.Value = 0  'initialize the Value property to 0.

        If OffBMP IsNot Nothing Then OffBMP.Dispose()
        OffBMP = New Bitmap(PBGrafico.Width, PBGrafico.Height)
        sObs = Me.ComboBoxOsservatore.Text
        ' Maps combo texts to observer keys; any other text passes through unchanged.
        Select Case sObs
            Case "VOS"
                sObs = "VOS XYZ"
            Case "FUND CIE"
                sObs = "SS2 XYZ"
            Case "FUND CIE 10°"
                sObs = "SS10 XYZ"
        End Select

        ProgressBar1.Value = 20
        DisegnaRiferimenti()
        ProgressBar1.Value = 40
        ColoraGamutMonitor()
        ProgressBar1.Value = 60
        OffGraph = PBGrafico.CreateGraphics
        OffGraph.Clear(BGC)
        ProgressBar1.Value = 70
        OffGraph.DrawImage(OffBMP, 0, 0)
        OffGraph.Dispose()
        ProgressBar1.Value = 80
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Drawing made through CreateGraphics is lost when the control is invalidated, so this handler
    ''' restores it from the stored bitmap.
    ''' </summary>
    Private Sub PBGrafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBGrafico.Paint
        If OffBMP Is Nothing Then Exit Sub
        Dim g As Graphics = e.Graphics
        g.Clear(BGC)
        g.DrawImage(OffBMP, 0, 0)
    End Sub


#End Region

#Region "Save Graphics "
    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Me.sSaveFilePath = SaveFileDialog1.FileName
        ' Bmp is kept only if FilterIndex falls outside 1 to 3. Those indices follow the PNG, WMF,
        ' TIFF order of the filter set at load.
        Dim imgF As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Bmp
        Select Case SaveFileDialog1.FilterIndex
            Case 1
                imgF = Drawing.Imaging.ImageFormat.Png
            Case 2
                imgF = Drawing.Imaging.ImageFormat.Wmf
            Case 3
                imgF = Drawing.Imaging.ImageFormat.Tiff
        End Select
        BMPGraphics.SaveBMPGraphics(OffBMP, Me.sSaveFilePath, imgF)
    End Sub


    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveFileDialog1.ShowDialog()
    End Sub


#End Region


#Region "Color BG"

    Private Sub RBBGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBWhite.CheckedChanged, RBBlack.CheckedChanged
        ' The foreground colour MWL is always the opposite of the background, so lines stay
        ' visible on either setting.
        If RBBlack.Checked Then
            BGC = Color.Black
            MWL = Color.White
        Else
            BGC = Color.White
            MWL = Color.Black
        End If
        If INIZIO Then
            ButtonVisualizza_Click(Me, e)
        End If

    End Sub


#End Region

End Class
