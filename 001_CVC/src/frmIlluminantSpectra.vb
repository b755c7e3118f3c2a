' Shows an illuminant spectrum as an off-screen bitmap painted into PBIlluminant, and lets the
' user draw a custom reference white by clicking points. A caller first runs one
' InitializefrmIlluminantSpectra overload, which builds the bitmap from a named illuminant or
' takes a ready one. It may then set DrawCustomReferenceWhite before the form loads, so Load
' starts a fresh 360–780 nm sample buffer. Clicks fill that buffer, and ButtonDrawI turns it into
' an interpolated spectrum that is published to ReferenceWhite and redrawn. The grey scrollbar and
' each redraw share PBBackground, and all drawing goes through OffBmpIll.
Option Strict Off
Option Explicit On
Imports System.Drawing
Imports System.Drawing.Drawing2D
Public Class frmIlluminantSpectra
    Private ColorePunti() As System.Drawing.Color
    Private sObs As String, sIll As String
    Private Ill As ReferenceWhite.struct_ReferenceWhite
    Private MaxIll As Single
    Private OffBmpIll As System.Drawing.Bitmap
    Private Ingr As Integer
    ''' <summary>
    ''' Shared, so every instance of this form reads and writes the same custom spectrum.
    ''' </summary>
    Shared CRWSpectrum As Spectrum.struct_Spectrum
    Private SpectrumIndex As Integer
    Private INIZIO As Boolean
    Private CUSTOMDRAW As Boolean
    Private ADDILLPOINT As Boolean
    Private WlPrev As Single
    Private PBBackground As System.Drawing.Color
    Private OppPBBackground As System.Drawing.Color
    Private PBDefaultColor As BMPGraphics.struct_PBColorDefault
    Private Sub frmIlluminantSpectra_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        AdjustForm(Me)
        Me.ShowIcon = False
        PlaceLabels()
        PBBackground = Color.FromArgb(255, 255, 255)
        AddHandler PBIlluminant.Paint, AddressOf PBIlluminant_Paint
        ' CUSTOMDRAW is set through DrawCustomReferenceWhite before the form is shown; that is
        ' what makes Load reset the click buffer here.
        If CUSTOMDRAW Then Call InitilializeCustomDrawRW()
        INIZIO = True
        ShowIlluminant()
    End Sub
    'Ingr=1 , Illuminant Spectrum as Argument
    Public Sub InitializefrmIlluminantSpectra(sIlluminant As String)
        Ingr = 1
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmIlluminant")
        sIll = sIlluminant
        ' The illuminant is looked up for the "CIE '31" observer, and its peak value labels the
        ' vertical scale.
        Ill = ReferenceWhite.ReferenceWhite("CIE '31", sIll)
        lblMaxIll.Text = CStr(Ill.Spectrum.MaxValue)
        Call PreparaIlluminante()
        Call ShowIlluminant()
    End Sub
    'Ingr=2 , Illuminant bitmap as Argument
    Public Sub InitializefrmIlluminantSpectra(stbmp As Bitmap)
        Ingr = 2
        PBDefaultColor = New BMPGraphics.struct_PBColorDefault("frmIlluminant")
        OffBmpIll = stbmp
        Call ShowIlluminant()
    End Sub
    ''' <summary>
    ''' Puts the wavelength labels under the plot, with 360 nm at the left edge and 780 nm at the
    ''' right. That is dydp = Width/420 pixels per nanometre. Example: with Width 420, dydp is 1, so
    ''' 400 nm lands at 420 - 380 = 40.
    ''' </summary>
    Private Sub PlaceLabels()
        Dim Wl0 As Single = 780, dydp As Single, p As System.Drawing.Point
        dydp = PBIlluminant.Width / 420
        p.Y = PBIlluminant.Location.Y + PBIlluminant.Height + 4

        p.X = CInt(PBIlluminant.Width - (Wl0 - 400) * dydp)
        lbl400.Location = New System.Drawing.Point(p.X, p.Y)

        p.X = CInt(PBIlluminant.Width - (Wl0 - 500) * dydp)
        lbl500.Location = New System.Drawing.Point(p.X, p.Y)

        p.X = CInt(PBIlluminant.Width - (Wl0 - 600) * dydp)
        lbl600.Location = New System.Drawing.Point(p.X, p.Y)

        p.X = CInt(PBIlluminant.Width - (Wl0 - 700) * dydp)
        lbl700.Location = New System.Drawing.Point(p.X, p.Y)

        ' The end labels are nudged inward, +10 and -40 pixels, so they do not run past the plot
        ' edges.
        p.X = CInt(PBIlluminant.Width - (Wl0 - 360) * dydp)
        lbl360.Location = New System.Drawing.Point(p.X + 10, p.Y)

        p.X = CInt(PBIlluminant.Width - (Wl0 - 780) * dydp)
        lbl780.Location = New System.Drawing.Point(p.X - 40, p.Y)
    End Sub
    ''' <summary>
    ''' Uses PBDefaultColor, which is only assigned by InitializefrmIlluminantSpectra, so that must
    ''' run first. In custom-draw mode only the wavelength axes are drawn; otherwise the named
    ''' illuminant sIll is plotted.
    ''' </summary>
    Private Sub PreparaIlluminante()

        OffBmpIll = New Bitmap(PBIlluminant.Width, PBIlluminant.Height)
        If CUSTOMDRAW Then
            OffBmpIll = BMPGraphics.MainWavelengthsBMP(OffBmpIll, PBDefaultColor.Wavelength360And780)
        Else
            If ADDILLPOINT = True Then
                OffBmpIll = BMPGraphics.ReferenceWhiteBMP(OffBmpIll, sIll, 1, PBDefaultColor.Wavelength360And780)
            Else
                OffBmpIll = BMPGraphics.ReferenceWhiteBMP(OffBmpIll, sIll, PBDefaultColor.Wavelength360And780)
            End If
        End If
    End Sub
    Private Sub ShowIlluminant()
        PBUpdateBMP(PBIlluminant, OffBmpIll, PBBackground)
        lblMaxIll.BackColor = PBBackground
    End Sub
    Private Sub InitilializeCustomDrawRW()
        Dim BufferSize As Integer
        CRWSpectrum = Nothing
        SpectrumIndex = 0
        ' One slot per whole nanometre from 360 to 780 inclusive gives 421 samples.
        BufferSize = 1 + (780 - 360)
        PanelCRW.Visible = True
        CRWSpectrum = New Spectrum.struct_Spectrum(BufferSize)
        SpectrumIndex = 0
        ADDILLPOINT = False
        lblMaxIll.Visible = True
        lblMaxIll.Text = ""
        WlPrev = 0
        lblCRWWl.Text = ""
        lblCRWP.Text = ""
    End Sub
    ''' <summary>
    ''' Shows the wavelength and normalised height under the cursor. Example: with a 420×200 box,
    ''' pixel (100,50) gives 100*420/420+360 = 460 nm and (200-50)/200 = 0.75.
    ''' </summary>
    Private Sub PBIlluminant_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PBIlluminant.MouseMove
        If CUSTOMDRAW = False Then Exit Sub
        Dim BufferSize As Integer = 1 + (780 - 360)
        Dim P As Point, x As Single, Y As Single, pt1 As New PointF, pt2 As New PointF
        P = PBIlluminant.PointToClient(Cursor.Position)
        pt1.X = P.X : pt1.Y = P.Y
        Y = PBIlluminant.Height - P.Y
        Y = CInt(Y) : Y = Y / PBIlluminant.Height
        x = P.X * (BufferSize - 1) / PBIlluminant.Width
        x = x + 360
        lblWlCurrentPoint.Text = CStr(Math.Round(x, 4))
        lblPCurrentPoint.Text = CStr(Math.Round(Y, 4))
    End Sub
    Private Sub PBIlluminant_Click(sender As System.Object, e As System.EventArgs) Handles PBIlluminant.Click
        If CUSTOMDRAW = False Then Exit Sub
        Dim BufferSize As Integer = 1 + (780 - 360)
        Dim P As Point, x As Single, Y As Single, pt1 As New PointF, pt2 As New PointF
        P = PBIlluminant.PointToClient(Cursor.Position)
        pt1.X = P.X : pt1.Y = P.Y
        ' The grey dot is drawn straight into the bitmap, so it stays until the bitmap is rebuilt.
        OffBmpIll = BMPGraphics.DrawPointFromCenterBMP(OffBmpIll, pt1, pt2, 3, Color.Gray, Color.Gray, 1, Nothing)
        Call ShowIlluminant()
        x = P.X * (BufferSize - 1) / PBIlluminant.Width
        x = x + 360
        ' Only a repeat of the immediately previous wavelength is ignored; an earlier wavelength
        ' can still be clicked again.
        If x = WlPrev Then Exit Sub
        ' Once all 421 slots are filled, further clicks only draw dots.
        If SpectrumIndex >= BufferSize Then Exit Sub
        Y = PBIlluminant.Height - P.Y
        Y = CInt(Y) : Y = Y / PBIlluminant.Height
        CRWSpectrum.WaveLength(SpectrumIndex) = x
        CRWSpectrum.Value(SpectrumIndex) = Y
        lblCRWWl.Text = CStr(Math.Round(x, 4))
        lblCRWP.Text = CStr(Math.Round(Y, 4))
        ' MaxValue tracks the tallest clicked point so the scale label follows the drawing.
        If Y > CRWSpectrum.MaxValue Then
            CRWSpectrum.MaxValue = Y
            lblMaxIll.Text = CStr(Y)
        End If
        WlPrev = x
        SpectrumIndex = SpectrumIndex + 1
    End Sub
    Private Sub ButtonDrawI_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDrawI.Click
        ' The check uses SpectrumIndex < 5, so at least five points are needed even though the
        ' message speaks of more than four.
        If SpectrumIndex < 5 Then
            MessageBox.Show("You need more than 4 points!", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Only the filled slots 0..SpectrumIndex-1 are kept. They are sorted because clicks can
        ' come in any horizontal order, then interpolated across 360–780 nm.
        CRWSpectrum = Spectrum.CompressSpectrum(CRWSpectrum, 0, SpectrumIndex - 1)
        CRWSpectrum = Spectrum.SortSpectrum(CRWSpectrum)
        CRWSpectrum = Spectrum.GetLagrangeInterpolation(CRWSpectrum, 360, 780)
        ' Published globally so other code can use the custom white.
        ReferenceWhite.CustomReferenceWhiteSpectrum = CRWSpectrum

        OffBmpIll = BMPGraphics.ReferenceWhiteBMP(OffBmpIll, CRWSpectrum, 1, PBDefaultColor.MainWavelength)
        ShowIlluminant()
        SetMaIllLabel(CRWSpectrum.MaxValue)
        ButtonDrawI.Enabled = False
        ButtonSaveCRW.Visible = True
        GBCurrentPoint.Visible = False
        ' Leaving draw mode stops click capture; ADDILLPOINT makes later PreparaIlluminante calls
        ' use the overload that takes the extra argument 1.
        CUSTOMDRAW = False
        ADDILLPOINT = True
    End Sub
    Private Sub ButtonReset_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReset.Click
        ' CUSTOMDRAW is set first so PreparaIlluminante takes the axes-only branch and clears the
        ' dots.
        CUSTOMDRAW = True
        InitilializeCustomDrawRW()
        PreparaIlluminante()
        ShowIlluminant()
        ButtonDrawI.Enabled = True
        ButtonSaveCRW.Visible = False
        GBCurrentPoint.Visible = True
    End Sub
    Private Sub VSBGrey_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles VSBGrey.Scroll
        Dim grey As Integer
        grey = VSBGrey.Value
        PBBackground = Color.FromArgb(grey, grey, grey)
        ' The label text uses the inverse grey to stay readable. Example: a background of 200
        ' gives a foreground of 55.
        OppPBBackground = Color.FromArgb(255 - grey, 255 - grey, 255 - grey)
        lblMaxIll.BackColor = PBBackground
        lblMaxIll.ForeColor = OppPBBackground
        ShowIlluminant()
    End Sub
    Public ReadOnly Property PBGraphicWidth() As Integer
        Get
            Return PBIlluminant.Size.Width
        End Get
    End Property
    Public ReadOnly Property PBGraphicHeight() As Integer
        Get
            Return PBIlluminant.Size.Height
        End Get
    End Property
    Public Property DrawCustomReferenceWhite() As Boolean
        Get
            Return CUSTOMDRAW
        End Get
        Set(value As Boolean)
            CUSTOMDRAW = value
            If value Then Call PreparaIlluminante()
        End Set
    End Property
    Public ReadOnly Property CustomReferenceWhiteSpectrum() As Spectrum.struct_Spectrum
        Get
            Return CRWSpectrum
        End Get
    End Property
    Public Sub SetMaIllLabel(Maxill As Single)
        lblMaxIll.Text = CStr(Maxill)
    End Sub
    ''' <summary>
    ''' Clears to the chosen grey first so the background shows through any transparent parts of the
    ''' bitmap.
    ''' </summary>
    Private Sub PBIlluminant_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PBIlluminant.Paint
        If OffBmpIll Is Nothing Then Exit Sub
        Dim G As Graphics = e.Graphics
        G.Clear(PBBackground)
        G.DrawImage(OffBmpIll, 0, 0)
    End Sub
    Private Sub ButtonSaveCRW_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaveCRW.Click
        SaveFileSpectrum(CRWSpectrum)
    End Sub
    Private Sub ButtonSaveIm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSave.Click
        SaveImage(OffBmpIll)
    End Sub
    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub
End Class
