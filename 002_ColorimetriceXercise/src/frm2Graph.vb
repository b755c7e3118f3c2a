''' <summary>
''' Shows one series of eleven intermediate colours on three graphs: points on a CIE 1931
''' chromaticity diagram, log curves and spectral reflectance curves. Initializefrm2Graph must run
''' before the form loads, because Load draws all three graphs at once from the arrays it stores.
''' Each drawing routine renders into an offscreen bitmap, blits it once and keeps it in a field.
''' The Paint handlers, the grey scrollbar and the save buttons then reuse those bitmaps without
''' recomputing them. PBBackground is the fill shared by every repaint and by the labels.
''' </summary>
Public Class frm2Graph
    Private INIZIO As Boolean
    Private PBBackground As System.Drawing.Color
    Private OffBmpSpectrum As System.Drawing.Bitmap
    Private OffBmpLog As System.Drawing.Bitmap
    Private OffBmpRifl As System.Drawing.Bitmap
    Private sSaveFilePath As String
    Private tmpSBMP As System.Drawing.Bitmap
    ''' <summary>
    ''' Default arrays sized for eleven colours, with sixteen samples per colour in the two 2D
    ''' arrays, matching the fixed loop bounds of the drawing routines.
    ''' </summary>
    Private CIG(10) As System.Drawing.Color
    Private XXG(10) As Single
    Private YYG(10) As Single
    Private RRG(10, 15) As Single
    Private LOGFG(10, 15) As Single
    Private PM1 As CVC.KMSMixture.struct_Pigment
    Private PM2 As CVC.KMSMixture.struct_Pigment
    Private PM3 As CVC.KMSMixture.struct_Pigment
    Private PM4 As CVC.KMSMixture.struct_Pigment
    Private Sub frm2Graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        'inizializzazione PictureBox
        PBBackground = System.Drawing.Color.FromArgb(255, 255, 255)

        AddHandler PBSpectrum.Paint, AddressOf PBSpectrum_Paint
        AddHandler PBLogSK.Paint, AddressOf PBLogSK_Paint
        AddHandler PBRiflessione.Paint, AddressOf PBRiflessione_Paint

        'impostazione Buttons
        AddHandler ButtonOK.Click, AddressOf CVC.CVCCommonRoutines.frmClose

        INIZIO = True
        Call DrawxyYReference()
        Call DisegnaLogSK()
        Call DisegnaRiflessioneSpettrale()
    End Sub
    ''' <summary>
    ''' Stores references to the caller's arrays rather than copies, so later changes by the caller
    ''' show up on the next redraw. Each array needs indices 0 to 10, and R and LogF also need
    ''' second indices 0 to 15.
    ''' </summary>
    Public Sub Initializefrm2Graph(ByVal ColoriIntermediG() As System.Drawing.Color, _
                                       ByVal Xt() As Single, _
                                       ByVal Yt() As Single, _
                                       ByVal R(,) As Single, _
                                       ByVal LogF(,) As Single)
        CIG = ColoriIntermediG
        XXG = Xt
        YYG = Yt
        RRG = R
        LOGFG = LogF

    End Sub
    Private Sub DrawxyYReference()
        Dim pt As System.Drawing.PointF
        Dim ScaleFactor As Integer
        Dim g As Drawing.Graphics
        Dim PBOffBmp As Drawing.Bitmap

        'Draw Pen
        Dim DrawPen As New Drawing.Pen(Color.Black, 1)

        ' CROMATICITY DIAGRAM
        ScaleFactor = PBSpectrum.Height - 60
        pt.X = 30
        pt.Y = PBSpectrum.Height - 30

        PBOffBmp = New Drawing.Bitmap(PBSpectrum.Width, PBSpectrum.Height)
        ' Each helper takes the bitmap and returns it with another layer drawn on, so the order
        ' sets what lies on top.
        PBOffBmp = CVC.BMPGraphics.CromaticityDiagramBMP(PBOffBmp, pt, "CIE '31", Color.Black, ScaleFactor, Nothing, False)
        PBOffBmp = CVC.BMPGraphics.AxisCDBMP(PBOffBmp, pt, Color.Black, ScaleFactor)
        PBOffBmp = CVC.BMPGraphics.TriangleFrameCDBMP(PBOffBmp, pt, Color.Black, ScaleFactor)
        PBOffBmp = CVC.BMPGraphics.MonitorGammutOnCDBMP(PBOffBmp, pt, "CIE '31", Color.Black, ScaleFactor, Nothing)

        g = Drawing.Graphics.FromImage(PBOffBmp)


        Dim CBrushM As Drawing.SolidBrush
        Dim DrawPenM As Drawing.Pen
        Dim pt1 As Drawing.PointF
        Dim pt2 As Drawing.PointF

        For iG = 0 To 10
            CBrushM = New Drawing.SolidBrush(CIG(iG))
            DrawPenM = New Drawing.Pen(CIG(iG), 1)
            ' Maps (x,y) to pixels, with y flipped upward. The -6 offsets centre the 12 px dot, so
            ' with the values above, x=0.3 and y=0.4 land at (150,270).
            g.FillEllipse(CBrushM, pt.X + XXG(iG) * ScaleFactor - 6, pt.Y - YYG(iG) * ScaleFactor - 6, 12, 12)
            pt2.X = pt.X + XXG(iG) * ScaleFactor
            pt2.Y = pt.Y - YYG(iG) * ScaleFactor
            ' pt1 still holds the previous point here, so each colour is joined to the one before
            ' it, tracing the series in order.
            If iG > 0 Then
                g.DrawLine(DrawPenM, pt1, pt2)
            End If
            pt1 = pt2
            CBrushM.Dispose()
            DrawPenM.Dispose()
        Next iG
        DrawPen.Dispose()
        g.Dispose()
        ' Paints at once, because Paint only fires later; the bitmap is kept for those later
        ' repaints.
        g = PBSpectrum.CreateGraphics()
        g.Clear(PBBackground)
        g.DrawImage(PBOffBmp, 0, 0)
        g.Dispose()

        OffBmpSpectrum = PBOffBmp
    End Sub
    Private Sub DisegnaLogSK()

        Dim g As Drawing.Graphics
        Dim PBOffBmp As Drawing.Bitmap
        Dim A0 As Drawing.PointF
        Dim pt1 As Drawing.PointF
        Dim pt2 As Drawing.PointF
        Dim Ax As Single
        Dim Ay As Single
        Dim Ayoffset As Integer

        Ayoffset = 0
        A0.X = 0
        ' The zero line sits at mid-height, and positive LogF values plot downward because Y grows
        ' down. For a height of 200, LogF=2 gives y=100+14=114.
        A0.Y = (PBLogSK.Height - Ayoffset) / 2
        ' Fifteen segments across sixteen samples fill the width exactly; for a width of 300 each
        ' step is 20 px.
        Ax = PBLogSK.Width / 15
        Ay = 7
        'Draw Pen
        Dim DrawPen As New Drawing.Pen(Color.Black, 1)
        PBOffBmp = New Drawing.Bitmap(PBLogSK.Width, PBLogSK.Height)
        g = System.Drawing.Graphics.FromImage(PBOffBmp)
        g.DrawLine(DrawPen, A0.X, A0.Y, PBLogSK.Width, A0.Y)
        Dim dx As Single = PBLogSK.Width / 3
        Dim dy As Single = PBLogSK.Height - Ayoffset
        ' Two vertical guides split the plot into thirds.
        g.DrawLine(DrawPen, 1 * dx, 0, 1 * dx, dy)
        g.DrawLine(DrawPen, 2 * dx, 0, 2 * dx, dy)

        For i = 0 To 10
            ' Each colour gets its own pen, and the previous one is released before it is
            ' replaced.
            DrawPen.Dispose()
            DrawPen = New Drawing.Pen(CIG(i), 1)
            For ly = 1 To 15
                pt1.X = A0.X + Ax * (ly - 1)
                pt1.Y = A0.Y + (LOGFG(i, ly - 1) * Ay) - Ayoffset
                pt2.X = A0.X + Ax * (ly)
                pt2.Y = A0.Y + (LOGFG(i, ly) * Ay) - Ayoffset

                g.DrawLine(DrawPen, pt1, pt2)
            Next

        Next
        DrawPen.Dispose()
        g.Dispose()
        g = PBLogSK.CreateGraphics()
        g.Clear(PBBackground)
        g.DrawImage(PBOffBmp, 0, 0)
        g.Dispose()

        OffBmpLog = PBOffBmp

    End Sub
    Private Sub DisegnaRiflessioneSpettrale()

        Dim g As Drawing.Graphics
        Dim PBOffBmp As Drawing.Bitmap
        Dim A0 As Drawing.PointF
        Dim pt1 As Drawing.PointF
        Dim pt2 As Drawing.PointF
        Dim Ax As Single
        Dim Ay As Single
        Dim Ayoffset As Integer

        Ayoffset = 10
        A0.X = 0
        ' The Ayoffset margin is subtracted again in the point formula, so zero reflectance plots
        ' 20 px above the bottom. For a height of 200, R=0.5 gives 200-10-80-10=100.
        A0.Y = PBRiflessione.Height - Ayoffset
        Ax = PBRiflessione.Width / 15
        ' A reflectance of 1 rises 160 px above the baseline.
        Ay = 160
        'Draw Pen
        Dim DrawPen As New Drawing.Pen(Color.Black, 1)
        PBOffBmp = New Drawing.Bitmap(PBRiflessione.Width, PBRiflessione.Height)
        g = System.Drawing.Graphics.FromImage(PBOffBmp)
        g.DrawLine(DrawPen, A0.X, A0.Y, PBRiflessione.Width, A0.Y)
        Dim dx As Single = PBRiflessione.Width / 3
        Dim dy As Single = PBRiflessione.Height
        g.DrawLine(DrawPen, 1 * dx, 0, 1 * dx, dy)
        g.DrawLine(DrawPen, 2 * dx, 0, 2 * dx, dy)

        For i = 0 To 10
            DrawPen.Dispose()
            DrawPen = New Drawing.Pen(CIG(i), 1)
            For ly = 1 To 15
                pt1.X = Ax * (ly - 1)
                pt1.Y = A0.Y - RRG(i, ly - 1) * Ay - Ayoffset
                pt2.X = Ax * (ly)
                pt2.Y = A0.Y - RRG(i, ly) * Ay - Ayoffset

                g.DrawLine(DrawPen, pt1, pt2)

            Next

        Next
        DrawPen.Dispose()
        g.Dispose()
        g = PBRiflessione.CreateGraphics()
        g.Clear(PBBackground)
        g.DrawImage(PBOffBmp, 0, 0)
        g.Dispose()

        OffBmpRifl = PBOffBmp

    End Sub

    Private Sub VSBGrey_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VSBGrey.Scroll

        'Gestione grey levels
        Dim grey As Integer
        ' The same value feeds R, G and B, so the scrollbar must stay within 0 to 255 or FromArgb
        ' throws.
        grey = VSBGrey.Value
        PBBackground = System.Drawing.Color.FromArgb(grey, grey, grey)

        ' The labels are recoloured so they blend with the new graph background.
        LabelLogSK.BackColor = PBBackground
        LabelRi.BackColor = PBBackground
        Labelx.BackColor = PBBackground
        Labely.BackColor = PBBackground

        Call CVC.CVCCommonRoutines.PBUpdateBMP(PBSpectrum, OffBmpSpectrum, PBBackground)
        Call CVC.CVCCommonRoutines.PBUpdateBMP(PBLogSK, OffBmpLog, PBBackground)
        Call CVC.CVCCommonRoutines.PBUpdateBMP(PBRiflessione, OffBmpRifl, PBBackground)

        ' Forces a full repaint so the Paint handlers redraw with the new background.
        Invalidate()

    End Sub
    Private Sub PBSpectrum_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBSpectrum.Paint

        ' The bitmaps are null until Load has drawn them, so early paints do nothing.
        If OffBmpSpectrum Is Nothing Then Exit Sub
        Dim g As Drawing.Graphics = e.Graphics
        ' Clears first so that areas the bitmap leaves untouched show the current grey.
        g.Clear(PBBackground)
        g.DrawImage(OffBmpSpectrum, 0, 0)

    End Sub
    Private Sub PBLogSK_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBLogSK.Paint

        If OffBmpLog Is Nothing Then Exit Sub
        Dim g As Drawing.Graphics = e.Graphics
        g.Clear(PBBackground)
        g.DrawImage(OffBmpLog, 0, 0)

    End Sub
    Private Sub PBRiflessione_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBRiflessione.Paint

        If OffBmpRifl Is Nothing Then Exit Sub
        Dim g As Drawing.Graphics = e.Graphics
        g.Clear(PBBackground)
        g.DrawImage(OffBmpRifl, 0, 0)

    End Sub
    Private Sub ButtonSaveCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCD.Click
        ' Saves a clone, so the bitmap used for repainting stays separate from whatever SaveImage
        ' does with its argument.
        tmpSBMP = OffBmpSpectrum.Clone
        CVC.CVCCommonRoutines.SaveImage(tmpSBMP)
    End Sub

    Private Sub ButtonSaveLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveLog.Click
        tmpSBMP = OffBmpLog.Clone
        CVC.CVCCommonRoutines.SaveImage(tmpSBMP)
    End Sub

    Private Sub ButtonSaveRifl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveRifl.Click
        tmpSBMP = OffBmpRifl.Clone
        CVC.CVCCommonRoutines.SaveImage(tmpSBMP)
    End Sub

End Class
