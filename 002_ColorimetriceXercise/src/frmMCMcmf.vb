' Shows a set of colour-matching functions converted through a caller-supplied 3x3 matrix, and
' lets the user save the converted values as text or the plot as an image. InitializefrmMCMcmf
' must run before the form loads, because Load uses the stored white point and observer, and
' DisegnaCMF uses MT. DisegnaCMF converts every sample, keeps the results in CMFsave for SaveCMF
' and renders the plot into OffBMPCMF. The Paint handler redraws OffBMPCMF whenever the box
' repaints. The background radio buttons change the colour pair and, once Load has finished its
' first drawing, redraw the plot.
Option Strict On
Option Explicit On
Imports CVC.ColorSpace
Imports CVC.CMFCC
Imports CVC.Monitor
Imports CVC.BMPGraphics
Imports CVC.CVCCommonRoutines


Public Class frmMCMcmf
    ''' <summary>
    ''' Set only at the end of Load, so a CheckedChanged raised earlier does not redraw before the
    ''' matrix and observer are in place.
    ''' </summary>
    Dim INIZIO As Boolean
    Dim OffGraph As Graphics
    Dim OffBMPCMF As Bitmap
    Dim OffBMPCD As Bitmap
    Dim OffBMPRGB As Bitmap
    'Observer type
    Dim sObs As String
    'Monitor xy coordinates of primaries and white
    Dim xR As Single
    Dim yR As Single
    Dim xG As Single
    Dim yG As Single
    Dim xB As Single
    Dim yB As Single
    Dim xW As Single
    Dim yW As Single
    'ABC Transformation matrix
    Dim MT(,) As Single
    'Monitor structures
    Dim XYZn As struct_XYZ
    Dim RGBn As struct_RGB
    Dim sSaveFileName As String
    Dim CMFsave As struct_CMF
    'COLOURS
    Dim BGC As Color
    Dim MWL As Color
    Dim sSaveFilePath As String
    Dim tmpSBMP As Bitmap

    Private Sub frmMCMcmf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Adjust Form:
        'Monitor settings
        AdjustForm(Me)
        Me.ShowIcon = False
        AddHandler PBCMF.Paint, AddressOf PBCMF_Paint
        AddHandler ButtonOK.Click, AddressOf frmClose
        '---------------------------------------------------------
        'Calculate monitor white tristimulus values
        Dim Ycv As Single = 100.0F
        ' White tristimulus values come from the stored white chromaticity, scaled so Y = 100.
        XYZn = ConvertxyYToXYZ(xW, yW, Ycv)
        RGBn = ConvertXYZToRGBMonitor(sObs, XYZn.X, XYZn.Y, XYZn.Z)
        'Set INIZIO=TRUE....
        INIZIO = True
        'Initialization...
        Call DisegnaCMF()
        '-----------------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Only stores its arguments. The caller keeps the same MT array rather than a copy, so later
    ''' changes to it show up in the next redraw.
    ''' </summary>
    Public Sub InitializefrmMCMcmf(ByVal sObserver As String, _
       ByVal xcA As Single, ByVal ycA As Single, _
       ByVal xcB As Single, ByVal ycB As Single, _
       ByVal xcC As Single, ByVal ycC As Single, _
       ByVal xcN As Single, ByVal ycN As Single, _
       ByVal MABCToXYZ(,) As Single)
        '---------------------------------------------------------------------------------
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
    Private Sub DisegnaCMF()
        'Display the cmf functions
        '---------------------------------------------------------------------------------
        Dim CMFob As struct_CMF = CMF(sObs)
        Dim cmfs As Integer = CMFob.Xcmf.Length
        Dim ii As Integer
        Dim Xcmft(cmfs - 1) As Single
        Dim Ycmft(cmfs - 1) As Single
        Dim Zcmft(cmfs - 1) As Single
        ' Starting at 0 means that if every converted value is negative, the label shows 0.
        Dim MaxCMF As Single = 0
        '----------------------------------------------------------------
        CMFsave = New struct_CMF(cmfs)
        CMFsave.WaveLength = CMFob.WaveLength
        '----------------------------------------------------------------
        For ii = 0 To cmfs - 1
            '--------------------------------------------------------------------------------------
            Xcmft(ii) = MT(0, 0) * CMFob.Xcmf(ii) + MT(0, 1) * CMFob.Ycmf(ii) + MT(0, 2) * CMFob.Zcmf(ii)
            Ycmft(ii) = MT(1, 0) * CMFob.Xcmf(ii) + MT(1, 1) * CMFob.Ycmf(ii) + MT(1, 2) * CMFob.Zcmf(ii)
            Zcmft(ii) = MT(2, 0) * CMFob.Xcmf(ii) + MT(2, 1) * CMFob.Ycmf(ii) + MT(2, 2) * CMFob.Zcmf(ii)
            '-------------------------------------------------------------------------------------
            CMFsave.Xcmf(ii) = Xcmft(ii)
            CMFsave.Ycmf(ii) = Ycmft(ii)
            CMFsave.Zcmf(ii) = Zcmft(ii)
            '--------------------------------------------------------------------------------------
            If Xcmft(ii) > MaxCMF Then MaxCMF = Xcmft(ii)
            If Ycmft(ii) > MaxCMF Then MaxCMF = Ycmft(ii)
            If Zcmft(ii) > MaxCMF Then MaxCMF = Zcmft(ii)
        Next
        ' Shows the largest converted value over all three functions, rounded to four decimals.
        lblMaxcmf.Text = CStr(Math.Round(MaxCMF, 4))
        '--------------------------------------------------------------------------
        If OffBMPCMF IsNot Nothing Then OffBMPCMF.Dispose()
        OffBMPCMF = New Bitmap(PBCMF.Width, PBCMF.Height)
        ' The returned bitmap becomes the cached image that Paint and the image save use.
        OffBMPCMF = CMFBMP(OffBMPCMF, sObs, MT, True, MWL, 130.0F, MWL)
        ' Draws at once through a temporary Graphics. Persistent display relies on PBCMF_Paint
        ' repainting from OffBMPCMF.
        OffGraph = PBCMF.CreateGraphics()
        'Delete everything
        OffGraph.Clear(BGC)
        OffGraph.DrawImage(OffBMPCMF, 0, 0)
        OffGraph.Dispose()
    End Sub
    Private Sub PBCMF_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBCMF.Paint
        ' A repaint can arrive before the first DisegnaCMF has built the bitmap.
        If OffBMPCMF Is Nothing Then Exit Sub
        Dim g As Graphics = e.Graphics
        g.Clear(BGC)
        g.DrawImage(OffBMPCMF, 0, 0)
    End Sub

    Private Sub ButtonSaveCMF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCMF.Click
        ' The clone gives SaveImage its own copy, so a later redraw that disposes OffBMPCMF does
        ' not affect it.
        tmpSBMP = CType(OffBMPCMF.Clone, Bitmap)
        SaveImage(tmpSBMP)
    End Sub
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        ' Writing happens only in FileOk, so cancelling the dialog saves nothing.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        '--------------------------------------------
        sSaveFileName = SaveFileDialog1.FileName
        Call SaveCMF(sSaveFileName)
        '--------------------------------------------
    End Sub
    ''' <summary>
    ''' Writes the count of samples on the first line, then one "wavelength , x , y , z" line per
    ''' sample from the values last computed by DisegnaCMF.
    ''' </summary>
    Public Sub SaveCMF(ByVal sSaveFilePath As String)
        '---------------------------------------------------------------
        Dim sSavestring As String
        Dim iLength As Integer
        Dim ii As Integer
        '---------------------------------------------------------------
        FileOpen(1, sSaveFilePath, OpenMode.Output)
        iLength = CMFsave.WaveLength.Length
        PrintLine(1, Trim(CStr(iLength)))
        For ii = 0 To (iLength - 1)
            sSavestring = _
             CStr(CMFsave.WaveLength(ii)) & " , " & _
             CStr(CMFsave.Xcmf(ii)) & " , " & _
             CStr(CMFsave.Ycmf(ii)) & " , " & _
             CStr(CMFsave.Zcmf(ii))
            PrintLine(1, sSavestring)
        Next ii
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Shared by both radio buttons. The colours depend only on RBBlack.Checked, so either button's
    ''' event gives the same result.
    ''' </summary>
    Private Sub RBBGC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBBlack.CheckedChanged, RBWhite.CheckedChanged
        If RBBlack.Checked Then
            BGC = Color.Black
            MWL = Color.White
            lblMaxcmf.BackColor = BGC
            lblMaxcmf.ForeColor = MWL
            lblZero.BackColor = BGC
            lblZero.ForeColor = MWL
            lblNote.BackColor = BGC
            lblNote.ForeColor = MWL
        Else
            BGC = Color.White
            MWL = Color.Black
            lblMaxcmf.BackColor = BGC
            lblMaxcmf.ForeColor = MWL
            lblZero.BackColor = BGC
            lblZero.ForeColor = MWL
            lblNote.BackColor = BGC
            lblNote.ForeColor = MWL
        End If
        '----------------------------------------------------------------------------------------
        If INIZIO = True Then
            Call DisegnaCMF()
        Else : Exit Sub
        End If
    End Sub
End Class
