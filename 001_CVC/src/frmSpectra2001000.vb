'Purpose: Show and save the spectrum in a picture box (there can be more than one spectrum),
'and allows the user to draw a custom spectrum of "Light Source" or "Non Self-luminous Body".
'
'Note: The custom spectrum is data normalized from 0 to 1.
'If you draw a spectrum without a value of the relative spectral power higher than 0.6,
'during the show of data cannot be used or a spectrum whose highest value is after the
'multiplication of the original data, to get a value of less than 1 (if maximum 0.6,
'then multiply each data for 100, if you get a spectrum too "distorted" that maximum is 60, and so on)...
#Region "Code"

Public Class frmSpectra2001000

#Region "Global Variables"
    Private INIZIO As Boolean

    'Variables for the graphic area
    Private ColorePunti() As Color

    'Custom spectrum bitmap with AA
    Private OffBmp As Bitmap

    'Custom spectrum bitmap with AA and zoom
    Private Shared OffBmpCust As Bitmap

    'The zero line
    Private Const ZEROLINE As Single = 10.0F

    'Global variables for the save spectral power distribution
    Private sSaveFileName As String
    Private sSaveFilePathIm As String

    'Spectra structure array
    Private SpectraV() As Spectrum.struct_Spectrum

    'Lagrange Interpolation structure array
    Private SpectraVLI() As Spectrum.struct_Spectrum

    'Color array for the spectra
    Private SpectraVColor() As Color

    'Other color array for the spectra (for 360 and 780 nm)
    Private SpectraVOutColor() As Color

    'Color array for the Lagrange Interpolation
    Private SpectraVLIColor() As Color

    'Labels array for the spectra
    Private lblSpectraName() As String

    'Maximum value
    Private HMax As Single

    'Horizontal grid
    Private HGrid As Boolean
#End Region

    'Personal custom spectrum to create custom light sources
    Private Shared CustSpectrum As Spectrum.struct_Spectrum, CustLISpectrum As Spectrum.struct_Spectrum

    Private SpectrumIndex As Integer

    'Boolean for the custom spectrum
    Private CUSTOMDRAW As Boolean
    Private ADDSPECTRAPOINT As Boolean

    'Variables for the current point of the mouse pointer in color spectrum graphic
    Private WlPrev As Single

    'Boolean for drawing spectrum in the graphic area
    Private CUSTOMLS, CUSTOMOS As Boolean

    'PB Background color
    Private PBBackground, OppPBBackground As Color

    'Struct Color dataset
    Private PBDefaultColor As BMPGraphics.struct_PBColorDefault

#Region "Form Load"
    Private Sub frmSpectra2001000_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Adjust form
        Call Monitor.AdjustForm(Me)

        'Don't show icon
        Me.ShowIcon = False

        'Place labels
        Call PlaceLabels()

        PBBackground = Color.FromArgb(255, 255, 255)

        AddHandler PBSpectra.Paint, AddressOf PBSpectra_Paint

        ' CUSTOMDRAW is read here, so DrawCustomLightSource or DrawCustomNonSelfluminousBody must
        ' be set before the form is shown.
        If CUSTOMDRAW = True Then
            Call InitilializeCustomDraw()
        End If

        INIZIO = True

        Call ShowSpectra()

    End Sub
#End Region

