' Plots the result of a Farnsworth-style cap ordering test on a CIE 1931 xy chromaticity diagram.
' Every drawing step paints into an off-screen bitmap (OffBMP through GXY), and the PictureBox
' Paint handler only copies that bitmap to the screen. Each option change rebuilds the whole
' bitmap in CostruzioneLuogoSpettrale and then calls Refresh. The caller must fill OrdineUtente
' and BGCR before the form loads, and Load must run before any rebuild does anything.
Imports CVC
Imports System.Drawing.Graphics
Imports System.Drawing.Pen
Imports System.Drawing.Bitmap
Imports System.Drawing.Color
Imports System.Drawing.SolidBrush
Imports System.Drawing.PointF
Imports System.Math
Public Class frmTestResult
    ''' <summary>
    ''' Pixel position of the chromaticity origin (0,0). A point (x,y) is drawn at (CentroXY.X +
    ''' x*Altezza, CentroXY.Y - y*Altezza), with y subtracted because screen y grows downward.
    ''' </summary>
    Private CentroXY As PointF
    ''' <summary>
    ''' Pixels per one unit of x or y, so the axes drawn in DrawxyYReference are Altezza pixels
    ''' long.
    ''' </summary>
    Private Altezza As Integer
    Private Zoom As Boolean
    ''' <summary>
    ''' Thirteen entries (indices 0 to 12), read in order by ColoraCerchi. Each entry plus one is
    ''' passed to FarnsworthTest.PanelFT.
    ''' </summary>
    Public OrdineUtente(12) As Integer
    ''' <summary>
    ''' Selects the confusion lines: 0 none, 1 protanope, 2 deuteranope, 3 tritanope.
    ''' </summary>
    Private TipoLinea As Integer
    Private CCD As CMFCC.struct_ChromaticityDiagram
    Private GXY As Graphics
    Private OffBMP As Bitmap
    Public BGCR As Color
    ''' <summary>
    ''' Stays False until Load has loaded CCD, so any CheckedChanged raised earlier cannot reach
    ''' code that indexes the still-empty diagram arrays.
    ''' </summary>
    Private INIZIO As Boolean
    Private sSaveFilePath As String
    Private Sub FormRiferimento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Monitor.AdjustForm(Me)

        'filling the background color
        Me.BackColor = BGCR
        'setting default confusion line 
        TipoLinea = 0
        'settings for the sake of convenience
        CCD = CMFCC.ChromaticityDiagram("CIE '31")
        '-------------------------------
        'EVENTS:
        '-------------------------------
        'schedules the redraw operation
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint
        'close
        AddHandler ButtonOK.Click, AddressOf CVC.CVCCommonRoutines.frmClose
        ' Set only after CCD and the handlers are ready. The rebuild that follows produces the
        ' first bitmap.
        INIZIO = True
        CostruzioneLuogoSpettrale()
    End Sub
    Private Sub CostruzioneLuogoSpettrale()
        If INIZIO = False Then Exit Sub
        'set the buffer that will contain the graph
        If GXY IsNot Nothing Then GXY.Dispose()
        If OffBMP IsNot Nothing Then OffBMP.Dispose()
        OffBMP = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        'setting this buffer to the drawer
        GXY = Graphics.FromImage(OffBMP)
        'draw the chromaticity table in reference
        DrawxyYReference()
        'draw the circles of farnsworth relative to each sequence
        ColoraCerchi()
        'draw confusion lines
        Select Case TipoLinea
            Case 0
            Case 1
                'protanope
                Dim xFinale1 As Single
                Dim Yfinale1 As Single
                ' Every line converges on this xy point. For example, with Altezza 400 and origin
                ' (130,440), it lands at (428.8, 338.8).
                xFinale1 = CentroXY.X + (0.747 * Altezza)
                Yfinale1 = CentroXY.Y - (0.253 * Altezza)
                DisegnaLineeConfusione(System.Drawing.Color.Red, xFinale1, Yfinale1)
            Case 2
                'deuteranopic
                Dim xFinale1 As Single
                Dim Yfinale1 As Single
                xFinale1 = CentroXY.X + (1.08 * Altezza)
                ' A negative y, so the point sits below the x axis: CentroXY.Y + 0.08*Altezza.
                Yfinale1 = CentroXY.Y - (-0.08 * Altezza)
                DisegnaLineeConfusione(System.Drawing.Color.Lime, xFinale1, Yfinale1)
            Case 3
                'tritanopic
                Dim xFinale1 As Single
                Dim Yfinale1 As Single
                xFinale1 = CentroXY.X + (0.171 * Altezza)
                ' y is 0, so the point lies on the x axis itself.
                Yfinale1 = CentroXY.Y - (0 * Altezza)
                DisegnaLineeConfusione(System.Drawing.Color.Blue, xFinale1, Yfinale1)
        End Select
    End Sub
    Private Sub DrawxyYReference()
        Dim xRed As Single
        Dim yRed As Single
        Dim xGreen As Single
        Dim yGreen As Single
        Dim xBlue As Single
        Dim yBlue As Single
        Dim xWhite As Single
        Dim yWhite As Single
        Dim xInizio1 As PointF
        Dim xFine2 As PointF
        Dim I As Integer
        Dim MyPen As New Pen(Black, 1)
        ' Normal view: with a 500-pixel box, Altezza = 400 and the origin is (130,440), so
        ' (0.3,0.3) maps to (250,320).
        If Zoom = False Then
            'setting height greater than triangle
            Altezza = PictureBox1.Height - 100
            'setting the zero  so that the entire painting is in the center of buffer
            CentroXY.X = 130
            CentroXY.Y = PictureBox1.Height - 60
        Else
            'magnification 4 x then the initial
            Altezza = (PictureBox1.Height * 4) - 300
            'setting the zero  in the center of buffer
            CentroXY.X = -300
            CentroXY.Y = PictureBox1.Height * 2 - 240
        End If
        'reading values office of primaries
        xRed = Monitor.f.Phosphores.xRCIE31
        yRed = Monitor.f.Phosphores.yRCIE31
        xGreen = Monitor.f.Phosphores.xGCIE31
        yGreen = Monitor.f.Phosphores.yGCIE31
        xBlue = Monitor.f.Phosphores.xBCIE31
        yBlue = Monitor.f.Phosphores.yBCIE31
        xWhite = Monitor.f.Phosphores.xWCIE31
        yWhite = Monitor.f.Phosphores.yWCIE31
        'disegno luogo spettrale
        Dim iUpper As Integer = CCD.xcc.Length
        xInizio1.X = CentroXY.X + CCD.xcc(0) * Altezza
        xInizio1.Y = CentroXY.Y - CCD.ycc(0) * Altezza
        For I = 0 To iUpper - 1
            xFine2.X = CentroXY.X + CCD.xcc(I) * Altezza
            xFine2.Y = CentroXY.Y - CCD.ycc(I) * Altezza
            GXY.DrawLine(MyPen, xInizio1, xFine2)
            xInizio1 = xFine2
        Next
        'disegno linea congiungente estremi
        xInizio1.X = CentroXY.X + CCD.xcc(0) * Altezza
        xInizio1.Y = CentroXY.Y - CCD.ycc(0) * Altezza
        GXY.DrawLine(MyPen, xFine2, xInizio1)
        'disegno assi coordinati
        GXY.DrawLine(MyPen, CentroXY.X, CentroXY.Y, CentroXY.X, CentroXY.Y - Altezza)
        GXY.DrawLine(MyPen, CentroXY.X, CentroXY.Y, CentroXY.X + Altezza, CentroXY.Y)
        'disegno linea triangolo di riferimento
        GXY.DrawLine(MyPen, CentroXY.X, CentroXY.Y - Altezza, CentroXY.X + Altezza, CentroXY.Y)
        'box test
        GXY.DrawLine(MyPen, CentroXY.X + (xRed * Altezza), CentroXY.Y - (yRed * Altezza), CentroXY.X + (xGreen * Altezza), CentroXY.Y - (yGreen * Altezza))
        GXY.DrawLine(MyPen, CentroXY.X + (xGreen * Altezza), CentroXY.Y - (yGreen * Altezza), CentroXY.X + (xBlue * Altezza), CentroXY.Y - (yBlue * Altezza))
        GXY.DrawLine(MyPen, CentroXY.X + (xBlue * Altezza), CentroXY.Y - (yBlue * Altezza), CentroXY.X + (xRed * Altezza), CentroXY.Y - (yRed * Altezza))
        MyPen.Dispose()
    End Sub
    Private Sub ColoraCerchi()
        Dim MyBrush As SolidBrush
        Dim MyPen As New Pen(Black, 1)
        Dim xInizio As PointF, xFine As PointF
        Dim I As Integer
        Dim PFT As FarnsworthTest.struct_PanelFT
        ' The first cap gets only a circle. Each later cap also gets a segment from the previous
        ' cap, so the path follows the user's order.
        PFT = FarnsworthTest.PanelFT(OrdineUtente(0) + 1, 25)
        MyBrush = New SolidBrush(PFT.ColorFT)
        xFine.X = PFT.CIEColorSystems.xyY.x
        xFine.Y = PFT.CIEColorSystems.xyY.y
        xInizio = xFine
        ' The -5 offset centres a 10-pixel circle on the point. The black outline is drawn after
        ' the fill so it stays visible.
        GXY.FillEllipse(MyBrush, CentroXY.X + (xInizio.X * Altezza) - 5, CentroXY.Y - (xInizio.Y * Altezza) - 5, 10, 10)
        MyBrush.Dispose()
        GXY.DrawEllipse(MyPen, CentroXY.X + (xInizio.X * Altezza) - 5, CentroXY.Y - (xInizio.Y * Altezza) - 5, 10, 10)
        For I = 1 To 12
            PFT = FarnsworthTest.PanelFT(OrdineUtente(I) + 1, 25)
            MyBrush = New SolidBrush(PFT.ColorFT)
            xFine.X = PFT.CIEColorSystems.xyY.x
            xFine.Y = PFT.CIEColorSystems.xyY.y
            GXY.FillEllipse(MyBrush, CentroXY.X + (xFine.X * Altezza) - 5, CentroXY.Y - (xFine.Y * Altezza) - 5, 10, 10)
            MyBrush.Dispose()
            GXY.DrawEllipse(MyPen, CentroXY.X + (xFine.X * Altezza) - 5, CentroXY.Y - (xFine.Y * Altezza) - 5, 10, 10)
            GXY.DrawLine(MyPen, CentroXY.X + (xInizio.X * Altezza), CentroXY.Y - (xInizio.Y * Altezza), CentroXY.X + (xFine.X * Altezza), CentroXY.Y - (xFine.Y * Altezza))
            xInizio = xFine
        Next
        MyPen.Dispose()
    End Sub
    Private Sub DisegnaLineeConfusione(ByVal colore As Color, ByVal xFinale As Single, ByVal Yfinale As Single)
        Dim MyPen As Pen
        Dim I As Integer
        Dim xParz As Single
        Dim yParz As Single
        Dim NumLines As Integer = CCD.xcc.Length
        MyPen = New Pen(colore, 1)
        For I = 0 To NumLines - 1 Step 5
            xParz = (CentroXY.X + (CCD.xcc(I) * Altezza))
            yParz = (CentroXY.Y - (CCD.ycc(I) * Altezza))
            GXY.DrawLine(MyPen, xParz, yParz, xFinale, Yfinale)
        Next
        MyPen.Dispose()
    End Sub
    Private Sub RBprotanope_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBprotanope.CheckedChanged
        ' The bitmap is rebuilt first, then Refresh repaints so Paint copies the new image.
        TipoLinea = 1
        CostruzioneLuogoSpettrale()
        Me.Refresh()
    End Sub
    Private Sub RBdeuteranope_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBdeuteranope.CheckedChanged
        TipoLinea = 2
        CostruzioneLuogoSpettrale()
        Me.Refresh()
    End Sub
    Private Sub RBtritanope_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtritanope.CheckedChanged
        TipoLinea = 3
        CostruzioneLuogoSpettrale()
        Me.Refresh()
    End Sub
    Private Sub RBnessuna_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBnessuna.CheckedChanged
        TipoLinea = 0
        CostruzioneLuogoSpettrale()
        Me.Refresh()
    End Sub
    Private Sub ZoomIn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomIn.CheckedChanged
        ' Switching zoom changes CentroXY and Altezza inside DrawxyYReference, so every layer is
        ' redrawn at the new scale.
        If ZoomIn.Checked Then
            Zoom = True
        Else
            Zoom = False
        End If
        CostruzioneLuogoSpettrale()
        Me.Refresh()
    End Sub
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Nothing to copy until the first rebuild has run. The bitmap is drawn unscaled at the
        ' top-left corner.
        If OffBMP Is Nothing = True Then Exit Sub
        Dim GNew As Graphics
        GNew = e.Graphics
        GNew.DrawImage(OffBMP, 0, 0)
    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Saves the bitmap as it currently stands, including the zoom level and any confusion
        ' lines.
        CVC.CVCCommonRoutines.SaveImage(OffBMP)
    End Sub
End Class
