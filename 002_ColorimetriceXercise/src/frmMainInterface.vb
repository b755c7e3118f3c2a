''' <summary>
''' Main window: shows the intro, loads the CVC library when the intro's Continue calls LoadCVC,
''' and opens every exercise and library tool from its menu.
''' </summary>
Public Class frmMainInterface
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are created where they are declared, so they already exist when the
    ''' constructor body fills and adds them.
    ''' </summary>
    Friend WithEvents MenuStrip1 As New MenuStrip
    Friend WithEvents ImageList1 As New ImageList
    Friend WithEvents OpenFileDialog1 As New OpenFileDialog

    Public Sub New()
        Me.Text = "Colorimetric eXercise"
        Me.ClientSize = New Size(900, 560)
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Blank placeholders; images 21 and 22 are frmColorRenderingIndex's back and forward arrows.
        For i As Integer = 0 To 22
            ' 0 To 22 is inclusive and gives 23 bitmaps, so indexes 0 through 22, including 21 and
            ' 22, exist.
            ImageList1.Images.Add(New Bitmap(16, 16))
        Next
        ' The dialog lists only .cvc files, the type that OpenCVCFile reads.
        OpenFileDialog1.Filter = "CVC files (*.cvc)|*.cvc"

        ' Each call passes alternating caption and parameterless Sub arguments. The call order
        ' sets the left-to-right order of the top menus, so File is item 0, which the disabling
        ' loop below depends on.
        AddMenu("&File", _
            "Open colour file ...", Sub() If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Global.CVC.Utility.OpenCVCFile(OpenFileDialog1.FileName), _
            "About", Sub() Global.CVC.CVC.ShowAbout(), _
            "Exit", Sub() Me.Close())
        AddMenu("Colour &specification", _
            "CIE systems", Sub() ShowForm(New frmCIESystems), _
            "RGB systems", Sub() ShowForm(New frmRGBSystems), _
            "Fundamental (cone) systems", Sub() ShowForm(New frmFundSystems), _
            "CIE colour specification from spectra", Sub() ShowForm(New frmColorSpecification), _
            "Transformation matrix (new primaries)", Sub() ShowForm(New frmMatrix), _
            "Dominant wavelength and purity", Sub() ShowForm(New frmDominantWavelength), _
            "Colour difference (ΔE)", Sub() ShowForm(New frmDeltaE), _
            "Chromaticity diagrams", Sub() ShowForm(New frmChromaticityDiagram))
        ' ShowChoice(False) opens the plane chooser on CIELAB; ShowChoice(True) opens it on
        ' CIELUV.
        AddMenu("Colour &atlases", _
            "CIELAB planes", Sub() ShowChoice(False), _
            "CIELUV planes", Sub() ShowChoice(True), _
            "Munsell atlas", Sub() ShowForm(New frmMunsellAtlas), _
            "NCS atlas", Sub() ShowForm(New frmNCSAtlas), _
            "OSA-UCS atlas", Sub() ShowForm(New frmOSAAtlas), _
            "DIN 6164 atlas", Sub() ShowForm(New frmDINAtlas), _
            "Ostwald atlas", Sub() ShowForm(New frmOstwaldAtlas))
        AddMenu("&Light", _
            "Colour rendering index", Sub() ShowForm(New frmColorRenderingIndex), _
            "Tristimulus values and cone activation", Sub() ShowForm(New frmTristimulusConeActivation), _
            "Black body and daylight spectra", Sub() Global.CVC.LightSource.ShowBlackBodyDaylight(), _
            "Spectral data and weighted CMF", Sub() Global.CVC.Utility.ShowSpectra(), _
            "Daylight simulator", Sub() Global.CVC.DaylightSimulator.ShowDaylightSimulator())
        AddMenu("&Vision", _
            "Achromatic spectral stimuli detection", Sub() ShowForm(New AchromaticSpectralStimuliDetection), _
            "After image", Sub() ShowForm(New AfterImage), _
            "Nagel anomaloscope", Sub() ShowForm(New NagelTest), _
            "Brightness contrast in colour scales", Sub() ShowForm(New frmColorScales), _
            "Brightness and chromatic contrast (Landolt C)", Sub() ShowForm(New frmLandoltC), _
            "Colour order test", Sub() ShowOrderTest(), _
            "RGB additive synthesis", Sub() ShowForm(New frmRGBSynthesis))
        AddMenu("&Pigments and printing", _
            "Four-pigment mixing", Sub() ShowForm(New frm4PigmentMix), _
            "Half-tone printing", Sub() ShowForm(New frmScreenPlatePrinting))
        AddMenu("&Monitor", _
            "Monitor set-up", Sub() Global.CVC.Monitor.SetupMonitor(), _
            "Monitor gamma evaluation", Sub() Global.CVC.Monitor.GammaEvaluation(), _
            "ΔE parametric factors", Sub() Global.CVC.ColorSpace.SetupDESetting())

        Me.MainMenuStrip = MenuStrip1
        Me.Controls.Add(MenuStrip1)
        ' Only File stays usable until LoadCVC has filled the library.
        For i As Integer = 1 To MenuStrip1.Items.Count - 1
            ' Starting at 1 skips item 0, File, so opening a file, About and Exit stay available.
            MenuStrip1.Items(i).Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Adds a top menu from pairs of caption and action.
    ''' </summary>
    Private Sub AddMenu(ByVal sCaption As String, ByVal ParamArray Items() As Object)
        Dim Menu As New ToolStripMenuItem(sCaption)
        ' Step 2 walks caption/action pairs: Items(i) is the caption and Items(i + 1) is the
        ' action. An odd number of arguments makes Items(i + 1) run past the end of the array.
        For i As Integer = 0 To Items.Length - 1 Step 2
            ' Action is declared inside the loop, so each click handler keeps its own pair's
            ' delegate. CType throws if the second item of a pair is not a delegate.
            Dim Action As [Delegate] = CType(Items(i + 1), [Delegate])
            ' The click's sender and e are dropped, and the action is invoked with no arguments
            ' because every action passed in is parameterless. No image is given.
            Menu.DropDownItems.Add(CStr(Items(i)), Nothing, Sub(s, e) Action.DynamicInvoke())
        Next
        MenuStrip1.Items.Add(Menu)
    End Sub

    ''' <summary>
    ''' Show is modeless, so the menu stays usable and several exercise windows can be open at once.
    ''' </summary>
    Private Sub ShowForm(ByVal frm As Form)
        frm.Show()
    End Sub

    Private Sub ShowChoice(ByVal bLuv As Boolean)
        Dim frm As New frmCIELabLuvChoice
        ' Both radio buttons are set before Show, so the chooser opens with the requested space
        ' already selected.
        frm.RBLabst.Checked = Not bLuv
        frm.RBLuvst.Checked = bLuv
        frm.Show()
    End Sub

    Private Sub ShowOrderTest()
        Dim frm As New frmOrderTest
        ' The background comes from FarnsworthTest.FTBackGround and is set before Show, so the
        ' test form has it when it first appears.
        frm.BGCO = Global.CVC.FarnsworthTest.FTBackGround
        frm.Show()
    End Sub

    Private Sub frmMainInterface_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim frm As New frmIntro
        ' frmM gives the intro a reference back to this form, which its Continue uses to call
        ' LoadCVC. Show(Me) makes this form the intro's owner.
        frm.frmM = Me
        frm.Show(Me)
    End Sub

    ''' <summary>
    ''' Called by frmIntro's Continue: loads the library, then enables the menu.
    ''' </summary>
    Public Sub LoadCVC()
        ' The library is initialised before the loop below enables any menu, so no
        ' library-dependent item can be clicked before initializeCVC returns.
        Global.CVC.CVC.initializeCVC(Me, True)
        ' This loop enables every item, including File, which was never disabled.
        For Each Item As ToolStripItem In MenuStrip1.Items
            Item.Enabled = True
        Next
    End Sub

End Class
