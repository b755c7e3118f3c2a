' Shared WinForms helpers: closing a form from a button, saving a bitmap or a spectrum through
' save dialogs, loading a spectrum file, filling a reference-white combo box and repainting a
' picture box. Each dialog is a shared WithEvents field, so a public method only stores its data
' in a shared field and shows the dialog. The FileOk handler then does the real work with that
' stored data. Loading follows the same split: OpenFileSpectrum must run before FileSpectrum or
' FileSpectrumLI are read, and those properties keep the last loaded result until the next
' successful open.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Resources
Imports System.IO
Public Class CVCCommonRoutines
#Region "Variable"
    Private Shared WithEvents OpenFileDiag As New OpenFileDialog
    Private Shared sOpenFileName As String
    Private Shared WithEvents SaveImgDiag As New SaveFileDialog
    Private Shared WithEvents SaveFileDiag As New SaveFileDialog
#End Region
    ''' <summary>
    ''' Meant to be wired as a Click handler. The sender must be a Button whose direct Parent is the
    ''' Form to close, because Parent is assigned straight to a Form variable.
    ''' </summary>
    Public Shared Sub frmClose(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Button As Button = sender
        Dim Form As Form = Button.Parent
        Form.Close()
    End Sub
#Region "Routines Save and Open Images Files"
    Private Shared tempSaveImageBMP As Bitmap
    ''' <summary>
    ''' The bitmap is kept in a shared field because the FileOk handler receives no image. FileOk is
    ''' raised while ShowDialog is still running, so the stored bitmap is the one passed here.
    ''' </summary>
    Public Shared Sub SaveImage(ByVal imgBMP As Bitmap)
        tempSaveImageBMP = imgBMP
        SaveImgDiag.Filter = "PNG (*.PNG)|*.PNG|WMF (*.wmf)|*.wmf|TIFF (*.TIFF)|*.tiff"
        SaveImgDiag.ShowDialog()
    End Sub
    Private Shared Sub SaveImgDiag_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveImgDiag.FileOk
        Dim Filename As String
        ' FilterIndex is 1-based and follows the order of the filter string set in SaveImage. Bmp
        ' is used only when the index falls outside 1 to 3.
        Dim myImageFormat As ImageFormat = ImageFormat.Bmp
        Dim filtindex As Integer
        Filename = SaveImgDiag.FileName
        filtindex = SaveImgDiag.FilterIndex
        Select Case filtindex
            Case 1
                myImageFormat = ImageFormat.Png
            Case 2
                myImageFormat = ImageFormat.Wmf
            Case 3
                myImageFormat = ImageFormat.Tiff
        End Select
        BMPGraphics.SaveBMPGraphics(tempSaveImageBMP, Filename, myImageFormat)
    End Sub
#End Region

#Region "Routine to Open, Read, Save Spectrum"
    ''' <summary>
    ''' Open a Spectrum File and returns Spectrum Structure with the res of the program
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub OpenFileSpectrum()
        ' The result of ShowDialog is not checked, and loading happens only in the FileOk handler.
        ' A cancelled dialog therefore leaves FileSpectrum and FileSpectrumLI holding the previous
        ' spectrum.
        OpenFileDiag.Filter = "Text files (*.txt)|*.txt"
        OpenFileDiag.ShowDialog()
    End Sub
    Private Shared Sub OpenFileDiag_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDiag.FileOk
        sOpenFileName = OpenFileDiag.FileName
        CalculateSpectraFromFile()
    End Sub
    Private Shared tempOpenSpectrum, tempOpenSpectrumLI As Spectrum.struct_Spectrum
    ''' <summary>
    ''' The file's range is clipped to 360–780 and cut out by index. The clipped spectrum is then
    ''' interpolated over 360–780. For example, a file covering 380–830 gives WaveStart 380 and
    ''' WaveEns 780, so the extract spans 380–780.
    ''' </summary>
    Private Shared Sub CalculateSpectraFromFile()
        Dim WaveStart, WaveEns, WaveStartIndex, WaveEndIndex As Integer
        tempOpenSpectrum = Spectrum.ReadSpectrumFromFile(sOpenFileName, True)
        ' Adjust the Wavelength to Uniform Wavelength 5 nm (360-780nm)
        If tempOpenSpectrum.WavelengthStart < 360 Then WaveStart = 360 Else WaveStart = tempOpenSpectrum.WavelengthStart
        If tempOpenSpectrum.WavelengthEnd > 780 Then WaveEns = 780 Else WaveEns = tempOpenSpectrum.WavelengthEnd
        ' Wavelengths are converted to integers before the index lookup, so the clamped bounds are
        ' matched against whole-number wavelengths.
        WaveStartIndex = Utility.FindWavelengthIndex(Utility.ConvertFSingleToInteger(tempOpenSpectrum.WaveLength), WaveStart)
        WaveEndIndex = Utility.FindWavelengthIndex(Utility.ConvertFSingleToInteger(tempOpenSpectrum.WaveLength), WaveEns)
        tempOpenSpectrum = Spectrum.ExtractSpectrum(tempOpenSpectrum, WaveStartIndex, WaveEndIndex)
        ' Two results are kept: tempOpenSpectrum holds the clipped spectrum and tempOpenSpectrumLI
        ' holds the interpolated one.
        tempOpenSpectrumLI = Spectrum.GetLagrangeInterpolation(tempOpenSpectrum, 360, 780)
    End Sub
    ''' <summary>
    ''' Before any file has been opened, this returns a default structure.
    ''' </summary>
    Public Shared ReadOnly Property FileSpectrum() As Spectrum.struct_Spectrum
        Get
            Return tempOpenSpectrum
        End Get
    End Property
    Public Shared ReadOnly Property FileSpectrumLI() As Spectrum.struct_Spectrum
        Get
            Return tempOpenSpectrumLI
        End Get
    End Property

    Private Shared tempSaveSpectrum As Spectrum.struct_Spectrum
    ''' <summary>
    ''' Same pattern as SaveImage: the spectrum is stored for SaveFileDiag_FileOk, which writes it
    ''' with Spectrum.SaveSpectrum.
    ''' </summary>
    Public Shared Sub SaveFileSpectrum(ByVal sourceSpectrum As Spectrum.struct_Spectrum)
        tempSaveSpectrum = sourceSpectrum
        SaveFileDiag.Filter = "Text files (*.txt)|*.txt"
        SaveFileDiag.ShowDialog()
    End Sub
    Private Shared Sub SaveFileDiag_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDiag.FileOk
        Dim sFileTxt As String
        sFileTxt = SaveFileDiag.FileName
        Spectrum.SaveSpectrum(sFileTxt, tempSaveSpectrum)
    End Sub
#End Region

#Region "Routine Specific for CVC2000"
#Region "Routines  for Populate Combobox"
    ''' <summary>
    ''' Items are appended to whatever the box already holds, and the item at index 5 is then
    ''' selected. The list therefore needs at least six entries.
    ''' </summary>
    Public Shared Sub ComboBoxAddListRW(ByVal ComboBoxRW As ComboBox)
        Dim listRW() As String = (ReferenceWhite.ListReferenceWhite)
        Dim ni As Integer = listRW.Length
        Dim i As Integer
        For i = 0 To ni - 1
            ComboBoxRW.Items.Add(listRW(i))
        Next i
        ComboBoxRW.SelectedItem = ComboBoxRW.Items(5)
    End Sub
#End Region
#Region "Routine to update PictureBox"
    ''' <summary>
    ''' OffBMP is first composed over a cleared background in a temporary bitmap, so its transparent
    ''' areas show BackGroundColor. The result is drawn straight onto the control surface through
    ''' CreateGraphics, so the next repaint of the control erases it.
    ''' </summary>
    Public Shared Sub PBUpdateBMP(ByRef PB As PictureBox, ByVal OffBMP As Bitmap, ByVal BackGroundColor As Color)
        Dim PatchGraph As Graphics
        Dim tempBBP = New Bitmap(OffBMP.Width, OffBMP.Height)
        PatchGraph = Graphics.FromImage(tempBBP)
        PatchGraph.Clear(BackGroundColor)
        PatchGraph.DrawImage(OffBMP, 0, 0)
        ' The offscreen Graphics is released before the bitmap is drawn to the control, and the
        ' temporary bitmap is disposed last, after its final use.
        PatchGraph.Dispose()
        PatchGraph = PB.CreateGraphics()
        PatchGraph.DrawImage(tempBBP, 0, 0)
        PatchGraph.Dispose()
        tempBBP.Dispose()
    End Sub
#End Region
#End Region
End Class
