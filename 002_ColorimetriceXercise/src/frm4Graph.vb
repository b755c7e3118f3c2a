''' <summary>
''' Plots the scattering and absorption curves of four pigments as line graphs over 16 samples, each
''' in its own picture box. Initializefrm4Graph has to store the pigments before Load runs. Load
''' then draws each graph once into an off-screen bitmap, shows it, and keeps it in OffBmpDiff or
''' OffBmpAbs. The Paint handlers redraw from those bitmaps over PBBackground. The grey scrollbar
''' changes that background and recomposites both boxes, and the save buttons pass a copy of a
''' stored bitmap to a shared save routine.
''' </summary>
Public Class frm4Graph

    Dim INIZIO As Boolean
    ''' <summary>
    ''' Colour that both boxes are cleared to before a stored graph is drawn over it. Load sets it
    ''' to white, and VSBGrey_Scroll changes it to a grey level.
    ''' </summary>
    Dim PBBackground As Color
    ''' <summary>
    ''' Finished graph images, reused by Paint, the scrollbar and the save buttons so nothing is
    ''' replotted. Each stays Nothing until its plotting routine has run.
    ''' </summary>
    Dim OffBmpAbs, OffBmpDiff As Bitmap
    Dim tmpSBMP As Bitmap
    Dim sSaveFilePath As String
    Dim PM1, PM2, PM3, PM4 As CVC.KMSMixture.struct_Pigment


    Private Sub frm4Graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        PBBackground = Color.FromArgb(255, 255, 255)

        ' These handlers restore a box from its stored bitmap whenever Windows repaints it, for
        ' example after it has been covered. Before plotting they return at once.
        AddHandler PBAbs.Paint, AddressOf PBAbs_Paint
        AddHandler PBDiffS.Paint, AddressOf PBDiffS_Paint
        AddHandler ButtonOK.Click, AddressOf CVC.CVCCommonRoutines.frmClose
        INIZIO = True
        ' Each routine builds its own bitmap from PM1 to PM4, so the two calls do not depend on
        ' each other's order.
        VisualizzaDiffusioni()
        VisualizzaAssorbimenti()
    End Sub

    ''' <summary>
    ''' Must be called before the form is shown, because Load plots straight from PM1 to PM4. Each
    ''' pigment needs ColorP, and AbsorptionP and ScatteringP with indexes 0 to 15.
    ''' </summary>
    Public Sub Initializefrm4Graph(ByVal PIGM1 As CVC.KMSMixture.struct_Pigment, ByVal PIGM2 As CVC.KMSMixture.struct_Pigment, ByVal PIGM3 As CVC.KMSMixture.struct_Pigment, ByVal PIGM4 As CVC.KMSMixture.struct_Pigment)
        PM1 = PIGM1
        PM2 = PIGM2
        PM3 = PIGM3
        PM4 = PIGM4
    End Sub


    Private Sub VisualizzaDiffusioni()
        Dim CurrentX, CurrentY As Single
        Dim Firstpoint, Secondpoint, Thirdpoint As PointF
        Dim Between As Single
        Dim j, Margine As Integer
        Dim GPBmp As Graphics
        Dim OffScreenBmp As Bitmap
        Dim RetrPen As Pen
        Dim Diffusione_Max As Single
        ' The zero line sits at Height - Margine, and each point subtracts Margine again. A zero
        ' value is therefore drawn 2 * Margine above the bottom: with height 200 and ScatteringP =
        ' 0.5, Y = 190 - 60 - 10 = 120.
        Margine = 10
        Firstpoint.X = 0
        Firstpoint.Y = PBDiffS.Height - Margine
        ' 16 samples (400 to 700 nm) joined by 15 segments span the full width. With width 812,
        ' each segment is 54 px.
        Between = PBDiffS.Width / 15
        ' Pixels per unit of scattering, so a value of 1 rises 120 px above the zero line. Values
        ' above (Height - 20) / 120 fall outside the box.
        Diffusione_Max = 120

        OffScreenBmp = New Bitmap(PBDiffS.Width, PBDiffS.Height)
        GPBmp = Graphics.FromImage(OffScreenBmp)
        RetrPen = New Pen(Color.Black, 1)
        GPBmp.DrawLine(RetrPen, Firstpoint.X, Firstpoint.Y, PBDiffS.Width, Firstpoint.Y) 'Asse x
        'asse y
        CurrentX = PBDiffS.Width / 3
        CurrentY = PBDiffS.Height
        GPBmp.DrawLine(RetrPen, 1 * CurrentX, 0, 1 * CurrentX, CurrentY)
        GPBmp.DrawLine(RetrPen, 2 * CurrentX, 0, 2 * CurrentX, CurrentY)

        RetrPen = New Pen(PM1.ColorP, 1)
        ' Step j joins sample j - 1 to sample j, so indexes 0 to 15 are read for each pigment.
        ' Each curve is drawn in its pigment's ColorP.
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM1.ScatteringP(j - 1) * Diffusione_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM1.ScatteringP(j) * Diffusione_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next
        RetrPen = New Pen(PM2.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM2.ScatteringP(j - 1) * Diffusione_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM2.ScatteringP(j) * Diffusione_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next
        RetrPen = New Pen(PM3.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM3.ScatteringP(j - 1) * Diffusione_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM3.ScatteringP(j) * Diffusione_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next
        RetrPen = New Pen(PM4.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM4.ScatteringP(j - 1) * Diffusione_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM4.ScatteringP(j) * Diffusione_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next


        ' This one direct draw shows the graph straight away. Later repaints go through
        ' PBDiffS_Paint, using the bitmap kept on the next line.
        GPBmp = PBDiffS.CreateGraphics()
        GPBmp.Clear(PBBackground)
        GPBmp.DrawImage(OffScreenBmp, 0, 0)
        OffBmpDiff = OffScreenBmp
    End Sub

    Private Sub VisualizzaAssorbimenti()
        Dim CurrentX, CurrentY As Single
        Dim Firstpoint, Secondpoint, Thirdpoint As PointF
        Dim Between As Single
        Dim j, Margine As Integer
        Dim GPBmp As Graphics
        Dim OffScreenBmp As Bitmap
        Dim RetrPen As Pen
        Dim Absorption_Max As Single
        Margine = 10
        Firstpoint.X = 0
        Firstpoint.Y = PBAbs.Height - Margine
        Between = PBAbs.Width / 15
        ' Absorption uses 10 px per unit, so a value of 5 sits 50 px above the zero line. The
        ' margins work as in VisualizzaDiffusioni.
        Absorption_Max = 10

        OffScreenBmp = New Bitmap(PBAbs.Width, PBAbs.Height)
        GPBmp = Graphics.FromImage(OffScreenBmp)
        RetrPen = New Pen(Color.Black, 1)
        GPBmp.DrawLine(RetrPen, Firstpoint.X, Firstpoint.Y, PBAbs.Width, Firstpoint.Y) 'Asse x
        'asse y
        CurrentX = PBAbs.Width / 3
        CurrentY = PBAbs.Height
        GPBmp.DrawLine(RetrPen, 1 * CurrentX, 0, 1 * CurrentX, CurrentY)
        GPBmp.DrawLine(RetrPen, 2 * CurrentX, 0, 2 * CurrentX, CurrentY)

        RetrPen = New Pen(PM1.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM1.AbsorptionP(j - 1) * Absorption_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM1.AbsorptionP(j) * Absorption_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next
        RetrPen = New Pen(PM2.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM2.AbsorptionP(j - 1) * Absorption_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM2.AbsorptionP(j) * Absorption_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next
        RetrPen = New Pen(PM3.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM3.AbsorptionP(j - 1) * Absorption_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM3.AbsorptionP(j) * Absorption_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next
        RetrPen = New Pen(PM4.ColorP, 1)
        For j = 1 To 15
            Secondpoint.X = Firstpoint.X + Between * (j - 1)
            Secondpoint.Y = Firstpoint.Y - (PM4.AbsorptionP(j - 1) * Absorption_Max) - Margine
            Thirdpoint.X = Firstpoint.X + Between * j
            Thirdpoint.Y = Firstpoint.Y - (PM4.AbsorptionP(j) * Absorption_Max) - Margine
            GPBmp.DrawLine(RetrPen, Secondpoint, Thirdpoint)
        Next

        ' This draws the graph straight away, and OffBmpAbs keeps it for PBAbs_Paint and the
        ' scrollbar.
        GPBmp = PBAbs.CreateGraphics()
        GPBmp.Clear(PBBackground)
        GPBmp.DrawImage(OffScreenBmp, 0, 0)
        OffBmpAbs = OffScreenBmp
    End Sub

    Private Sub PBAbs_Paint(sender As Object, e As PaintEventArgs)
        ' This guard covers a paint that arrives before VisualizzaAssorbimenti has stored its
        ' bitmap.
        If (OffBmpAbs Is Nothing) Then Return
        Dim GraphPB As Graphics = e.Graphics
        GraphPB.Clear(PBBackground)
        GraphPB.DrawImage(OffBmpAbs, 0, 0)
    End Sub

    Private Sub PBDiffS_Paint(sender As Object, e As PaintEventArgs)
        ' This guard works like the one in PBAbs_Paint, for the scattering bitmap.
        If (OffBmpDiff Is Nothing) Then Return
        Dim GraphPB As Graphics = e.Graphics
        GraphPB.Clear(PBBackground)
        GraphPB.DrawImage(OffBmpDiff, 0, 0)
    End Sub

    Private Sub VSBGrey_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VSBGrey.Scroll
        Dim G As System.Drawing.Graphics
        Dim B As System.Drawing.Bitmap
        Dim Col As Integer

        ' The same value goes into all three channels, giving a grey. Color.FromArgb throws if the
        ' value falls outside 0 to 255, so the scrollbar range must stay within it.
        Col = VSBGrey.Value
        PBBackground = Color.FromArgb(Col, Col, Col)
        ' The graph is composited onto the new grey in a scratch bitmap and then copied to the
        ' box. The stored bitmap's undrawn pixels are transparent, so the grey shows through.
        B = New Bitmap(OffBmpAbs.Width, OffBmpAbs.Height)
        G = Graphics.FromImage(B)
        G.Clear(PBBackground)
        G.DrawImage(OffBmpAbs, 0, 0)
        G = PBAbs.CreateGraphics
        G.DrawImage(B, 0, 0)

        ' The same compositing is done for the scattering graph, with the same grey.
        B = New Bitmap(OffBmpDiff.Width, OffBmpDiff.Height)
        G = Graphics.FromImage(B)
        G.Clear(PBBackground)
        G.DrawImage(OffBmpDiff, 0, 0)
        G = PBDiffS.CreateGraphics
        G.DrawImage(B, 0, 0)

        ' The labels take the same background so they blend with the graphs.
        lblAbs.BackColor = PBBackground
        lblRifl.BackColor = PBBackground

    End Sub

    Private Sub ButtonSaveAbsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveAbs.Click
        ' A clone goes to the save routine, so OffBmpAbs stays in place for repainting. The saved
        ' image holds only the curves and axes, not the chosen grey, because the grey is never
        ' drawn into OffBmpAbs.
        tmpSBMP = OffBmpAbs.Clone()
        CVC.CVCCommonRoutines.SaveImage(tmpSBMP)
    End Sub

    Private Sub ButtonSaveDiffS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveDiffS.Click
        ' A clone goes to the save routine here too, so the grey background is left out of the
        ' saved image and OffBmpDiff stays available to PBDiffS_Paint.
        tmpSBMP = OffBmpDiff.Clone()
        CVC.CVCCommonRoutines.SaveImage(tmpSBMP)
    End Sub

End Class