#Region "Form initialization"
    'One single spectrum
    Public Sub InitializefrmSpectra2001000(ByVal stbmp As Bitmap, ByVal custom As Boolean)
        OffBmp = stbmp
        Call ShowSpectra()
    End Sub

    'More spectra
    Public Sub InitializefrmSpectra2001000(ByVal Spectra() As Spectrum.struct_Spectrum, ByVal SpectraColor() As Color, ByVal SpectraColorOut360and780() As Color, ByVal LagrangeInterp() As Spectrum.struct_Spectrum, ByVal LagrangeInterpColor() As Color, ByVal lblSpectra() As String, ByVal HeightMax As Single, ByVal HorizGrid As Boolean)
        SpectraV = Spectra
        SpectraVColor = SpectraColor
        SpectraVOutColor = SpectraColorOut360and780
        SpectraVLI = LagrangeInterp
        SpectraVLIColor = LagrangeInterpColor
        lblSpectraName = lblSpectra
        HMax = HeightMax
        HGrid = HorizGrid
        Call PrepareMoreSpectra()
        Call ShowSpectra()
    End Sub

    Private Sub PrepareMoreSpectra()

        'Check if SpectraV is set
        If SpectraV Is Nothing Then Exit Sub

        'Create spectrum bitmap
        OffBmp = New Bitmap(PBSpectra.Width, PBSpectra.Height)

        Dim i As Integer
        Dim nspectra As Integer = SpectraV.Length

        'Add all the spectra to the bitmap
        For i = 0 To nspectra - 1

            ' Each call draws onto the same bitmap, so the spectra accumulate. Every colour,
            ' interpolation and label array must be at least as long as SpectraV.
            OffBmp = BMPGraphics.Spectrum200To1000(OffBmp, SpectraV(i), SpectraVColor(i), SpectraVOutColor(i), SpectraVLI(i), SpectraVLIColor(i), HMax, Color.LightGray, Color.Gray, ZEROLINE, Color.LightGray, HGrid, Color.LightGray)

            ' Only indexes 0 to 10 have a legend label. Further spectra are drawn without a name.
            If i = 0 Then
                lblSpectraName0.Visible = True
                lblSpectraName0.Text = lblSpectraName(0)
                lblSpectraName0.ForeColor = SpectraVColor(0)
                lblSpectraName0.AutoSize = True
            End If
            If i = 1 Then
                lblSpectraName1.Visible = True
                lblSpectraName1.Text = lblSpectraName(1)
                lblSpectraName1.ForeColor = SpectraVColor(1)
                lblSpectraName1.AutoSize = True
            End If
            If i = 2 Then
                lblSpectraName2.Visible = True
                lblSpectraName2.Text = lblSpectraName(2)
                lblSpectraName2.ForeColor = SpectraVColor(2)
                lblSpectraName2.AutoSize = True
            End If
            If i = 3 Then
                lblSpectraName3.Visible = True
                lblSpectraName3.Text = lblSpectraName(3)
                lblSpectraName3.ForeColor = SpectraVColor(3)
                lblSpectraName3.AutoSize = True
            End If
            If i = 4 Then
                lblSpectraName4.Visible = True
                lblSpectraName4.Text = lblSpectraName(4)
                lblSpectraName4.ForeColor = SpectraVColor(4)
                lblSpectraName4.AutoSize = True
            End If
            If i = 5 Then
                lblSpectraName5.Visible = True
                lblSpectraName5.Text = lblSpectraName(5)
                lblSpectraName5.ForeColor = SpectraVColor(5)
                lblSpectraName5.AutoSize = True
            End If
            If i = 6 Then
                lblSpectraName6.Visible = True
                lblSpectraName6.Text = lblSpectraName(6)
                lblSpectraName6.ForeColor = SpectraVColor(6)
                lblSpectraName6.AutoSize = True
            End If
            If i = 7 Then
                lblSpectraName7.Visible = True
                lblSpectraName7.Text = lblSpectraName(7)
                lblSpectraName7.ForeColor = SpectraVColor(7)
                lblSpectraName7.AutoSize = True
            End If
            If i = 8 Then
                lblSpectraName8.Visible = True
                lblSpectraName8.Text = lblSpectraName(8)
                lblSpectraName8.ForeColor = SpectraVColor(8)
                lblSpectraName8.AutoSize = True
            End If
            If i = 9 Then
                lblSpectraName9.Visible = True
                lblSpectraName9.Text = lblSpectraName(9)
                lblSpectraName9.ForeColor = SpectraVColor(9)
                lblSpectraName9.AutoSize = True
            End If
            If i = 10 Then
                lblSpectraName10.Visible = True
                lblSpectraName10.Text = lblSpectraName(10)
                lblSpectraName10.ForeColor = SpectraVColor(10)
                lblSpectraName10.AutoSize = True
            End If
        Next i
    End Sub
#End Region

