Imports System.IO.File
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Public Class frmLandoltC
    Dim INIZIO As Boolean
    'variabili che mantengono in memoria gli ultimi valori degli scrollbars dei due colori
    Dim tmpSup, tmpInf, tmpC As Integer

    'VARIABILI GRAFICHE NECESSARIE PER IL DOUBLE BUFFERING
    Dim OffBMP As Bitmap
    Dim OffGraph As Graphics

    'STILO PER DISEGNARE PIU' FACILMENTE E IN MANIERA SMOOTH LE CURVE 
    Dim CurvePath As GraphicsPath

    'PENNELLO PER SAPER COLORARE LE CURVE CON IL RISPETTIVO COLORE
    Dim myBrush As SolidBrush 'PER LE SOMMATORIE

    'VARIABILI COLORE DEI FONDI
    Dim coloreSuperiore, coloreInferiore, coloreC As System.Drawing.Color

    'STRINGA CONTENETE IL PERCORSO PER SALVARE L'IMMAGINE
    Dim sSaveFilePath As String

    Private Sub frmLandoltC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        Me.ShowIcon = False
        'setto i valori di default 
        tmpSup = SBColoreSuperiore.Value
        tmpInf = SBColoreInferiore.Value
        tmpC = SBC.Value
        SBsupR.Value = 128
        SBsupG.Value = 128
        SBsupB.Value = 128

        SBinfR.Value = 0
        SBinfG.Value = 0
        SBinfB.Value = 0

        SBcR.Value = 64
        SBcG.Value = 64
        SBcB.Value = 64

        ' The colours are read back only after the defaults above have been set on the sliders.
        coloreSuperiore = Color.FromArgb(SBsupR.Value, SBsupG.Value, SBsupB.Value)
        coloreInferiore = Color.FromArgb(SBinfR.Value, SBinfG.Value, SBinfB.Value)
        coloreC = Color.FromArgb(SBcR.Value, SBcG.Value, SBcB.Value)

        lblRU.Text = SBsupR.Value
        lblGU.Text = SBsupG.Value
        lblBU.Text = SBsupB.Value

        lblRL.Text = SBinfR.Value
        lblGL.Text = SBinfG.Value
        lblBL.Text = SBinfB.Value

        lblRC.Text = SBcR.Value
        lblGC.Text = SBcG.Value
        lblBC.Text = SBcB.Value

        AddHandler PBCL.Paint, AddressOf PBCL_Paint

        ' Drawing is enabled only now, once all three colours hold their starting values.
        INIZIO = True

        Disegna()

        'Definisco le opzioni da visualizzare in SavefileDialog1:
        SaveFileDialog1.Filter = _
          "PNG (*.PNG)|*.PNG|" & _
          "WMF (*.wmf)|*.wmf|" & _
          "TIFF (*.TIFF)|*.tiff"
    End Sub
    '-----------------------SCROLLBARS-----------------------------------------------------------

    Private Sub SBsup_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBsupR.Scroll, SBsupG.Scroll, SBsupB.Scroll
        ' The colour is rebuilt from all three sliders, whichever one was moved.
        coloreSuperiore = Color.FromArgb(SBsupR.Value, SBsupG.Value, SBsupB.Value)
        CambiaLabels()
    End Sub

    Private Sub SBinf_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBinfR.Scroll, SBinfG.Scroll, SBinfB.Scroll
        coloreInferiore = Color.FromArgb(SBinfR.Value, SBinfG.Value, SBinfB.Value)
        CambiaLabels()
    End Sub

    Private Sub SBcLandolt_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBcR.Scroll, SBcG.Scroll, SBcB.Scroll
        coloreC = Color.FromArgb(SBcR.Value, SBcG.Value, SBcB.Value)
        CambiaLabels()
    End Sub

    Private Sub SBColoreSuperiore_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBColoreSuperiore.Scroll

        ' Only the direction of the move counts. Each Scroll event shifts all three channels by
        ' exactly one, however far the slider travelled, so the 0 to 100000 range only gives room
        ' to keep moving. An event whose value equals tmpSup (the end of a scroll) is ignored.
        If SBColoreSuperiore.Value < tmpSup Then
            tmpSup = SBColoreSuperiore.Value
            ' The step is skipped unless all three channels can move, which keeps the gaps between
            ' channels. For example (128,128,0) can never get darker here.
            If SBsupR.Value > 0 And SBsupG.Value > 0 And SBsupB.Value > 0 Then
                SBsupR.Value -= 1
                SBsupG.Value -= 1
                SBsupB.Value -= 1
                coloreSuperiore = Color.FromArgb(SBsupR.Value, SBsupG.Value, SBsupB.Value)
            End If
        ElseIf SBColoreSuperiore.Value > tmpSup Then
            tmpSup = SBColoreSuperiore.Value
            ' Likewise no channel may pass 255: (255,200,200) cannot get brighter.
            If SBsupR.Value < 255 And SBsupG.Value < 255 And SBsupB.Value < 255 Then
                SBsupR.Value += 1
                SBsupG.Value += 1
                SBsupB.Value += 1
                coloreSuperiore = Color.FromArgb(SBsupR.Value, SBsupG.Value, SBsupB.Value)
            End If
        End If
        CambiaLabels()
    End Sub

    Private Sub SBColoreInferiore_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBColoreInferiore.Scroll

        If SBColoreInferiore.Value < tmpInf Then
            tmpInf = SBColoreInferiore.Value
            ' Same rule as the upper side: all three channels move together or not at all.
            If SBinfR.Value > 0 And SBinfG.Value > 0 And SBinfB.Value > 0 Then
                SBinfR.Value -= 1
                SBinfG.Value -= 1
                SBinfB.Value -= 1
                coloreInferiore = Color.FromArgb(SBinfR.Value, SBinfG.Value, SBinfB.Value)
            End If
        ElseIf SBColoreInferiore.Value > tmpInf Then
            tmpInf = SBColoreInferiore.Value
            If SBinfR.Value < 255 And SBinfG.Value < 255 And SBinfB.Value < 255 Then
                SBinfR.Value += 1
                SBinfG.Value += 1
                SBinfB.Value += 1
                coloreInferiore = Color.FromArgb(SBinfR.Value, SBinfG.Value, SBinfB.Value)
            End If
        End If
        CambiaLabels()
    End Sub

    Private Sub SBC_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBC.Scroll

        If SBC.Value < tmpC Then
            tmpC = SBC.Value
            ' Same rule for the C colour.
            If SBcR.Value > 0 And SBcG.Value > 0 And SBcB.Value > 0 Then
                SBcR.Value -= 1
                SBcG.Value -= 1
                SBcB.Value -= 1
                coloreC = Color.FromArgb(SBcR.Value, SBcG.Value, SBcB.Value)
            End If
        ElseIf SBC.Value > tmpC Then
            tmpC = SBC.Value
            If SBcR.Value < 255 And SBcG.Value < 255 And SBcB.Value < 255 Then
                SBcR.Value += 1
                SBcG.Value += 1
                SBcB.Value += 1
                coloreC = Color.FromArgb(SBcR.Value, SBcG.Value, SBcB.Value)
            End If
        End If
        CambiaLabels()
    End Sub

    ''' <summary>
    ''' Every slider handler ends here, so updating the labels also redraws the picture.
    ''' </summary>
    Private Sub CambiaLabels()
        lblRU.Text = SBsupR.Value
        lblGU.Text = SBsupG.Value
        lblBU.Text = SBsupB.Value

        lblRL.Text = SBinfR.Value
        lblGL.Text = SBinfG.Value
        lblBL.Text = SBinfB.Value

        lblRC.Text = SBcR.Value
        lblGC.Text = SBcG.Value
        lblBC.Text = SBcB.Value
        Disegna()
    End Sub

    '----------------------------Disegno-----------------------------------
    Private Sub Disegna()
        ' INIZIO stays False until Load has set the colours, so no picture is made from unset
        ' colours.
        If Not INIZIO Then
            Exit Sub
        End If

        'OPERAZIONI PER IL DOUBLE BUFFERING
        '-INIZIALIZZA LA VARIABILE BITMAP CON LE DIMENSIONI DEL CONTROLLO (PICKBOXNOME.WIDTH/HEIGHT)
        If OffBMP IsNot Nothing Then OffBMP.Dispose()
        OffBMP = New Bitmap(PBCL.Width, PBCL.Height)
        Dim BlankBMP As Bitmap = OffBMP
        ' OffBMP is replaced by the result. Paint and the save both use this last drawn bitmap.
        OffBMP = CVC.BMPGraphics.LandoltC(OffBMP, coloreSuperiore, coloreInferiore, coloreC)
        BlankBMP.Dispose()
        'Crea l'oggetot graphics sulla PBCL
        OffGraph = PBCL.CreateGraphics
        'Disegna il bmp sulla PBCL senza dover per forza attendere il Paint_Event
        OffGraph.DrawImage(OffBMP, 0, 0)
        OffGraph.Dispose()
    End Sub

    Private Sub PBCL_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBCL.Paint
        ' Paint can run before the first Disegna, when there is no bitmap yet.
        If OffBMP Is Nothing Then Exit Sub
        Dim oGraph As Graphics
        oGraph = e.Graphics
        oGraph.DrawImage(OffBMP, 0, 0)
    End Sub

    '-------------------------FOUR LABELS POUR LES DIFFERENT RGB;-----------------------
    Private Sub lblRGBULC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles lblRU.TextChanged, lblGU.TextChanged, lblBU.TextChanged, lblRL.TextChanged, lblGL.TextChanged, lblBL.TextChanged, lblRC.TextChanged, lblGC.TextChanged, lblBC.TextChanged
    End Sub

    '----------------------------------BOTON AND SAVEFILEDIALOG-----------------------------

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        'These lines will get called when the OK button is clicked.
        Dim imgFormat As Imaging.ImageFormat
        sSaveFilePath = SaveFileDialog1.FileName
        Dim iFormatIndex As Integer = SaveFileDialog1.FilterIndex
        ' FilterIndex starts at 1. Bmp is kept only if the index falls outside 1 to 3.
        imgFormat = ImageFormat.Bmp
        Select Case iFormatIndex
            Case 1
                imgFormat = ImageFormat.Png
            Case 2
                imgFormat = ImageFormat.Wmf
            Case 3
                imgFormat = ImageFormat.Tiff

        End Select
        ' The file gets the last picture drawn by Disegna with the current colours.
        CVC.BMPGraphics.SaveBMPGraphics(OffBMP, sSaveFilePath, imgFormat)

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveFileDialog1.ShowDialog()
    End Sub
End Class
