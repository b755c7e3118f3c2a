' Builds a chromaticity diagram on an off-screen bitmap and then copies it onto the picture box. A
' radio-button choice sets the scale, the pixel origin and the projection text. Check boxes set
' the flags that decide which overlays are drawn. ButtonVisualizza_Click makes a fresh bitmap and
' passes it through a chain of CVC.BMPGraphics routines, keeping the bitmap each one returns. The
' Paint handler and the save button both reuse that last bitmap, so ImpostaGrafico must run after
' Choice changes and before a render.
Imports CVC.CVCCommonRoutines
Public Class frmChromaticityDiagram
    Dim myPen As New Pen(Color.Black)
    Dim Xorig As Integer
    Dim Yorig As Integer
    ''' <summary>
    ''' FS is the scale passed to every drawing routine together with Centroxy; for example, Choice
    ''' 1 sets it to 450.
    ''' </summary>
    Dim FS As Integer

    ''' <summary>
    ''' Centroxy is the pixel origin built from Xorig and Yorig. It goes stale unless ImpostaGrafico
    ''' runs after Choice changes.
    ''' </summary>
    Dim Centroxy As PointF
    ''' <summary>
    ''' Choice runs from 1 to 11 and comes from the radio button name; a value outside that range
    ''' keeps the previous layout.
    ''' </summary>
    Dim Choice As Integer
    ''' <summary>
    ''' sProjection is the radio button's caption, passed unchanged to the drawing routines.
    ''' </summary>
    Dim sProjection As String
    ''' <summary>
    ''' OffBMP is Nothing until the first render; after that, each drawing step replaces it with the
    ''' bitmap the library returns.
    ''' </summary>
    Dim OffBMP As Bitmap
    Dim OffGraph As Graphics
    ''' <summary>
    ''' These flags mirror the check boxes and are read only during a render, so toggling a box does
    ''' not redraw by itself.
    ''' </summary>
    Dim EllMacAdam As Boolean
    Dim RegMonitor As Boolean
    Dim LuogoPlanck As Boolean
    Dim Valxy As Boolean
    Dim INIZIO As Boolean

    Dim sSaveFilePath As String

    Private Sub frmChromaticityDiagram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        INIZIO = True
        Choice = 1
        ImpostaGrafico()
        AddHandler PBGrafico.Paint, AddressOf PBGrafico_Paint
        INIZIO = True
        ' The form opens with the Choice 1 layout already rendered.
        ButtonVisualizza_Click(Me, e)
    End Sub


    ''' <summary>
    ''' Maps Choice to scale, origin and axis labels; for example, Choice 2 gives FS 150, origin
    ''' (300, 350) and axes r and g. Blocks that do not match leave the fields untouched.
    ''' </summary>
    Private Sub ImpostaGrafico()

        If Choice = 1 Then
            FS = 450
            Xorig = 150
            Yorig = 400
            Labelx.Text = "x"
            Labely.Text = "y"
        End If
        If Choice = 2 Then
            FS = 150
            Xorig = 300
            Yorig = 350
            Labelx.Text = "r"
            Labely.Text = "g"
        End If
        If Choice = 3 Then
            FS = 500
            Xorig = 50
            Yorig = 400
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 4 Then
            FS = 500
            Xorig = 336
            Yorig = 150
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 5 Then
            FS = 350
            Xorig = 200
            Yorig = 375
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 6 Then
            FS = 550
            Xorig = 300
            Yorig = 150
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 7 Then
            FS = 875
            Xorig = 50
            Yorig = 400
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 8 Then
            FS = 1000
            Xorig = 210
            Yorig = 350
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 9 Then
            FS = 600
            Xorig = 25
            Yorig = 375
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 10 Then
            FS = 775
            Xorig = 200
            Yorig = 400
            Labelx.Text = "a"
            Labely.Text = "b"
        End If
        If Choice = 11 Then
            FS = 650
            Xorig = 75
            Yorig = 400
            Labelx.Text = "u'"
            Labely.Text = "v'"
        End If

        ' Centroxy is rebuilt here so that every later drawing call uses the layout just chosen.
        Centroxy = New PointF(Xorig, Yorig)

    End Sub

    ''' <summary>
    ''' Procedura che disegna il diagramma delle cromaticita
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawxyYReference()

        ' The diagram is drawn after the axes and grid, and the overlays go on top of it.
        OffBMP = Cvc.BMPGraphics.CromaticityDiagramBMP(OffBMP, Centroxy, "CIE '31", Color.Black, FS, sProjection)

    End Sub

    ''' <summary>
    ''' Procedura che disegna le ellissi di Mac Adam nel grafico
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VisualizzaEllMacAdam()

        OffBMP = Cvc.BMPGraphics.MacAdamEllipsesOnCDBMP(OffBMP, Centroxy, Color.Red, FS, sProjection)

    End Sub

    ''' <summary>
    ''' Procedura che disegna il riferimento dello spazio cromatico di un monitor
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VisualizzaRiferimentoMonitor()

        OffBMP = Cvc.BMPGraphics.MonitorGammutOnCDBMP(OffBMP, Centroxy, "CIE '31", Color.Black, FS, sProjection)

    End Sub

    ''' <summary>
    '''  Procedura che disegna il riferimento della linea di Planck nello spazio cromatico
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub VisualizzaRiferimentoLineaPlanck()

        OffBMP = Cvc.BMPGraphics.PlanckLineOnCDBMP(OffBMP, Centroxy, Color.Black, FS, sProjection)

    End Sub

    ''' <summary>
    ''' Takes x and y from the text boxes with Y fixed at 100. It converts xyY to XYZ and then to
    ''' monitor RGB, and draws a size-10 point in that colour with a black outline.
    ''' </summary>
    Private Sub VisualizzaValxy()

        Dim XYZ As Cvc.ColorSpace.struct_XYZ
        Dim pt_xy As PointF
        Dim col_x As Double
        Dim col_y As Double
        Dim lum_Y As Double
        ' The text boxes are converted with the current culture, and empty or non-numeric text
        ' leaves the point undrawn.
        Dim sx As Single
        Dim sy As Single
        If Not Single.TryParse(txtPv.Text, sx) OrElse Not Single.TryParse(txtSv.Text, sy) Then Exit Sub
        col_x = sx
        col_y = sy
        lum_Y = 100
        ' pt_xy holds chromaticity values, not pixels; the drawing routine places it using
        ' Centroxy and FS.
        pt_xy.X = col_x
        pt_xy.Y = col_y
        XYZ = Cvc.ColorSpace.ConvertxyYToXYZ(col_x, col_y, lum_Y)
        Dim RGB As Cvc.ColorSpace.struct_RGB
        RGB = Cvc.ColorSpace.ConvertXYZToRGBMonitor("CIE '31", XYZ.X, XYZ.Y, XYZ.Z)
        ' Color.FromArgb throws unless each component is within 0 to 255, so the converted colour
        ' must fall in that range.
        Dim petColor As Color = Color.FromArgb(RGB.R, RGB.G, RGB.B)

        OffBMP = Cvc.BMPGraphics.DrawPointFromCenterBMP(OffBMP, Centroxy, pt_xy, 10, petColor, Color.Black, FS, sProjection)

    End Sub

    Private Sub VisualizzaAssi()

        OffBMP = Cvc.BMPGraphics.AxisCDBMP(OffBMP, Centroxy, Color.Black, FS)

    End Sub

    Private Sub VisualizzaReticolo()

        OffBMP = Cvc.BMPGraphics.NetOnCDBMP(OffBMP, Centroxy, Color.Blue, FS, sProjection)

    End Sub

    ''' <summary>
    ''' Clears the visible surface but does not render; the new layout appears only on the next
    ''' ButtonVisualizza click, and a Paint before then shows the old OffBMP again.
    ''' </summary>
    Private Sub RBValIngr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB8.CheckedChanged, RB7.CheckedChanged, RB6.CheckedChanged, RB5.CheckedChanged, RB4.CheckedChanged, RB3.CheckedChanged, RB2.CheckedChanged, RB11.CheckedChanged, RB10.CheckedChanged, RB1.CheckedChanged, RB9.CheckedChanged
        Dim rBTemp As RadioButton = CType(sender, RadioButton)
        Dim sName As String = rBTemp.Name
        ' Changing a radio button's caption changes the string every drawing routine receives.
        sProjection = rBTemp.Text
        Select Case sName
            Case "RB1"
                Choice = 1
            Case "RB2"
                Choice = 2
            Case "RB3"
                Choice = 3
            Case "RB4"
                Choice = 4
            Case "RB5"
                Choice = 5
            Case "RB6"
                Choice = 6
            Case "RB7"
                Choice = 7
            Case "RB8"
                Choice = 8
            Case "RB9"
                Choice = 9
            Case "RB10"
                Choice = 10
            Case "RB11"
                Choice = 11
        End Select

        Call ImpostaGrafico()

        Dim pDraw As Graphics = PBGrafico.CreateGraphics
        pDraw.Clear(Color.White)
        pDraw.Dispose()

    End Sub

    Private Sub CB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB1.CheckedChanged
        If CB1.Checked Then EllMacAdam = True Else EllMacAdam = False
    End Sub

    Private Sub CB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB2.CheckedChanged
        If CB2.Checked Then RegMonitor = True Else RegMonitor = False
    End Sub

    Private Sub CB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB3.CheckedChanged
        If CB3.Checked Then LuogoPlanck = True Else LuogoPlanck = False
    End Sub

    Private Sub CB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB4.CheckedChanged
        ' The value panel is shown only while the point overlay is enabled, so its text boxes are
        ' hidden whenever they are unused.
        If CB4.Checked Then
            Valxy = True
            PNVal.Visible = True
        Else
            Valxy = False
            PNVal.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Layers are drawn in a fixed order: axes, grid, diagram, MacAdam ellipses, monitor gamut,
    ''' Planck line, then the point. Each later layer covers the earlier ones.
    ''' </summary>
    Private Sub ButtonVisualizza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVisualizza.Click
        ProgressBar1.Visible = True
        ProgressBar1.Value = 0
        ' A new bitmap is made each time, sized to the picture box at this moment, and the
        ' previous image is discarded. The Bitmap constructor throws if the width or height is
        ' zero.
        OffBMP = New Bitmap(PBGrafico.Width, PBGrafico.Height)
        OffGraph = Graphics.FromImage(OffBMP)

        'Sistema di riferimento
        Call VisualizzaAssi()
        Call VisualizzaReticolo()

        ProgressBar1.Value = 10
        Call DrawxyYReference()

        ProgressBar1.Value = 20

        If EllMacAdam Then Call VisualizzaEllMacAdam()

        ProgressBar1.Value = 30

        If RegMonitor Then Call VisualizzaRiferimentoMonitor()

        ProgressBar1.Value = 40

        If LuogoPlanck Then Call VisualizzaRiferimentoLineaPlanck()

        ProgressBar1.Value = 50

        If Valxy Then Call VisualizzaValxy()

        ProgressBar1.Value = 60

        ' Draws straight to the control once; later repaints come from PBGrafico_Paint using the
        ' same OffBMP.
        Dim pDraw As Graphics = PBGrafico.CreateGraphics
        pDraw.Clear(Color.White)
        ProgressBar1.Value = 70

        pDraw.DrawImage(OffBMP, 0, 0)
        pDraw.Dispose()

        ProgressBar1.Value = 80

        ProgressBar1.Visible = False

    End Sub

    Private Sub PBGrafico_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBGrafico.Paint
        ' Before the first render there is nothing to paint.
        If OffBMP Is Nothing Then
            Exit Sub
        End If
        Dim pDraw As Graphics = e.Graphics
        pDraw.DrawImage(OffBMP, 0, 0)
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' Saves the bitmap from the last render, which may not match check boxes or a radio choice
        ' changed since then.
        Call SaveImage(OffBMP)
    End Sub
End Class