#Region "Show spectrum"
    Private Sub ShowSpectra()

        'Update the bitmap in the picture box
        Call CVCCommonRoutines.PBUpdateBMP(PBSpectra, OffBmp, PBBackground)

        'Backcolor
        lblMaxGr.BackColor = PBBackground

    End Sub
    Private Sub PlaceLabels()
        'Place the text below the picture box

        Dim iend As Integer = 1000
        ' Pixels per nanometre over the 800 nm span. Labels are placed from the right edge: with a
        ' width of 801, 300 nm sits at 801 - 700 * 1.00125 ≈ 100. The small offsets below shift
        ' the label text.
        Dim nmc As Single = PBSpectra.Width / 800
        Dim ipos As Point

        ipos.Y = PBSpectra.Location.Y + PBSpectra.Height + 4

        ipos.X = PBSpectra.Width - (iend - 300) * nmc
        lbl300.Location = New Point(ipos.X, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 400) * nmc
        lbl400.Location = New Point(ipos.X + 10, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 500) * nmc
        lbl500.Location = New Point(ipos.X, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 600) * nmc
        lbl600.Location = New Point(ipos.X, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 700) * nmc
        lbl700.Location = New Point(ipos.X, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 800) * nmc
        lbl800.Location = New Point(ipos.X + 10, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 900) * nmc
        lbl900.Location = New Point(ipos.X, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 360) * nmc
        lbl360.Location = New Point(ipos.X - 5, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 780) * nmc
        lbl780.Location = New Point(ipos.X - 15, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 200) * nmc
        lbl200.Location = New Point(ipos.X + 10, ipos.Y)

        ipos.X = PBSpectra.Width - (iend - 1000) * nmc
        lbl1000.Location = New Point(ipos.X - 40, ipos.Y)

    End Sub
#End Region

