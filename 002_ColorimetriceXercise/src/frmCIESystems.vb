' Windows form that turns three numbers, entered in one of six CIE color spaces, into XYZ relative
' to the reference white of the chosen observer and illuminant, and shows the matching monitor
' color. On load it fills the combo boxes, picks defaults and runs the data-enter handler once.
' That handler validates the input, then runs CalculateIlluminant (sets RWv and RGBfct), then
' CalculateColor, which picks a converter by FromIngr to fill XYZCol, then CalculateRGB. Changing
' the observer or illuminant disables the output button until the data is entered again. frmI
' keeps the last spectra dialog, so a hand-drawn spectrum can serve as reference white.
Option Explicit On

Public Class frmCIESystems

    'Gestione di varie parti correlate
    Private BiancoIlluminante As System.Drawing.Color
    Private myColor As System.Drawing.Color
    Private RWv As CVC.ReferenceWhite.struct_ReferenceWhite
    Private XYZCol As CVC.ColorSpace.struct_XYZ
    Private RGBCol As CVC.ColorSpace.struct_RGB
    ''' <summary>
    ''' Scale factor for the XYZ-to-RGB conversion, built from the reference white's XYZ, so it must
    ''' be recomputed whenever the illuminant or observer changes.
    ''' </summary>
    Private RGBfct As Single
    Private FromIngr As String 'From which space input
    Private sOss As String
    Private sIll As String
    ''' <summary>
    ''' Stays False until the observer is set on load; while False the illuminant combo handler does
    ''' nothing.
    ''' </summary>
    Private INIZIO As Boolean

    Private frmI As CVC.frmIlluminantSpectra 'draw illuminant spectra 

    Private Sub frmCIESystem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CVC.Monitor.AdjustForm(Me)
        ShowIcon = False

        'ask for light (reference whites): 
        CVC.CVCCommonRoutines.ComboBoxAddListRW(cmbIlluminant)

        'Observer
        cmbObserver.SelectedItem = cmbObserver.Items(0)

        ' Set before the illuminant is selected so that the selection below runs the illuminant
        ' handler's work.
        INIZIO = True

        'Illuminant
        cmbIlluminant.SelectedItem = cmbIlluminant.Items(5)

        ' Default input space; the data-enter call below reads the three text boxes as L*, a*, b*.
        FromIngr = "L*a*b*"

        'Initial data: 
        ButtonDataEnter_Click(Me, e)
    End Sub

    Private Sub CalculateIlluminant()
        sIll = cmbIlluminant.Text
        If sIll = "Handplot" Then
            ' The hand-drawn spectrum comes from the most recently created spectra dialog; it is
            ' also stored as the shared custom reference white.
            RWv = CVC.ReferenceWhite.ReferenceWhite(sOss, frmI.CustomReferenceWhiteSpectrum)
            CVC.ReferenceWhite.CustomReferenceWhite = RWv
        Else
            RWv = CVC.ReferenceWhite.ReferenceWhite(sOss, sIll)
        End If
        BiancoIlluminante = RWv.ColorRW
        PBIlluminant.BackColor = BiancoIlluminante
        ' When the library flags the white as faked, a second swatch SimW shows the same color.
        If RWv.FakedRW = True Then
            SimW.BackColor = BiancoIlluminante
            SimW.Visible = True
        Else
            SimW.Visible = False
        End If
        ' Derived from the white's XYZ, which is why CalculateColor must run after this method.
        RGBfct = CVC.ColorSpace.RGBFactor(sOss, RWv.CIEColorSystems.XYZ.X, RWv.CIEColorSystems.XYZ.Y, RWv.CIEColorSystems.XYZ.Z)
    End Sub
    '******************************************************
    '******************************************************
    '***************  DIRECT CALCULATION  *****************
    '******************************************************
    Private Sub CalculateColor()
        ' FromIngr holds a radio button's Text, so these strings must match the button captions
        ' exactly; any other value leaves XYZCol unchanged.
        Select Case FromIngr
            Case "XYZ" : CalculateFromXYZ()
            Case "xyY" : CalculateFromxyY()
            Case "L*a*b*" : CalculateFromLabstar()
            Case "L*u*v*" : CalculateFromLuvstar()
            Case "L*habCab*" : CalculateFromLHabCabstar()
            Case "L*huvCuv*" : CalculateFromLHuvCuvstar()
        End Select
        CalculateRGB()
    End Sub
    Private Sub CalculateFromXYZ()
        XYZCol.X = CSng(txtPv.Text)
        XYZCol.Y = CSng(txtSv.Text)
        XYZCol.Z = CSng(txtTv.Text)
    End Sub
    Private Sub CalculateFromxyY()
        Dim x As Single = CSng(txtPv.Text)
        Dim y As Single = CSng(txtSv.Text)
        Dim YY As Single = CSng(txtTv.Text)
        ' Converts chromaticity x, y plus luminance Y into XYZ.
        XYZCol = CVC.ColorSpace.ConvertxyYToXYZ(x, y, YY)
    End Sub
    Private Sub CalculateFromLabstar()
        Dim Lstar As Single = CSng(txtPv.Text)
        Dim astar As Single = CSng(txtSv.Text)
        Dim bstar As Single = CSng(txtTv.Text)
        ' L*a*b* is relative to a white, so the reference white's XYZ from CalculateIlluminant is
        ' passed in.
        XYZCol = CVC.ColorSpace.ConvertLabstarToXYZ(sOss, Lstar, astar, bstar, RWv.CIEColorSystems.XYZ.X, RWv.CIEColorSystems.XYZ.Y, RWv.CIEColorSystems.XYZ.Z)
    End Sub
    Private Sub CalculateFromLHabCabstar()
        Dim Lstar As Single = CSng(txtPv.Text)
        Dim hab As Single = CSng(txtSv.Text)
        Dim Cabstar As Single = CSng(txtTv.Text)
        ' Converts polar hue and chroma into Cartesian a*, b* first, then uses the same L*a*b*
        ' path.
        Dim lab As CVC.ColorSpace.struct_Labstar = CVC.ColorSpace.ConvertLHabCabstarToLabstar(Lstar, hab, Cabstar)
        XYZCol = CVC.ColorSpace.ConvertLabstarToXYZ(sOss, lab.Lstar, lab.astar, lab.bstar, RWv.CIEColorSystems.XYZ.X, RWv.CIEColorSystems.XYZ.Y, RWv.CIEColorSystems.XYZ.Z)
    End Sub
    Private Sub CalculateFromLuvstar()
        Dim Lstar As Single = CSng(txtPv.Text)
        Dim ustar As Single = CSng(txtSv.Text)
        Dim vstar As Single = CSng(txtTv.Text)
        XYZCol = CVC.ColorSpace.ConvertLuvstarToXYZ(sOss, Lstar, ustar, vstar, RWv.CIEColorSystems.XYZ.X, RWv.CIEColorSystems.XYZ.Y, RWv.CIEColorSystems.XYZ.Z)
    End Sub
    Private Sub CalculateFromLHuvCuvstar()
        Dim Lstar As Single = CSng(txtPv.Text)
        Dim huv As Single = CSng(txtSv.Text)
        Dim Cuvstar As Single = CSng(txtTv.Text)
        ' Polar hue and chroma become u*, v*, then follow the L*u*v* path.
        Dim Luv As CVC.ColorSpace.struct_Luvstar = CVC.ColorSpace.ConvertLHuvCuvstarToLuvstar(Lstar, huv, Cuvstar)
        XYZCol = CVC.ColorSpace.ConvertLuvstarToXYZ(sOss, Luv.Lstar, Luv.ustar, Luv.vstar, RWv.CIEColorSystems.XYZ.X, RWv.CIEColorSystems.XYZ.Y, RWv.CIEColorSystems.XYZ.Z)
    End Sub
    Private Sub CalculateRGB()
        RGBCol = CVC.ColorSpace.ConvertXYZToRGBMonitor(sOss, XYZCol.X, XYZCol.Y, XYZCol.Z, RGBfct)
        ' Color.FromArgb requires each component to lie in 0 to 255.
        myColor = System.Drawing.Color.FromArgb(RGBCol.R, RGBCol.G, RGBCol.B)
        PBColor.BackColor = myColor
        ' A faked result is also shown in the SimColore swatch; otherwise that swatch is hidden.
        If RGBCol.Faked = True Then
            SimColore.BackColor = myColor
            SimColore.Visible = True
        Else
            SimColore.Visible = False
        End If
    End Sub
    Private Sub RBValIngr_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBXYZ.CheckedChanged, RBxyY.CheckedChanged, RBLabstar.CheckedChanged, RBLuvstar.CheckedChanged, RBLHabCabstar.CheckedChanged, RBLHuvCuv.CheckedChanged
        Dim ob As System.Windows.Forms.RadioButton
        ' The same handler serves all six buttons; the sender's caption selects both the input
        ' space and the field labels.
        ob = sender
        Dim sTag As String = ob.Text
        FromIngr = sTag
        Select Case sTag
            Case "XYZ"
                lblPv.Text = "X" : lblSv.Text = "Y" : lblTv.Text = "Z"
            Case "xyY"
                lblPv.Text = "x" : lblSv.Text = "y" : lblTv.Text = "Y"
            Case "L*a*b*"
                lblPv.Text = "L*" : lblSv.Text = "a*" : lblTv.Text = "b*"
            Case "L*u*v*"
                lblPv.Text = "L*" : lblSv.Text = "u*" : lblTv.Text = "v*"
            Case "L*habCab*"
                lblPv.Text = "L*" : lblSv.Text = "hab" : lblTv.Text = "Cab*"
            Case "L*huvCuv*"
                lblPv.Text = "L*" : lblSv.Text = "huv" : lblTv.Text = "Cuv*"
        End Select
    End Sub
    Private Sub ComboBoxIlluminante_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIlluminant.SelectedIndexChanged
        If INIZIO = True Then
            sIll = cmbIlluminant.Text
            ButtonDrawIlluminant.Visible = False
            ' The draw button is offered only for the hand-drawn illuminant.
            If sIll = "Handplot" Then ButtonDrawIlluminant.Visible = True

            ' Forces a new data entry before the output dialog can use the new illuminant.
            ButtonOutput.Enabled = False
        End If
    End Sub
    Private Sub ComboBoxOsservatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbObserver.SelectedIndexChanged
        sOss = cmbObserver.Text
        Select Case sOss
            Case "CIE '31", "CIE SDO '31"
                pendice1.Visible = False : pendice2.Visible = False : pendice3.Visible = False
            ' For these observers the pendice labels are shown with text 10; an observer outside
            ' both cases leaves them as they were.
            Case "CIE '64", "CIE SDO '64"
                pendice1.Visible = True
                pendice2.Visible = True
                pendice3.Visible = True
                pendice1.Text = "10"
                pendice2.Text = "10"
                pendice3.Text = "10"
        End Select
        ButtonOutput.Enabled = False
    End Sub
    Private Sub ButtonDataEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDataEnter.Click
        ' A hand-drawn illuminant needs a spectra dialog to exist, since CalculateIlluminant reads
        ' its spectrum.
        If sIll = "Handplot" Then
            If IsNothing(frmI) = True Then
                MessageBox.Show("Handplot illuminant not defined!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If
        ' Checking all three fields here keeps the CSng conversions in the Calculate methods from
        ' throwing.
        If Not (IsNumeric(txtPv.Text) AndAlso IsNumeric(txtSv.Text) AndAlso IsNumeric(txtTv.Text)) Then
            MessageBox.Show("Input values must be numeric!", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Order matters: the illuminant sets RWv and RGBfct, which the color conversions then
        ' read.
        CalculateIlluminant()
        CalculateColor()
        CalculateRGB()
        ButtonOutput.Enabled = True
    End Sub
    Private Sub ButtonOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOutput.Click
        Dim frmC As New CVC.frmColor
        frmC.ShowXYZ = True
        frmC.ShowLABLUV = True
        frmC.Showuv = True

        frmC.ShowLightSource = True

        ' Passes the observer, reference white and XYZ from the last successful data entry, which
        ' the Enabled flag guarantees.
        frmC.InitializefrmColor(sOss, RWv, XYZCol)
        frmC.ShowDialog()
    End Sub
    Private Sub ButtonVisualizzaIlluminante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowIlluminant.Click
        ' Each click replaces frmI; in view mode it does not draw a custom white.
        frmI = New CVC.frmIlluminantSpectra
        frmI.DrawCustomReferenceWhite = False
        frmI.InitializefrmIlluminantSpectra(sIll)
        frmI.ShowDialog()
    End Sub
    Private Sub ButtonDrawIlluminant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrawIlluminant.Click
        frmI = New CVC.frmIlluminantSpectra
        ' Draw mode lets the user define the spectrum later read through
        ' CustomReferenceWhiteSpectrum.
        frmI.DrawCustomReferenceWhite = True
        frmI.InitializefrmIlluminantSpectra(sIll)
        frmI.ShowDialog() 'Spectra  
    End Sub
End Class
