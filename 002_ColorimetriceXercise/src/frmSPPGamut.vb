Public Class frmSPPGamut
    Private LuogoSpettrale() As PointF
    Public sObs, sIll, sTipoI As String
    Private xR, yR, xG, yG, xB, yB, xC, yC, xM, yM, xY, yY As Single
    Private BGC, MWL As Color
    Private INIZIO As Boolean
    Private OffBmp As Bitmap
    Public cl As CVC.ScreenPlatePrinting.struct_InkColorSet
    Private sSaveFilePath As String
    ''' <summary>
    ''' Initialize the frmSPGamut form. 
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSPPGamut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ↓↓↓ Place here the code you want to initialize the form
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False

        ' Set Handlers
        AddHandler PictureBoxGrafico.Paint, AddressOf PictureBoxGrafico_Paint
        AddHandler ButtonOK.Click, AddressOf CVC.CVCCommonRoutines.frmClose

        ' The coordinates must be read before the hexagon is drawn from them.
        Call PrendixyInks()
        Call DrawxyYReference()

    End Sub

    ' Sub routine chiamata dalla form da cui è stata fatta la richiesta di apertura
    ' per l'inizializzazione di quantità non banali quali ad esempio dimensioni
    ' parametri e simili
    Sub InitializefrmSPPGamut(ByVal sInkType As String, ByVal sObserver As String, ByVal sIlluminant As String, ByVal ICS As CVC.ScreenPlatePrinting.struct_InkColorSet)

        ' ↓↓↓ Place here the code to initialize the form
        sTipoI = sInkType
        sObs = sObserver
        sIll = sIlluminant
        ' The ink set is read only by PrendixyInks during Load, so this must be called before the
        ' form is shown; later calls change the labels but not the plot.
        cl = ICS
        LabelOsservatore.Text = sObs
        lblTipoInk.Text = sTipoI
        lblIlluminante.Text = sIll
    End Sub
    ''' <summary>
    ''' Subroutine that reads the xy chromaticity coordinates of the chosen inks
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PrendixyInks()

        xR = cl.RedIC.CIEColorSystems.xyY.x
        yR = cl.RedIC.CIEColorSystems.xyY.y
        xG = cl.GreenIC.CIEColorSystems.xyY.x
        yG = cl.GreenIC.CIEColorSystems.xyY.y
        xB = cl.BlueIC.CIEColorSystems.xyY.x
        yB = cl.BlueIC.CIEColorSystems.xyY.y
        xC = cl.CyanIC.CIEColorSystems.xyY.x
        yC = cl.CyanIC.CIEColorSystems.xyY.y
        xM = cl.MagentaIC.CIEColorSystems.xyY.x
        yM = cl.MagentaIC.CIEColorSystems.xyY.y
        xY = cl.YellowIC.CIEColorSystems.xyY.x
        yY = cl.YellowIC.CIEColorSystems.xyY.y

    End Sub


    ''' <summary>
    ''' Subroutine for generating and presenting a graph that gives the coordinates on
    ''' chromaticity diagram of the colors obtainable with the chosen inks
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawxyYReference()

        Dim OrigCD As PointF
        Dim Pen As Pen
        Dim Graph As Graphics
        Dim NominalScale As Int32

        ' ↓↓↓ Place here the code for graphing
        If OffBmp IsNot Nothing Then OffBmp.Dispose()
        OffBmp = New Bitmap(PictureBoxGrafico.Width, PictureBoxGrafico.Height)
        Graph = Graphics.FromImage(OffBmp)
        ' The pen takes MWL as it is now, so a colour switch needs this whole redraw.
        Pen = New Pen(MWL, 1)

        ' At 440 pixels per unit, x = 0.75 reaches pixel 400 and y = 0.85 reaches 26, inside the
        ' 450×430 picture box.
        NominalScale = 440
        OrigCD.X = 70
        OrigCD.Y = 400

        ' Creates two axis and graphs the Monitor Gammut on Chromaticity Diagram
        OffBmp = CVC.BMPGraphics.AxisCDBMP(OffBmp, OrigCD, MWL, NominalScale)
        ' Each helper returns the bitmap that the next one draws on, so the axes, diagram and
        ' gamut are layered in this order.
        OffBmp = CVC.BMPGraphics.CromaticityDiagramBMP(OffBmp, OrigCD, "CIE '31", MWL, NominalScale, Nothing, False)
        OffBmp = CVC.BMPGraphics.MonitorGammutOnCDBMP(OffBmp, OrigCD, "CIE '31", MWL, NominalScale, Nothing)

        ' Draws the chromaticity coordinates of the inks on the DC
        Graph.Dispose()
        Graph = Graphics.FromImage(OffBmp)

        Dim BrushR As New SolidBrush(Color.Red)
        Dim BrushG As New SolidBrush(Color.Green)
        Dim BrushB As New SolidBrush(Color.Blue)
        Dim BrushC As New SolidBrush(Color.Cyan)
        Dim BrushM As New SolidBrush(Color.Magenta)
        Dim BrushY As New SolidBrush(Color.Yellow)

        ' Chromaticity maps to pixels as X = 70 + x·440 and Y = 400 − y·440, where the minus turns
        ' y upward; subtracting 4 centres the 8-pixel dot. For x=0.64, y=0.33 the dot's corner is
        ' at (347.6, 250.8).
        Graph.FillEllipse(BrushR, OrigCD.X + xR * NominalScale - 4, OrigCD.Y - yR * NominalScale - 4, 8, 8)
        Graph.FillEllipse(BrushB, OrigCD.X + xB * NominalScale - 4, OrigCD.Y - yB * NominalScale - 4, 8, 8)
        Graph.FillEllipse(BrushG, OrigCD.X + xG * NominalScale - 4, OrigCD.Y - yG * NominalScale - 4, 8, 8)
        Graph.FillEllipse(BrushC, OrigCD.X + xC * NominalScale - 4, OrigCD.Y - yC * NominalScale - 4, 8, 8)
        Graph.FillEllipse(BrushM, OrigCD.X + xM * NominalScale - 4, OrigCD.Y - yM * NominalScale - 4, 8, 8)
        Graph.FillEllipse(BrushY, OrigCD.X + xY * NominalScale - 4, OrigCD.Y - yY * NominalScale - 4, 8, 8)

        ' The six lines join the inks in the order red, yellow, green, cyan, blue, magenta and
        ' back to red, so neighbouring hues form the hexagon's edges; pairing them otherwise makes
        ' crossing lines.
        Graph.DrawLine(Pen, OrigCD.X + xR * NominalScale, OrigCD.Y - yR * NominalScale, OrigCD.X + xY * NominalScale, OrigCD.Y - yY * NominalScale)
        Graph.DrawLine(Pen, OrigCD.X + xG * NominalScale, OrigCD.Y - yG * NominalScale, OrigCD.X + xC * NominalScale, OrigCD.Y - yC * NominalScale)
        Graph.DrawLine(Pen, OrigCD.X + xC * NominalScale, OrigCD.Y - yC * NominalScale, OrigCD.X + xB * NominalScale, OrigCD.Y - yB * NominalScale)
        Graph.DrawLine(Pen, OrigCD.X + xB * NominalScale, OrigCD.Y - yB * NominalScale, OrigCD.X + xM * NominalScale, OrigCD.Y - yM * NominalScale)
        Graph.DrawLine(Pen, OrigCD.X + xM * NominalScale, OrigCD.Y - yM * NominalScale, OrigCD.X + xR * NominalScale, OrigCD.Y - yR * NominalScale)
        Graph.DrawLine(Pen, OrigCD.X + xY * NominalScale, OrigCD.Y - yY * NominalScale, OrigCD.X + xG * NominalScale, OrigCD.Y - yG * NominalScale)
        Graph.Dispose()
        Pen.Dispose()
        BrushR.Dispose()
        BrushG.Dispose()
        BrushB.Dispose()
        BrushC.Dispose()
        BrushM.Dispose()
        BrushY.Dispose()

        ' Drawing straight onto the control shows the change at once; Paint redraws from OffBmp
        ' whenever the control is invalidated.
        Graph = PictureBoxGrafico.CreateGraphics()
        Graph.Clear(BGC)
        Graph.DrawImage(OffBmp, 0, 0)
        Graph.Dispose()

    End Sub


    Private Sub PictureBoxGrafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxGrafico.Paint

        Dim Graph As Graphics

        ' Paint can arrive before the first drawing exists.
        If OffBmp Is Nothing Then Exit Sub

        Graph = e.Graphics
        ' Clearing first gives BGC wherever the bitmap is left transparent.
        Graph.Clear(BGC)
        Graph.DrawImage(OffBmp, 0, 0)

    End Sub

    ''' <summary>
    ''' Fires for both the button being cleared and the one being checked; both runs read
    ''' RBBlack.Checked, so they set the same colours.
    ''' </summary>
    Private Sub RBBGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBBlack.CheckedChanged, RBWhite.CheckedChanged

        If RBBlack.Checked Then
            BGC = Color.Black
            MWL = Color.White
        Else
            BGC = Color.White
            MWL = Color.Black
        End If

        Call DrawxyYReference()

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Call CVC.CVCCommonRoutines.SaveImage(OffBmp)
    End Sub

End Class
