' Shows a monitor's gamut twice: once on a chromaticity diagram and once on a diagram built from a
' primaries-to-XYZ matrix, each marking the white point in its own monitor colour.
' InitializefrmMCMGraph must run before the form loads. The Load handler reads the stored white
' chromaticity, observer, primaries and matrix from it. Each diagram is composed layer by layer in
' an offscreen bitmap through a chain of BMPGraphics calls and drawn once at load. The Paint
' handlers then redraw it from that bitmap, and the save buttons export copies of it. The observer
' name also picks the subscript text shown beside the x and y labels.
Imports CVC
Imports CVC.CVCCommonRoutines
Imports CVC.CMFCC

Public Class frmMCMGraph
    Private INIZIO As Boolean
    Private OffGraph As Graphics
    'Offscreen bitmap fro monitor CMF curves
    Private OffBMPCMF As Bitmap
    'Offscreen bitmap for monitor PBCD
    Private OffBMPCD As Bitmap
    'Offscreen bitmap for monitor PBRGB
    Private OffBMPRGB As Bitmap

    ''' <summary>
    ''' Observer name. It is matched against fixed strings for the axis labels and passed to the
    ''' diagram and RGB conversion routines.
    ''' </summary>
    Private sObs As String
    ''' <summary>
    ''' Chromaticities of the primaries and white point. They are only set by InitializefrmMCMGraph
    ''' and stay zero if it is never called.
    ''' </summary>
    Private xR As Single
    Private yR As Single
    Private xG As Single
    Private yG As Single
    Private xB As Single
    Private yB As Single
    Private xW As Single
    Private yW As Single
    ''' <summary>
    ''' Matrix from primaries to XYZ. Assignment keeps the caller's array reference, and only the
    ''' ABC diagram uses it.
    ''' </summary>
    Private MT(,) As Single
    ''' <summary>
    ''' White point in XYZ and in monitor RGB, computed once at load and shared by both drawing
    ''' routines.
    ''' </summary>
    Private XYZn As ColorSpace.struct_XYZ
    Private RGBn As ColorSpace.struct_RGB

    Dim sSaveFileName As String

    Dim CMFsave As struct_CMF

    ''' <summary>
    ''' Background and line colours chosen by the radio buttons. BGC is used to clear the surface in
    ''' PBCMF_Paint.
    ''' </summary>
    Dim BGC As Color
    Dim MWL As Color

    Dim sSaveFilePath As String

    Dim tmpSBMP As Bitmap

    Private Sub frmMCMGraph_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler PBCD.Paint, AddressOf PBCD_Paint
        AddHandler PBRGB.Paint, AddressOf PBRGB_Paint

        Dim YWhite As Single = 100.0
        ' Fixing Y at 100 turns the white chromaticity into a full-luminance XYZ before it is
        ' converted to monitor RGB.
        XYZn = ColorSpace.ConvertxyYToXYZ(xW, yW, YWhite)

        RGBn = ColorSpace.ConvertXYZToRGBMonitor(sObs, XYZn.X, XYZn.Y, XYZn.Z)
        ' Labels are set before drawing so they match the observer the diagrams use.
        VisualizzaPendici()
        INIZIO = True

        ' Both diagrams colour the white point from RGBn, so they must be drawn after RGBn is
        ' computed above.
        DisegnaCD()
        DisegnaRGB()
    End Sub

    ''' <summary>
    ''' Restores plain x and y labels with hidden subscripts, so nothing from an earlier observer
    ''' stays visible.
    ''' </summary>
    Private Sub ResettaPendici()
        pendice1.Visible = False
        pendice2.Visible = False
        pendice1.Text = ""
        pendice2.Text = ""

        lblx.Text = "x"
        lbly.Text = "y"
    End Sub

    Private Sub SetPendiciCIE()
        ' "CIE '31" keeps the reset state with no subscripts, and so does any unmatched name.
        Select Case sObs
            Case "CIE '31"
            Case "CIE '64"
                pendice1.Text = "10"
                pendice2.Text = "10"
                pendice1.Visible = True
                pendice2.Visible = True
            Case "CIE SDO '31"
                pendice1.Text = "SDO"
                pendice2.Text = "SDO"
                pendice1.Visible = True
                pendice2.Visible = True
            Case "CIE SDO '64"
                pendice1.Text = "SDO,10"
                pendice2.Text = "SDO,10"
                pendice1.Visible = True
                pendice2.Visible = True
        End Select


    End Sub

    Private Sub SetPendiciFund()
        Select Case sObs
            ' "VOS XYZ" primes the axis labels instead of showing subscripts.
            Case "VOS XYZ"
                lblx.Text = "x'"
                lbly.Text = "y'"
            Case "SS2 XYZ"
                pendice1.Text = "F"
                pendice2.Text = "F"
                pendice1.Visible = True
                pendice2.Visible = True
            Case "SS10 XYZ"
                pendice1.Text = "F,10"
                pendice2.Text = "F,10"
                pendice1.Visible = True
                pendice2.Visible = True
        End Select


    End Sub

    Private Sub VisualizzaPendici()
        ResettaPendici()

        Select Case sObs
            Case "CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64"
                SetPendiciCIE()
            Case "VOS XYZ", "SS2 XYZ", "SS10 XYZ"
                SetPendiciFund()
        End Select
    End Sub


    ''' <summary>
    ''' Only stores its arguments and does no drawing, so it must be called before the form is
    ''' shown.
    ''' </summary>
    Sub InitializefrmMCMGraph(ByVal sObserver As String, _
    ByVal xcA As Single, ByVal ycA As Single, _
    ByVal xcB As Single, ByVal ycB As Single, _
    ByVal xcC As Single, ByVal ycC As Single, _
    ByVal xcN As Single, ByVal ycN As Single, _
    ByVal MABCToXYZ(,) As Single)

        xR = xcA
        yR = ycA
        xG = xcB
        yG = ycB
        xB = xcC
        yB = ycC
        xW = xcN
        yW = ycN
        sObs = sObserver
        MT = MABCToXYZ
    End Sub

    Private Sub DisegnaCD()
        Dim CDCenter As PointF
        Dim CDRadius As Single

        ' Every BMPGraphics call receives this centre and radius, so all layers share one pixel
        ' mapping of chromaticity.
        CDRadius = 320.0
        CDCenter.X = 40.0
        CDCenter.Y = 330.0

        ' Each library call returns the bitmap that becomes the next call's input. Layers are
        ' drawn in order (background, frame, gamut, white point), so later ones sit on top.
        OffBMPCD = New Bitmap(PBCD.Width, PBCD.Height)

        'Draw Background
        OffBMPCD = BMPGraphics.CromaticityDiagramBMP(OffBMPCD, CDCenter, sObs, Color.Black, CDRadius, Nothing, False)

        'Draws triangle frames
        OffBMPCD = BMPGraphics.TriangleFrameCDBMP(OffBMPCD, CDCenter, Color.Black, CDRadius)

        'Draws monitor gamut
        OffBMPCD = BMPGraphics.MonitorGammutOnCDBMP(OffBMPCD, CDCenter, sObs, xR, yR, xG, yG, xB, yB, Color.Black, CDRadius)

        'Draws white point
        Dim myPen As Pen = New Pen(Color.Black, 1)
        Dim Pcenter As PointF
        Pcenter.X = xW
        Pcenter.Y = yW

        Dim R As Integer
        Dim G As Integer
        Dim B As Integer

        ' Assigning the Single channels to Integer rounds them. Color.FromArgb throws
        ' ArgumentException if any channel falls outside 0 to 255.
        R = RGBn.R
        G = RGBn.G
        B = RGBn.B

        Dim myColor As Color = Color.FromArgb(R, G, B)
        Dim myBrush As SolidBrush = New SolidBrush(myColor)
        OffBMPCD = BMPGraphics.DrawPointFromCenterBMP(OffBMPCD, CDCenter, Pcenter, 10.0, myColor, Color.Black, CDRadius, Nothing)


        ' This draws straight onto the control only once. Later repaints come from PBCD_Paint
        ' using the stored bitmap, because drawing through CreateGraphics is not retained.
        OffGraph = PBCD.CreateGraphics()
        OffGraph.DrawImage(OffBMPCD, 0, 0)
        OffGraph.Dispose()
        myBrush.Dispose()
        myPen.Dispose()
    End Sub

    Private Sub DisegnaRGB()
        Dim CDCenter As PointF
        Dim CDRadius As Single

        ' Uses a smaller radius and a different centre than the chromaticity diagram, sized for
        ' the ABC picture box.
        CDRadius = 220.0
        CDCenter.X = 100.0
        CDCenter.Y = 270.0

        OffBMPRGB = New Bitmap(PBRGB.Width, PBRGB.Height)

        'Draw Background
        OffBMPRGB = BMPGraphics.ABCDiagramBMP(OffBMPRGB, CDCenter, sObs, MT, Color.Black, CDRadius, False)

        'Draws triangle frames
        OffBMPRGB = BMPGraphics.TriangleFrameABCDBMP(OffBMPRGB, CDCenter, MT, Color.Black, CDRadius)

        'Draws monitor gamut
        OffBMPRGB = BMPGraphics.MonitorGammutOnABCDBMP(OffBMPRGB, CDCenter, sObs, MT, xR, yR, xG, yG, xB, yB, Color.Black, CDRadius)

        'Draws white point
        Dim myPen As Pen = New Pen(Color.Black, 1)
        Dim Pcenter As PointF
        Pcenter.X = xW
        Pcenter.Y = yW

        Dim R As Integer
        Dim G As Integer
        Dim B As Integer

        R = RGBn.R
        G = RGBn.G
        B = RGBn.B

        Dim myColor As Color = Color.FromArgb(R, G, B)
        Dim myBrush As SolidBrush = New SolidBrush(myColor)
        ' This overload takes MT, so the white point is placed through the matrix on the ABC
        ' diagram.
        OffBMPRGB = BMPGraphics.DrawPointFromCenterBMP(OffBMPRGB, CDCenter, MT, Pcenter, 10.0, myColor, Color.Black, CDRadius)

        OffGraph = PBRGB.CreateGraphics()
        OffGraph.DrawImage(OffBMPRGB, 0, 0)
        OffGraph.Dispose()
        myBrush.Dispose()
        myPen.Dispose()
    End Sub

    Private Sub PBCMF_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Skips painting until the bitmap exists.
        If OffBMPCMF Is Nothing Then Exit Sub
        Dim g As System.Drawing.Graphics = e.Graphics
        g.Clear(BGC)
        g.DrawImage(OffBMPCMF, 0, 0)
    End Sub

    Private Sub PBCD_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBCD.Paint
        ' Paint can fire before Load has built the bitmap, so it draws nothing until then.
        If OffBMPCD Is Nothing Then Exit Sub
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPCD, 0, 0)
    End Sub

    Private Sub PBRGB_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBRGB.Paint
        If OffBMPRGB Is Nothing Then Exit Sub
        Dim g As System.Drawing.Graphics = e.Graphics
        g.DrawImage(OffBMPRGB, 0, 0)
    End Sub

    Private Sub ButtonSaveCD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCD.Click
        ' A clone is saved so the displayed bitmap is not handed to SaveImage itself.
        tmpSBMP = OffBMPCD.Clone
        SaveImage(tmpSBMP)
    End Sub

    Private Sub ButtonSaveABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveABC.Click
        tmpSBMP = OffBMPRGB.Clone
        SaveImage(tmpSBMP)
    End Sub

    ''' <summary>
    ''' One handler serves both radio buttons. Black background pairs with white lines, and
    ''' otherwise the reverse.
    ''' </summary>
    Private Sub RBBGC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBWhite.CheckedChanged, RBBlack.CheckedChanged
        If RBBlack.Checked Then
            BGC = Color.Black
            MWL = Color.White
        Else
            BGC = Color.White
            MWL = Color.Black
        End If
        If INIZIO = False Then Exit Sub

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        ' Closes the dialog without returning any result to the caller.
        Me.Close()
    End Sub

End Class