#Region "Custom Spectrum"

    Private Sub InitilializeCustomDraw()

        CustSpectrum = Nothing
        SpectrumIndex = 0
        'Max data
        Dim nsdata As Integer = 200 + 600 + 1
        'Show current point
        PanelCSP.Visible = True

        'Create custom spectrum
        CustSpectrum = New Spectrum.struct_Spectrum(nsdata)
        SpectrumIndex = 0
        ADDSPECTRAPOINT = False

        lblMaxGr.Visible = True
        lblMaxGr.Text = ""
        WlPrev = 0
        lblCSPWl.Text = ""
        lblCSPP.Text = ""

    End Sub

    Private Sub PBSpectra_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PBSpectra.MouseMove
        If CUSTOMDRAW = False Then Exit Sub

        'Max data
        Dim nsdata As Integer = 200 + 600 + 1

        'Location of the mouse pointer in the picture box
        Dim mouspointerloc As Point = PBSpectra.PointToClient(Cursor.Position)

        Dim currwl, currP, ypoint As Single
        Dim p As New PointF(mouspointerloc.X, mouspointerloc.Y)
        Dim pz As New PointF(0, 0)

        'Get current wavelength, power and point
        currwl = ((mouspointerloc.X * (nsdata - 1)) / PBSpectra.Width)
        currwl += 200
        ypoint = PBSpectra.Height - ZEROLINE
        ' Power is measured up from the zero line, ZEROLINE pixels above the bottom, as a fraction
        ' of that height. With a height of 320, ypoint is 310 and y = 155 gives 0.5. Clicks below
        ' the zero line give negative values.
        currP = (ypoint - mouspointerloc.Y) * 1 / ypoint
        lblWlCurrentPoint.Text = Math.Round(currwl, 4)
        lblPCurrentPoint.Text = Math.Round(currP, 4)

    End Sub

    Private Sub PBSpectra_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBSpectra.Click
        If CUSTOMDRAW = False Then Exit Sub

        'Max data
        Dim nsdata As Integer = 200 + 600 + 1

        'Location of the mouse pointer in the picture box
        Dim mouspointerloc As Point = PBSpectra.PointToClient(Cursor.Position)

        Dim currwl, currP, ypoint As Single
        Dim p As New PointF(mouspointerloc.X, mouspointerloc.Y)
        Dim pz As New PointF(0, 0)

        'Draw point
        OffBmp = BMPGraphics.DrawPointFromCenterBMP(OffBmp, p, pz, 3, Color.Gray, Color.Gray, 1, Nothing)

        ShowSpectra()

        'Get current wavelength, power and point
        currwl = ((mouspointerloc.X * (nsdata - 1)) / PBSpectra.Width)
        currwl += 200
        ' A click at the same wavelength as the previous accepted click is not stored, though its
        ' dot has already been drawn. Only the previous click is compared, so an earlier
        ' wavelength can still repeat.
        If currwl = WlPrev Then Exit Sub
        If SpectrumIndex >= nsdata Then Exit Sub
        ypoint = PBSpectra.Height - ZEROLINE
        currP = (ypoint - mouspointerloc.Y) * 1 / ypoint
        If CUSTOMOS = True Then
            ' Non self-luminous body values are kept times 100, so a click at the top gives 100
            ' instead of 1.
            currP = currP * 100
        End If

        'Add the points
        CustSpectrum.WaveLength(SpectrumIndex) = currwl
        CustSpectrum.Value(SpectrumIndex) = currP

        ' lblMaxGr follows the highest clicked value during drawing.
        If currP > CustSpectrum.MaxValue Then
            CustSpectrum.MaxValue = currP
            lblMaxGr.Text = CStr(currP)
        End If

        lblCSPWl.Text = Math.Round(currwl, 4)
        lblCSPP.Text = Math.Round(currP, 4)

        WlPrev = currwl

        'Increment spectrum index
        SpectrumIndex += 1

    End Sub

    Private Sub ButtonDrawSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrawSP.Click

        Dim FindNeg As Boolean = False

        'Check spectrum index
        If SpectrumIndex < 5 Then
            MessageBox.Show("You need more than 4 points!", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else

            'Compress data of the custom spectrum if is possible
            Dim SBackup As Spectrum.struct_Spectrum = CustSpectrum
            ' Only the first SpectrumIndex entries were filled by clicks. Sorting follows because
            ' clicks can come in any wavelength order.
            CustSpectrum = Spectrum.CompressSpectrum(CustSpectrum, 0, SpectrumIndex - 1)

            CustSpectrum = Spectrum.SortSpectrum(CustSpectrum)
            CustLISpectrum = Spectrum.GetLagrangeInterpolation(CustSpectrum, 200, 1000)

            'Set max label
            SetMaxGRLabel(CustLISpectrum.MaxValue)

            'Find negative interpolation data
            FindNeg = Utility.FindNegativeValue(CustLISpectrum.WaveLength, CustLISpectrum.Value, 360, 780)

            ' The interpolated spectrum is published only for a custom light source without
            ' negative interpolated data.
            If CUSTOMLS = True And CUSTOMOS = False And FindNeg = False Then
                LightSource.CustomLightSourceSpectrum = CustLISpectrum
            End If

            If FindNeg = True Then
                MessageBox.Show("Spectrum with negative interpolated data. Draw the spectrum with more points!", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' CustSpectrum goes back to the value held before compression and sorting. Drawing
                ' still ends below, so a new attempt needs Reset.
                CustSpectrum = SBackup
            End If

            ShowSpectra()

            ' After drawing, clicks no longer add points until Reset.
            ButtonDrawSP.Enabled = False
            ButtonSaveCSP.Visible = True
            GBCurrentPoint.Visible = False

            ' Clearing CUSTOMDRAW makes the mouse handlers return at once.
            CUSTOMDRAW = False
            ADDSPECTRAPOINT = True
        End If

    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        CUSTOMDRAW = True

        ' CUSTOMDRAW is turned on in any case, but the point buffer is reset only when a custom
        ' mode was chosen.
        If CUSTOMLS = True Or CUSTOMOS = True Then
            Call InitilializeCustomDraw()
        End If

        ' This rebuilds the bitmap from the stored spectra, which removes the drawn points. If
        ' SpectraV is not set, OffBmp is kept with the old points.
        Call PrepareMoreSpectra()
        Call ShowSpectra()

        ButtonDrawSP.Enabled = True
        ButtonSaveCSP.Visible = False
        GBCurrentPoint.Visible = True

    End Sub

    Private Sub ButtonSaveCSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveCSP.Click
        'Save table as file
        Call CVCCommonRoutines.SaveFileSpectrum(CustSpectrum)
    End Sub

    Private Sub ButtonSaveIm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Call CVCCommonRoutines.SaveImage(OffBmp)
    End Sub

    Public ReadOnly Property CustomLightSourceBMP() As Bitmap
        Get
            CustomLightSourceBMP = OffBmpCust
        End Get
    End Property

    Public ReadOnly Property CustomNonSelfluminousBodyBMP() As Bitmap
        Get
            CustomNonSelfluminousBodyBMP = OffBmpCust
        End Get
    End Property

#End Region

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

    Public WriteOnly Property SpectraTitle(ByVal sTitle As String) As String
        Set(ByVal value As String)
            Me.Text = sTitle
        End Set
    End Property

#Region "Change background color"

    Private Sub VSBGrey_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VSBGrey.Scroll
        ' With LargeChange 1 and Maximum 255 the scroll value can reach 255, which is white.
        Dim pv As Integer = VSBGrey.Value
        PBBackground = Color.FromArgb(pv, pv, pv)
        ' Text uses the inverse grey so it stays readable; pv = 200 gives a text grey of 55.
        OppPBBackground = Color.FromArgb(255 - pv, 255 - pv, 255 - pv)
        lblMaxGr.BackColor = PBBackground
        lblMaxGr.ForeColor = OppPBBackground
        lblSpectraName0.BackColor = PBBackground
        lblSpectraName1.BackColor = PBBackground
        lblSpectraName2.BackColor = PBBackground
        lblSpectraName3.BackColor = PBBackground
        lblSpectraName4.BackColor = PBBackground
        lblSpectraName5.BackColor = PBBackground
        lblSpectraName6.BackColor = PBBackground
        lblSpectraName7.BackColor = PBBackground
        lblSpectraName8.BackColor = PBBackground
        lblSpectraName9.BackColor = PBBackground
        lblSpectraName10.BackColor = PBBackground
        Call ShowSpectra()
    End Sub

#End Region

#Region "Properties"

    Public ReadOnly Property PBGraphicWidth() As Integer
        Get
            PBGraphicWidth = PBSpectra.Size.Width
        End Get
    End Property

    Public ReadOnly Property PBGraphicHeight() As Integer
        Get
            PBGraphicHeight = PBSpectra.Size.Height
        End Get
    End Property

    'Draw custom light source information
    Public Property DrawCustomLightSource() As Boolean
        Get
            DrawCustomLightSource = CUSTOMDRAW
        End Get
        Set(ByVal value As Boolean)
            CUSTOMDRAW = value
            ' PrepareMoreSpectra only draws if the spectra were already passed through
            ' InitializefrmSpectra2001000. Otherwise it returns and leaves OffBmp unchanged.
            If value = True Then
                CUSTOMLS = True
                Call PrepareMoreSpectra()
            End If
        End Set
    End Property

    Public ReadOnly Property CustomLightSourceSpectrum() As Spectrum.struct_Spectrum
        Get
            CustomLightSourceSpectrum = CustSpectrum
        End Get
    End Property

    'Draw custom non self-luminous body information
    Public Property DrawCustomNonSelfluminousBody() As Boolean
        Get
            DrawCustomNonSelfluminousBody = CUSTOMDRAW
        End Get
        Set(ByVal value As Boolean)
            CUSTOMDRAW = value
            If value = True Then
                CUSTOMOS = True
                Call PrepareMoreSpectra()
            End If
        End Set
    End Property

    Public ReadOnly Property CustomNonSelfluminousBodySpectrum() As Spectrum.struct_Spectrum
        Get
            CustomNonSelfluminousBodySpectrum = CustSpectrum
        End Get
    End Property

#End Region

#Region "Maximum Threshold"
    Public Sub SetMaxGRLabel(ByVal MaxGr As Single)
        lblMaxGr.Text = CStr(MaxGr)
    End Sub
#End Region

#Region "Paint"
    Private Sub PBSpectra_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PBSpectra.Paint
        If OffBmp Is Nothing Then Exit Sub
        With e.Graphics
            ' Clearing first lets the grey background show through the transparent parts of the
            ' bitmap.
            .Clear(PBBackground)
            .DrawImage(OffBmp, 0, 0)
        End With
    End Sub
#End Region

End Class
#End Region
