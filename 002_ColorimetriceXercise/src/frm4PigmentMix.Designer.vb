<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm4PigmentMix
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SimulatoSecondoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents SimulatoPrimoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents PBsecondoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents PBprimoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents RBsecondoPigmento As System.Windows.Forms.RadioButton
    Friend WithEvents RBprimoPigmento As System.Windows.Forms.RadioButton
    Friend WithEvents RBquartoPigmento As System.Windows.Forms.RadioButton
    Friend WithEvents SimulatoQuartoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents SimulatoTerzoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents PBquartoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents PBterzoPigmento As System.Windows.Forms.PictureBox
    Friend WithEvents RBTerzoPigmento As System.Windows.Forms.RadioButton
    Friend WithEvents VSBGrey As System.Windows.Forms.VScrollBar
    Friend WithEvents ButtonMiscela As System.Windows.Forms.Button
    Friend WithEvents lblSecondoPigmento As System.Windows.Forms.Label
    Friend WithEvents lblPrimoPigmento As System.Windows.Forms.Label
    Friend WithEvents lblQuartoPigmento As System.Windows.Forms.Label
    Friend WithEvents lblTerzoPigmento As System.Windows.Forms.Label
    Friend WithEvents PBSpectrum As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonVisualizzaMiscele As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GBcolori As System.Windows.Forms.GroupBox
    Friend WithEvents SimNeroc As System.Windows.Forms.PictureBox
    Friend WithEvents SimNerob As System.Windows.Forms.PictureBox
    Friend WithEvents SimNeroa As System.Windows.Forms.PictureBox
    Friend WithEvents SimVerdeb As System.Windows.Forms.PictureBox
    Friend WithEvents SimVerdea As System.Windows.Forms.PictureBox
    Friend WithEvents SimBlub As System.Windows.Forms.PictureBox
    Friend WithEvents SimBlua As System.Windows.Forms.PictureBox
    Friend WithEvents SimViolab As System.Windows.Forms.PictureBox
    Friend WithEvents SimViolaa As System.Windows.Forms.PictureBox
    Friend WithEvents SimBordeauxb As System.Windows.Forms.PictureBox
    Friend WithEvents SimBordeauxa As System.Windows.Forms.PictureBox
    Friend WithEvents SimRossod As System.Windows.Forms.PictureBox
    Friend WithEvents SimRossoc As System.Windows.Forms.PictureBox
    Friend WithEvents SimRossob As System.Windows.Forms.PictureBox
    Friend WithEvents SimRossoa As System.Windows.Forms.PictureBox
    Friend WithEvents SimArancioc As System.Windows.Forms.PictureBox
    Friend WithEvents SimAranciob As System.Windows.Forms.PictureBox
    Friend WithEvents SimArancioa As System.Windows.Forms.PictureBox
    Friend WithEvents SimGialloh As System.Windows.Forms.PictureBox
    Friend WithEvents SimGiallog As System.Windows.Forms.PictureBox
    Friend WithEvents SimGiallof As System.Windows.Forms.PictureBox
    Friend WithEvents SimGialloe As System.Windows.Forms.PictureBox
    Friend WithEvents SimGiallod As System.Windows.Forms.PictureBox
    Friend WithEvents SimGialloc As System.Windows.Forms.PictureBox
    Friend WithEvents SimGiallob As System.Windows.Forms.PictureBox
    Friend WithEvents SimGialloa As System.Windows.Forms.PictureBox
    Friend WithEvents SimBiancob As System.Windows.Forms.PictureBox
    Friend WithEvents SimBiancoa As System.Windows.Forms.PictureBox
    Friend WithEvents RBNeroc As System.Windows.Forms.RadioButton
    Friend WithEvents PBNeroc As System.Windows.Forms.PictureBox
    Friend WithEvents RBNerob As System.Windows.Forms.RadioButton
    Friend WithEvents PBNerob As System.Windows.Forms.PictureBox
    Friend WithEvents RBViolab As System.Windows.Forms.RadioButton
    Friend WithEvents PBViolab As System.Windows.Forms.PictureBox
    Friend WithEvents RBBlub As System.Windows.Forms.RadioButton
    Friend WithEvents PBBlub As System.Windows.Forms.PictureBox
    Friend WithEvents RBVerdeb As System.Windows.Forms.RadioButton
    Friend WithEvents PBVerdeb As System.Windows.Forms.PictureBox
    Friend WithEvents RBBordeauxb As System.Windows.Forms.RadioButton
    Friend WithEvents PBBordeauxb As System.Windows.Forms.PictureBox
    Friend WithEvents RBRossod As System.Windows.Forms.RadioButton
    Friend WithEvents PBRossod As System.Windows.Forms.PictureBox
    Friend WithEvents RBRossoc As System.Windows.Forms.RadioButton
    Friend WithEvents PBRossoc As System.Windows.Forms.PictureBox
    Friend WithEvents RBRossob As System.Windows.Forms.RadioButton
    Friend WithEvents PBRossob As System.Windows.Forms.PictureBox
    Friend WithEvents RBRossoa As System.Windows.Forms.RadioButton
    Friend WithEvents PBRossoa As System.Windows.Forms.PictureBox
    Friend WithEvents PBArancioc As System.Windows.Forms.PictureBox
    Friend WithEvents RBArancioc As System.Windows.Forms.RadioButton
    Friend WithEvents RBAranciob As System.Windows.Forms.RadioButton
    Friend WithEvents PBAranciob As System.Windows.Forms.PictureBox
    Friend WithEvents RBArancioa As System.Windows.Forms.RadioButton
    Friend WithEvents PBArancioa As System.Windows.Forms.PictureBox
    Friend WithEvents RBGialloh As System.Windows.Forms.RadioButton
    Friend WithEvents PBGialloh As System.Windows.Forms.PictureBox
    Friend WithEvents RBGiallog As System.Windows.Forms.RadioButton
    Friend WithEvents PBGiallog As System.Windows.Forms.PictureBox
    Friend WithEvents RBGiallof As System.Windows.Forms.RadioButton
    Friend WithEvents PBGiallof As System.Windows.Forms.PictureBox
    Friend WithEvents RBNeroa As System.Windows.Forms.RadioButton
    Friend WithEvents RBViolaa As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlua As System.Windows.Forms.RadioButton
    Friend WithEvents RBVerdea As System.Windows.Forms.RadioButton
    Friend WithEvents RBBordeauxa As System.Windows.Forms.RadioButton
    Friend WithEvents RBGialloe As System.Windows.Forms.RadioButton
    Friend WithEvents RBGiallod As System.Windows.Forms.RadioButton
    Friend WithEvents RBGialloc As System.Windows.Forms.RadioButton
    Friend WithEvents RBGiallob As System.Windows.Forms.RadioButton
    Friend WithEvents RBGialloa As System.Windows.Forms.RadioButton
    Friend WithEvents RBBiancob As System.Windows.Forms.RadioButton
    Friend WithEvents RBbiancoa As System.Windows.Forms.RadioButton
    Friend WithEvents PBVerdea As System.Windows.Forms.PictureBox
    Friend WithEvents PBGialloc As System.Windows.Forms.PictureBox
    Friend WithEvents PBGiallod As System.Windows.Forms.PictureBox
    Friend WithEvents PBGialloe As System.Windows.Forms.PictureBox
    Friend WithEvents PBViolaa As System.Windows.Forms.PictureBox
    Friend WithEvents PBNeroa As System.Windows.Forms.PictureBox
    Friend WithEvents PBBordeauxa As System.Windows.Forms.PictureBox
    Friend WithEvents PBBiancob As System.Windows.Forms.PictureBox
    Friend WithEvents PBGialloa As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlua As System.Windows.Forms.PictureBox
    Friend WithEvents PBBiancoa As System.Windows.Forms.PictureBox
    Friend WithEvents PBGiallob As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSaveCD As System.Windows.Forms.Button
    Friend WithEvents ButtonShowGraph As System.Windows.Forms.Button
    Friend WithEvents ButtonShow2Graph As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm4PigmentMix))
        Me.SimulatoSecondoPigmento = New System.Windows.Forms.PictureBox()
        Me.SimulatoPrimoPigmento = New System.Windows.Forms.PictureBox()
        Me.PBsecondoPigmento = New System.Windows.Forms.PictureBox()
        Me.PBprimoPigmento = New System.Windows.Forms.PictureBox()
        Me.lblSecondoPigmento = New System.Windows.Forms.Label()
        Me.lblPrimoPigmento = New System.Windows.Forms.Label()
        Me.RBsecondoPigmento = New System.Windows.Forms.RadioButton()
        Me.RBprimoPigmento = New System.Windows.Forms.RadioButton()
        Me.SimulatoQuartoPigmento = New System.Windows.Forms.PictureBox()
        Me.SimulatoTerzoPigmento = New System.Windows.Forms.PictureBox()
        Me.PBquartoPigmento = New System.Windows.Forms.PictureBox()
        Me.PBterzoPigmento = New System.Windows.Forms.PictureBox()
        Me.lblQuartoPigmento = New System.Windows.Forms.Label()
        Me.lblTerzoPigmento = New System.Windows.Forms.Label()
        Me.RBquartoPigmento = New System.Windows.Forms.RadioButton()
        Me.RBTerzoPigmento = New System.Windows.Forms.RadioButton()
        Me.ButtonMiscela = New System.Windows.Forms.Button()
        Me.ButtonVisualizzaMiscele = New System.Windows.Forms.Button()
        Me.VSBGrey = New System.Windows.Forms.VScrollBar()
        Me.PBSpectrum = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GBcolori = New System.Windows.Forms.GroupBox()
        Me.SimNeroc = New System.Windows.Forms.PictureBox()
        Me.SimNerob = New System.Windows.Forms.PictureBox()
        Me.SimNeroa = New System.Windows.Forms.PictureBox()
        Me.SimVerdeb = New System.Windows.Forms.PictureBox()
        Me.SimVerdea = New System.Windows.Forms.PictureBox()
        Me.SimBlub = New System.Windows.Forms.PictureBox()
        Me.SimBlua = New System.Windows.Forms.PictureBox()
        Me.SimViolab = New System.Windows.Forms.PictureBox()
        Me.SimViolaa = New System.Windows.Forms.PictureBox()
        Me.SimBordeauxb = New System.Windows.Forms.PictureBox()
        Me.SimBordeauxa = New System.Windows.Forms.PictureBox()
        Me.SimRossod = New System.Windows.Forms.PictureBox()
        Me.SimRossoc = New System.Windows.Forms.PictureBox()
        Me.SimRossob = New System.Windows.Forms.PictureBox()
        Me.SimRossoa = New System.Windows.Forms.PictureBox()
        Me.SimArancioc = New System.Windows.Forms.PictureBox()
        Me.SimAranciob = New System.Windows.Forms.PictureBox()
        Me.SimArancioa = New System.Windows.Forms.PictureBox()
        Me.SimGialloh = New System.Windows.Forms.PictureBox()
        Me.SimGiallog = New System.Windows.Forms.PictureBox()
        Me.SimGiallof = New System.Windows.Forms.PictureBox()
        Me.SimGialloe = New System.Windows.Forms.PictureBox()
        Me.SimGiallod = New System.Windows.Forms.PictureBox()
        Me.SimGialloc = New System.Windows.Forms.PictureBox()
        Me.SimGiallob = New System.Windows.Forms.PictureBox()
        Me.SimGialloa = New System.Windows.Forms.PictureBox()
        Me.SimBiancob = New System.Windows.Forms.PictureBox()
        Me.SimBiancoa = New System.Windows.Forms.PictureBox()
        Me.RBNeroc = New System.Windows.Forms.RadioButton()
        Me.PBNeroc = New System.Windows.Forms.PictureBox()
        Me.RBNerob = New System.Windows.Forms.RadioButton()
        Me.PBNerob = New System.Windows.Forms.PictureBox()
        Me.RBViolab = New System.Windows.Forms.RadioButton()
        Me.PBViolab = New System.Windows.Forms.PictureBox()
        Me.RBBlub = New System.Windows.Forms.RadioButton()
        Me.PBBlub = New System.Windows.Forms.PictureBox()
        Me.RBVerdeb = New System.Windows.Forms.RadioButton()
        Me.PBVerdeb = New System.Windows.Forms.PictureBox()
        Me.RBBordeauxb = New System.Windows.Forms.RadioButton()
        Me.PBBordeauxb = New System.Windows.Forms.PictureBox()
        Me.RBRossod = New System.Windows.Forms.RadioButton()
        Me.PBRossod = New System.Windows.Forms.PictureBox()
        Me.RBRossoc = New System.Windows.Forms.RadioButton()
        Me.PBRossoc = New System.Windows.Forms.PictureBox()
        Me.RBRossob = New System.Windows.Forms.RadioButton()
        Me.PBRossob = New System.Windows.Forms.PictureBox()
        Me.RBRossoa = New System.Windows.Forms.RadioButton()
        Me.PBRossoa = New System.Windows.Forms.PictureBox()
        Me.PBArancioc = New System.Windows.Forms.PictureBox()
        Me.RBArancioc = New System.Windows.Forms.RadioButton()
        Me.RBAranciob = New System.Windows.Forms.RadioButton()
        Me.PBAranciob = New System.Windows.Forms.PictureBox()
        Me.RBArancioa = New System.Windows.Forms.RadioButton()
        Me.PBArancioa = New System.Windows.Forms.PictureBox()
        Me.RBGialloh = New System.Windows.Forms.RadioButton()
        Me.PBGialloh = New System.Windows.Forms.PictureBox()
        Me.RBGiallog = New System.Windows.Forms.RadioButton()
        Me.PBGiallog = New System.Windows.Forms.PictureBox()
        Me.RBGiallof = New System.Windows.Forms.RadioButton()
        Me.PBGiallof = New System.Windows.Forms.PictureBox()
        Me.RBNeroa = New System.Windows.Forms.RadioButton()
        Me.RBViolaa = New System.Windows.Forms.RadioButton()
        Me.RBBlua = New System.Windows.Forms.RadioButton()
        Me.RBVerdea = New System.Windows.Forms.RadioButton()
        Me.RBBordeauxa = New System.Windows.Forms.RadioButton()
        Me.RBGialloe = New System.Windows.Forms.RadioButton()
        Me.RBGiallod = New System.Windows.Forms.RadioButton()
        Me.RBGialloc = New System.Windows.Forms.RadioButton()
        Me.RBGiallob = New System.Windows.Forms.RadioButton()
        Me.RBGialloa = New System.Windows.Forms.RadioButton()
        Me.RBBiancob = New System.Windows.Forms.RadioButton()
        Me.RBbiancoa = New System.Windows.Forms.RadioButton()
        Me.PBVerdea = New System.Windows.Forms.PictureBox()
        Me.PBGialloc = New System.Windows.Forms.PictureBox()
        Me.PBGiallod = New System.Windows.Forms.PictureBox()
        Me.PBGialloe = New System.Windows.Forms.PictureBox()
        Me.PBViolaa = New System.Windows.Forms.PictureBox()
        Me.PBNeroa = New System.Windows.Forms.PictureBox()
        Me.PBBordeauxa = New System.Windows.Forms.PictureBox()
        Me.PBBiancob = New System.Windows.Forms.PictureBox()
        Me.PBGialloa = New System.Windows.Forms.PictureBox()
        Me.PBBlua = New System.Windows.Forms.PictureBox()
        Me.PBBiancoa = New System.Windows.Forms.PictureBox()
        Me.PBGiallob = New System.Windows.Forms.PictureBox()
        Me.ButtonSaveCD = New System.Windows.Forms.Button()
        Me.ButtonShowGraph = New System.Windows.Forms.Button()
        Me.ButtonShow2Graph = New System.Windows.Forms.Button()
        CType(Me.SimulatoSecondoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimulatoPrimoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBsecondoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBprimoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimulatoQuartoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimulatoTerzoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBquartoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBterzoPigmento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSpectrum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBcolori.SuspendLayout()
        CType(Me.SimNeroc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimNerob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimNeroa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimVerdeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimVerdea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimBlub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimBlua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimViolab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimViolaa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimBordeauxb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimBordeauxa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimRossod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimRossoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimRossob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimRossoa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimArancioc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimAranciob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimArancioa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGialloh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGiallog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGiallof, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGialloe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGiallod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGialloc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGiallob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimGialloa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimBiancob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimBiancoa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNeroc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNerob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBViolab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerdeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBordeauxb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRossod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRossoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRossob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRossoa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBArancioc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAranciob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBArancioa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGialloh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGiallog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGiallof, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerdea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGialloc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGiallod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGialloe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBViolaa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNeroa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBordeauxa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBiancob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGialloa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBiancoa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGiallob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimulatoSecondoPigmento
        '
        Me.SimulatoSecondoPigmento.Image = CType(resources.GetObject("SimulatoSecondoPigmento.Image"), System.Drawing.Image)
        Me.SimulatoSecondoPigmento.Location = New System.Drawing.Point(168, 64)
        Me.SimulatoSecondoPigmento.Name = "SimulatoSecondoPigmento"
        Me.SimulatoSecondoPigmento.Size = New System.Drawing.Size(16, 16)
        Me.SimulatoSecondoPigmento.TabIndex = 48
        Me.SimulatoSecondoPigmento.TabStop = False
        '
        'SimulatoPrimoPigmento
        '
        Me.SimulatoPrimoPigmento.Image = My.Resources.Resources.W95MBX03
        Me.SimulatoPrimoPigmento.Location = New System.Drawing.Point(32, 64)
        Me.SimulatoPrimoPigmento.Name = "SimulatoPrimoPigmento"
        Me.SimulatoPrimoPigmento.Size = New System.Drawing.Size(16, 16)
        Me.SimulatoPrimoPigmento.TabIndex = 47
        Me.SimulatoPrimoPigmento.TabStop = False
        '
        'PBsecondoPigmento
        '
        Me.PBsecondoPigmento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBsecondoPigmento.Location = New System.Drawing.Point(152, 56)
        Me.PBsecondoPigmento.Name = "PBsecondoPigmento"
        Me.PBsecondoPigmento.Size = New System.Drawing.Size(120, 56)
        Me.PBsecondoPigmento.TabIndex = 46
        Me.PBsecondoPigmento.TabStop = False
        '
        'PBprimoPigmento
        '
        Me.PBprimoPigmento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBprimoPigmento.Location = New System.Drawing.Point(16, 56)
        Me.PBprimoPigmento.Name = "PBprimoPigmento"
        Me.PBprimoPigmento.Size = New System.Drawing.Size(120, 56)
        Me.PBprimoPigmento.TabIndex = 45
        Me.PBprimoPigmento.TabStop = False
        '
        'lblSecondoPigmento
        '
        Me.lblSecondoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondoPigmento.Location = New System.Drawing.Point(160, 32)
        Me.lblSecondoPigmento.Name = "lblSecondoPigmento"
        Me.lblSecondoPigmento.Size = New System.Drawing.Size(112, 16)
        Me.lblSecondoPigmento.TabIndex = 44
        Me.lblSecondoPigmento.Text = "XXX"
        '
        'lblPrimoPigmento
        '
        Me.lblPrimoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrimoPigmento.Location = New System.Drawing.Point(24, 32)
        Me.lblPrimoPigmento.Name = "lblPrimoPigmento"
        Me.lblPrimoPigmento.Size = New System.Drawing.Size(112, 16)
        Me.lblPrimoPigmento.TabIndex = 43
        Me.lblPrimoPigmento.Text = "XXX"
        '
        'RBsecondoPigmento
        '
        Me.RBsecondoPigmento.AutoSize = True
        Me.RBsecondoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBsecondoPigmento.Location = New System.Drawing.Point(152, 8)
        Me.RBsecondoPigmento.Name = "RBsecondoPigmento"
        Me.RBsecondoPigmento.Size = New System.Drawing.Size(133, 22)
        Me.RBsecondoPigmento.TabIndex = 42
        Me.RBsecondoPigmento.Text = "Second pigment"
        '
        'RBprimoPigmento
        '
        Me.RBprimoPigmento.AutoSize = True
        Me.RBprimoPigmento.Checked = True
        Me.RBprimoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBprimoPigmento.Location = New System.Drawing.Point(16, 8)
        Me.RBprimoPigmento.Name = "RBprimoPigmento"
        Me.RBprimoPigmento.Size = New System.Drawing.Size(111, 22)
        Me.RBprimoPigmento.TabIndex = 41
        Me.RBprimoPigmento.TabStop = True
        Me.RBprimoPigmento.Text = "First pigment"
        '
        'SimulatoQuartoPigmento
        '
        Me.SimulatoQuartoPigmento.Image = CType(resources.GetObject("SimulatoQuartoPigmento.Image"), System.Drawing.Image)
        Me.SimulatoQuartoPigmento.Location = New System.Drawing.Point(440, 64)
        Me.SimulatoQuartoPigmento.Name = "SimulatoQuartoPigmento"
        Me.SimulatoQuartoPigmento.Size = New System.Drawing.Size(16, 16)
        Me.SimulatoQuartoPigmento.TabIndex = 56
        Me.SimulatoQuartoPigmento.TabStop = False
        '
        'SimulatoTerzoPigmento
        '
        Me.SimulatoTerzoPigmento.Image = CType(resources.GetObject("SimulatoTerzoPigmento.Image"), System.Drawing.Image)
        Me.SimulatoTerzoPigmento.Location = New System.Drawing.Point(304, 64)
        Me.SimulatoTerzoPigmento.Name = "SimulatoTerzoPigmento"
        Me.SimulatoTerzoPigmento.Size = New System.Drawing.Size(16, 16)
        Me.SimulatoTerzoPigmento.TabIndex = 55
        Me.SimulatoTerzoPigmento.TabStop = False
        '
        'PBquartoPigmento
        '
        Me.PBquartoPigmento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBquartoPigmento.Location = New System.Drawing.Point(424, 56)
        Me.PBquartoPigmento.Name = "PBquartoPigmento"
        Me.PBquartoPigmento.Size = New System.Drawing.Size(120, 56)
        Me.PBquartoPigmento.TabIndex = 54
        Me.PBquartoPigmento.TabStop = False
        '
        'PBterzoPigmento
        '
        Me.PBterzoPigmento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBterzoPigmento.Location = New System.Drawing.Point(288, 56)
        Me.PBterzoPigmento.Name = "PBterzoPigmento"
        Me.PBterzoPigmento.Size = New System.Drawing.Size(120, 56)
        Me.PBterzoPigmento.TabIndex = 53
        Me.PBterzoPigmento.TabStop = False
        '
        'lblQuartoPigmento
        '
        Me.lblQuartoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuartoPigmento.Location = New System.Drawing.Point(432, 32)
        Me.lblQuartoPigmento.Name = "lblQuartoPigmento"
        Me.lblQuartoPigmento.Size = New System.Drawing.Size(112, 16)
        Me.lblQuartoPigmento.TabIndex = 52
        Me.lblQuartoPigmento.Text = "XXX"
        '
        'lblTerzoPigmento
        '
        Me.lblTerzoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerzoPigmento.Location = New System.Drawing.Point(304, 32)
        Me.lblTerzoPigmento.Name = "lblTerzoPigmento"
        Me.lblTerzoPigmento.Size = New System.Drawing.Size(104, 16)
        Me.lblTerzoPigmento.TabIndex = 51
        Me.lblTerzoPigmento.Text = "XXX"
        '
        'RBquartoPigmento
        '
        Me.RBquartoPigmento.AutoSize = True
        Me.RBquartoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBquartoPigmento.Location = New System.Drawing.Point(424, 8)
        Me.RBquartoPigmento.Name = "RBquartoPigmento"
        Me.RBquartoPigmento.Size = New System.Drawing.Size(125, 22)
        Me.RBquartoPigmento.TabIndex = 50
        Me.RBquartoPigmento.Text = "Fourth pigment"
        '
        'RBTerzoPigmento
        '
        Me.RBTerzoPigmento.AutoSize = True
        Me.RBTerzoPigmento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBTerzoPigmento.Location = New System.Drawing.Point(288, 8)
        Me.RBTerzoPigmento.Name = "RBTerzoPigmento"
        Me.RBTerzoPigmento.Size = New System.Drawing.Size(115, 22)
        Me.RBTerzoPigmento.TabIndex = 49
        Me.RBTerzoPigmento.Text = "Third pigment"
        '
        'ButtonMiscela
        '
        Me.ButtonMiscela.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMiscela.Location = New System.Drawing.Point(560, 366)
        Me.ButtonMiscela.Name = "ButtonMiscela"
        Me.ButtonMiscela.Size = New System.Drawing.Size(212, 48)
        Me.ButtonMiscela.TabIndex = 67
        Me.ButtonMiscela.Text = "Show four pigment characteristics "
        '
        'ButtonVisualizzaMiscele
        '
        Me.ButtonVisualizzaMiscele.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizzaMiscele.Location = New System.Drawing.Point(560, 487)
        Me.ButtonVisualizzaMiscele.Name = "ButtonVisualizzaMiscele"
        Me.ButtonVisualizzaMiscele.Size = New System.Drawing.Size(432, 48)
        Me.ButtonVisualizzaMiscele.TabIndex = 68
        Me.ButtonVisualizzaMiscele.Text = "Show colours of the selected pigment mixtures"
        '
        'VSBGrey
        '
        Me.VSBGrey.LargeChange = 1
        Me.VSBGrey.Location = New System.Drawing.Point(976, 16)
        Me.VSBGrey.Maximum = 255
        Me.VSBGrey.Name = "VSBGrey"
        Me.VSBGrey.Size = New System.Drawing.Size(16, 338)
        Me.VSBGrey.TabIndex = 69
        Me.VSBGrey.Value = 255
        '
        'PBSpectrum
        '
        Me.PBSpectrum.BackColor = System.Drawing.Color.White
        Me.PBSpectrum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBSpectrum.Location = New System.Drawing.Point(560, 16)
        Me.PBSpectrum.Name = "PBSpectrum"
        Me.PBSpectrum.Size = New System.Drawing.Size(416, 338)
        Me.PBSpectrum.TabIndex = 72
        Me.PBSpectrum.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(48, 531)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(448, 10)
        Me.ProgressBar1.TabIndex = 75
        Me.ProgressBar1.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(69, 504)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(349, 18)
        Me.Label31.TabIndex = 80
        Me.Label31.Text = "ASTM E308-96 weighted colour-matching functions "
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBcolori
        '
        Me.GBcolori.BackColor = System.Drawing.Color.Transparent
        Me.GBcolori.Controls.Add(Me.SimNeroc)
        Me.GBcolori.Controls.Add(Me.SimNerob)
        Me.GBcolori.Controls.Add(Me.SimNeroa)
        Me.GBcolori.Controls.Add(Me.SimVerdeb)
        Me.GBcolori.Controls.Add(Me.SimVerdea)
        Me.GBcolori.Controls.Add(Me.SimBlub)
        Me.GBcolori.Controls.Add(Me.SimBlua)
        Me.GBcolori.Controls.Add(Me.SimViolab)
        Me.GBcolori.Controls.Add(Me.SimViolaa)
        Me.GBcolori.Controls.Add(Me.SimBordeauxb)
        Me.GBcolori.Controls.Add(Me.SimBordeauxa)
        Me.GBcolori.Controls.Add(Me.SimRossod)
        Me.GBcolori.Controls.Add(Me.SimRossoc)
        Me.GBcolori.Controls.Add(Me.SimRossob)
        Me.GBcolori.Controls.Add(Me.SimRossoa)
        Me.GBcolori.Controls.Add(Me.SimArancioc)
        Me.GBcolori.Controls.Add(Me.SimAranciob)
        Me.GBcolori.Controls.Add(Me.SimArancioa)
        Me.GBcolori.Controls.Add(Me.SimGialloh)
        Me.GBcolori.Controls.Add(Me.SimGiallog)
        Me.GBcolori.Controls.Add(Me.SimGiallof)
        Me.GBcolori.Controls.Add(Me.SimGialloe)
        Me.GBcolori.Controls.Add(Me.SimGiallod)
        Me.GBcolori.Controls.Add(Me.SimGialloc)
        Me.GBcolori.Controls.Add(Me.SimGiallob)
        Me.GBcolori.Controls.Add(Me.SimGialloa)
        Me.GBcolori.Controls.Add(Me.SimBiancob)
        Me.GBcolori.Controls.Add(Me.SimBiancoa)
        Me.GBcolori.Controls.Add(Me.RBNeroc)
        Me.GBcolori.Controls.Add(Me.PBNeroc)
        Me.GBcolori.Controls.Add(Me.RBNerob)
        Me.GBcolori.Controls.Add(Me.PBNerob)
        Me.GBcolori.Controls.Add(Me.RBViolab)
        Me.GBcolori.Controls.Add(Me.PBViolab)
        Me.GBcolori.Controls.Add(Me.RBBlub)
        Me.GBcolori.Controls.Add(Me.PBBlub)
        Me.GBcolori.Controls.Add(Me.RBVerdeb)
        Me.GBcolori.Controls.Add(Me.PBVerdeb)
        Me.GBcolori.Controls.Add(Me.RBBordeauxb)
        Me.GBcolori.Controls.Add(Me.PBBordeauxb)
        Me.GBcolori.Controls.Add(Me.RBRossod)
        Me.GBcolori.Controls.Add(Me.PBRossod)
        Me.GBcolori.Controls.Add(Me.RBRossoc)
        Me.GBcolori.Controls.Add(Me.PBRossoc)
        Me.GBcolori.Controls.Add(Me.RBRossob)
        Me.GBcolori.Controls.Add(Me.PBRossob)
        Me.GBcolori.Controls.Add(Me.RBRossoa)
        Me.GBcolori.Controls.Add(Me.PBRossoa)
        Me.GBcolori.Controls.Add(Me.PBArancioc)
        Me.GBcolori.Controls.Add(Me.RBArancioc)
        Me.GBcolori.Controls.Add(Me.RBAranciob)
        Me.GBcolori.Controls.Add(Me.PBAranciob)
        Me.GBcolori.Controls.Add(Me.RBArancioa)
        Me.GBcolori.Controls.Add(Me.PBArancioa)
        Me.GBcolori.Controls.Add(Me.RBGialloh)
        Me.GBcolori.Controls.Add(Me.PBGialloh)
        Me.GBcolori.Controls.Add(Me.RBGiallog)
        Me.GBcolori.Controls.Add(Me.PBGiallog)
        Me.GBcolori.Controls.Add(Me.RBGiallof)
        Me.GBcolori.Controls.Add(Me.PBGiallof)
        Me.GBcolori.Controls.Add(Me.RBNeroa)
        Me.GBcolori.Controls.Add(Me.RBViolaa)
        Me.GBcolori.Controls.Add(Me.RBBlua)
        Me.GBcolori.Controls.Add(Me.RBVerdea)
        Me.GBcolori.Controls.Add(Me.RBBordeauxa)
        Me.GBcolori.Controls.Add(Me.RBGialloe)
        Me.GBcolori.Controls.Add(Me.RBGiallod)
        Me.GBcolori.Controls.Add(Me.RBGialloc)
        Me.GBcolori.Controls.Add(Me.RBGiallob)
        Me.GBcolori.Controls.Add(Me.RBGialloa)
        Me.GBcolori.Controls.Add(Me.RBBiancob)
        Me.GBcolori.Controls.Add(Me.RBbiancoa)
        Me.GBcolori.Controls.Add(Me.PBVerdea)
        Me.GBcolori.Controls.Add(Me.PBGialloc)
        Me.GBcolori.Controls.Add(Me.PBGiallod)
        Me.GBcolori.Controls.Add(Me.PBGialloe)
        Me.GBcolori.Controls.Add(Me.PBViolaa)
        Me.GBcolori.Controls.Add(Me.PBNeroa)
        Me.GBcolori.Controls.Add(Me.PBBordeauxa)
        Me.GBcolori.Controls.Add(Me.PBBiancob)
        Me.GBcolori.Controls.Add(Me.PBGialloa)
        Me.GBcolori.Controls.Add(Me.PBBlua)
        Me.GBcolori.Controls.Add(Me.PBBiancoa)
        Me.GBcolori.Controls.Add(Me.PBGiallob)
        Me.GBcolori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBcolori.Location = New System.Drawing.Point(48, 120)
        Me.GBcolori.Name = "GBcolori"
        Me.GBcolori.Size = New System.Drawing.Size(448, 379)
        Me.GBcolori.TabIndex = 81
        Me.GBcolori.TabStop = False
        '
        'SimNeroc
        '
        Me.SimNeroc.Image = CType(resources.GetObject("SimNeroc.Image"), System.Drawing.Image)
        Me.SimNeroc.Location = New System.Drawing.Point(348, 344)
        Me.SimNeroc.Name = "SimNeroc"
        Me.SimNeroc.Size = New System.Drawing.Size(22, 24)
        Me.SimNeroc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimNeroc.TabIndex = 85
        Me.SimNeroc.TabStop = False
        Me.SimNeroc.Visible = False
        '
        'SimNerob
        '
        Me.SimNerob.Image = CType(resources.GetObject("SimNerob.Image"), System.Drawing.Image)
        Me.SimNerob.Location = New System.Drawing.Point(348, 320)
        Me.SimNerob.Name = "SimNerob"
        Me.SimNerob.Size = New System.Drawing.Size(22, 24)
        Me.SimNerob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimNerob.TabIndex = 84
        Me.SimNerob.TabStop = False
        Me.SimNerob.Visible = False
        '
        'SimNeroa
        '
        Me.SimNeroa.Image = CType(resources.GetObject("SimNeroa.Image"), System.Drawing.Image)
        Me.SimNeroa.Location = New System.Drawing.Point(348, 296)
        Me.SimNeroa.Name = "SimNeroa"
        Me.SimNeroa.Size = New System.Drawing.Size(22, 24)
        Me.SimNeroa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimNeroa.TabIndex = 83
        Me.SimNeroa.TabStop = False
        Me.SimNeroa.Visible = False
        '
        'SimVerdeb
        '
        Me.SimVerdeb.Image = CType(resources.GetObject("SimVerdeb.Image"), System.Drawing.Image)
        Me.SimVerdeb.Location = New System.Drawing.Point(348, 272)
        Me.SimVerdeb.Name = "SimVerdeb"
        Me.SimVerdeb.Size = New System.Drawing.Size(22, 24)
        Me.SimVerdeb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimVerdeb.TabIndex = 82
        Me.SimVerdeb.TabStop = False
        Me.SimVerdeb.Visible = False
        '
        'SimVerdea
        '
        Me.SimVerdea.Image = CType(resources.GetObject("SimVerdea.Image"), System.Drawing.Image)
        Me.SimVerdea.Location = New System.Drawing.Point(348, 248)
        Me.SimVerdea.Name = "SimVerdea"
        Me.SimVerdea.Size = New System.Drawing.Size(22, 24)
        Me.SimVerdea.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimVerdea.TabIndex = 81
        Me.SimVerdea.TabStop = False
        Me.SimVerdea.Visible = False
        '
        'SimBlub
        '
        Me.SimBlub.Image = CType(resources.GetObject("SimBlub.Image"), System.Drawing.Image)
        Me.SimBlub.Location = New System.Drawing.Point(348, 224)
        Me.SimBlub.Name = "SimBlub"
        Me.SimBlub.Size = New System.Drawing.Size(22, 24)
        Me.SimBlub.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimBlub.TabIndex = 80
        Me.SimBlub.TabStop = False
        Me.SimBlub.Visible = False
        '
        'SimBlua
        '
        Me.SimBlua.Image = CType(resources.GetObject("SimBlua.Image"), System.Drawing.Image)
        Me.SimBlua.Location = New System.Drawing.Point(348, 200)
        Me.SimBlua.Name = "SimBlua"
        Me.SimBlua.Size = New System.Drawing.Size(22, 24)
        Me.SimBlua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimBlua.TabIndex = 79
        Me.SimBlua.TabStop = False
        Me.SimBlua.Visible = False
        '
        'SimViolab
        '
        Me.SimViolab.Image = CType(resources.GetObject("SimViolab.Image"), System.Drawing.Image)
        Me.SimViolab.Location = New System.Drawing.Point(348, 176)
        Me.SimViolab.Name = "SimViolab"
        Me.SimViolab.Size = New System.Drawing.Size(22, 24)
        Me.SimViolab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimViolab.TabIndex = 78
        Me.SimViolab.TabStop = False
        Me.SimViolab.Visible = False
        '
        'SimViolaa
        '
        Me.SimViolaa.Image = CType(resources.GetObject("SimViolaa.Image"), System.Drawing.Image)
        Me.SimViolaa.Location = New System.Drawing.Point(348, 152)
        Me.SimViolaa.Name = "SimViolaa"
        Me.SimViolaa.Size = New System.Drawing.Size(22, 24)
        Me.SimViolaa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimViolaa.TabIndex = 77
        Me.SimViolaa.TabStop = False
        Me.SimViolaa.Visible = False
        '
        'SimBordeauxb
        '
        Me.SimBordeauxb.Image = CType(resources.GetObject("SimBordeauxb.Image"), System.Drawing.Image)
        Me.SimBordeauxb.Location = New System.Drawing.Point(348, 128)
        Me.SimBordeauxb.Name = "SimBordeauxb"
        Me.SimBordeauxb.Size = New System.Drawing.Size(22, 24)
        Me.SimBordeauxb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimBordeauxb.TabIndex = 76
        Me.SimBordeauxb.TabStop = False
        Me.SimBordeauxb.Visible = False
        '
        'SimBordeauxa
        '
        Me.SimBordeauxa.Image = CType(resources.GetObject("SimBordeauxa.Image"), System.Drawing.Image)
        Me.SimBordeauxa.Location = New System.Drawing.Point(348, 104)
        Me.SimBordeauxa.Name = "SimBordeauxa"
        Me.SimBordeauxa.Size = New System.Drawing.Size(22, 24)
        Me.SimBordeauxa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimBordeauxa.TabIndex = 75
        Me.SimBordeauxa.TabStop = False
        Me.SimBordeauxa.Visible = False
        '
        'SimRossod
        '
        Me.SimRossod.Image = CType(resources.GetObject("SimRossod.Image"), System.Drawing.Image)
        Me.SimRossod.Location = New System.Drawing.Point(348, 80)
        Me.SimRossod.Name = "SimRossod"
        Me.SimRossod.Size = New System.Drawing.Size(22, 24)
        Me.SimRossod.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimRossod.TabIndex = 74
        Me.SimRossod.TabStop = False
        Me.SimRossod.Visible = False
        '
        'SimRossoc
        '
        Me.SimRossoc.Image = CType(resources.GetObject("SimRossoc.Image"), System.Drawing.Image)
        Me.SimRossoc.Location = New System.Drawing.Point(348, 56)
        Me.SimRossoc.Name = "SimRossoc"
        Me.SimRossoc.Size = New System.Drawing.Size(22, 24)
        Me.SimRossoc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimRossoc.TabIndex = 73
        Me.SimRossoc.TabStop = False
        Me.SimRossoc.Visible = False
        '
        'SimRossob
        '
        Me.SimRossob.Image = CType(resources.GetObject("SimRossob.Image"), System.Drawing.Image)
        Me.SimRossob.Location = New System.Drawing.Point(348, 32)
        Me.SimRossob.Name = "SimRossob"
        Me.SimRossob.Size = New System.Drawing.Size(22, 24)
        Me.SimRossob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimRossob.TabIndex = 72
        Me.SimRossob.TabStop = False
        Me.SimRossob.Visible = False
        '
        'SimRossoa
        '
        Me.SimRossoa.Image = CType(resources.GetObject("SimRossoa.Image"), System.Drawing.Image)
        Me.SimRossoa.Location = New System.Drawing.Point(120, 344)
        Me.SimRossoa.Name = "SimRossoa"
        Me.SimRossoa.Size = New System.Drawing.Size(22, 24)
        Me.SimRossoa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimRossoa.TabIndex = 71
        Me.SimRossoa.TabStop = False
        Me.SimRossoa.Visible = False
        '
        'SimArancioc
        '
        Me.SimArancioc.Image = CType(resources.GetObject("SimArancioc.Image"), System.Drawing.Image)
        Me.SimArancioc.Location = New System.Drawing.Point(120, 320)
        Me.SimArancioc.Name = "SimArancioc"
        Me.SimArancioc.Size = New System.Drawing.Size(22, 24)
        Me.SimArancioc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimArancioc.TabIndex = 70
        Me.SimArancioc.TabStop = False
        Me.SimArancioc.Visible = False
        '
        'SimAranciob
        '
        Me.SimAranciob.Image = CType(resources.GetObject("SimAranciob.Image"), System.Drawing.Image)
        Me.SimAranciob.Location = New System.Drawing.Point(120, 296)
        Me.SimAranciob.Name = "SimAranciob"
        Me.SimAranciob.Size = New System.Drawing.Size(22, 24)
        Me.SimAranciob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimAranciob.TabIndex = 69
        Me.SimAranciob.TabStop = False
        Me.SimAranciob.Visible = False
        '
        'SimArancioa
        '
        Me.SimArancioa.Image = CType(resources.GetObject("SimArancioa.Image"), System.Drawing.Image)
        Me.SimArancioa.Location = New System.Drawing.Point(120, 272)
        Me.SimArancioa.Name = "SimArancioa"
        Me.SimArancioa.Size = New System.Drawing.Size(22, 24)
        Me.SimArancioa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimArancioa.TabIndex = 68
        Me.SimArancioa.TabStop = False
        Me.SimArancioa.Visible = False
        '
        'SimGialloh
        '
        Me.SimGialloh.Image = CType(resources.GetObject("SimGialloh.Image"), System.Drawing.Image)
        Me.SimGialloh.Location = New System.Drawing.Point(120, 248)
        Me.SimGialloh.Name = "SimGialloh"
        Me.SimGialloh.Size = New System.Drawing.Size(22, 24)
        Me.SimGialloh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGialloh.TabIndex = 67
        Me.SimGialloh.TabStop = False
        Me.SimGialloh.Visible = False
        '
        'SimGiallog
        '
        Me.SimGiallog.Image = CType(resources.GetObject("SimGiallog.Image"), System.Drawing.Image)
        Me.SimGiallog.Location = New System.Drawing.Point(120, 224)
        Me.SimGiallog.Name = "SimGiallog"
        Me.SimGiallog.Size = New System.Drawing.Size(22, 24)
        Me.SimGiallog.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGiallog.TabIndex = 66
        Me.SimGiallog.TabStop = False
        Me.SimGiallog.Visible = False
        '
        'SimGiallof
        '
        Me.SimGiallof.Image = CType(resources.GetObject("SimGiallof.Image"), System.Drawing.Image)
        Me.SimGiallof.Location = New System.Drawing.Point(120, 200)
        Me.SimGiallof.Name = "SimGiallof"
        Me.SimGiallof.Size = New System.Drawing.Size(22, 24)
        Me.SimGiallof.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGiallof.TabIndex = 65
        Me.SimGiallof.TabStop = False
        Me.SimGiallof.Visible = False
        '
        'SimGialloe
        '
        Me.SimGialloe.Image = CType(resources.GetObject("SimGialloe.Image"), System.Drawing.Image)
        Me.SimGialloe.Location = New System.Drawing.Point(120, 176)
        Me.SimGialloe.Name = "SimGialloe"
        Me.SimGialloe.Size = New System.Drawing.Size(22, 24)
        Me.SimGialloe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGialloe.TabIndex = 64
        Me.SimGialloe.TabStop = False
        Me.SimGialloe.Visible = False
        '
        'SimGiallod
        '
        Me.SimGiallod.Image = CType(resources.GetObject("SimGiallod.Image"), System.Drawing.Image)
        Me.SimGiallod.Location = New System.Drawing.Point(120, 152)
        Me.SimGiallod.Name = "SimGiallod"
        Me.SimGiallod.Size = New System.Drawing.Size(22, 24)
        Me.SimGiallod.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGiallod.TabIndex = 63
        Me.SimGiallod.TabStop = False
        Me.SimGiallod.Visible = False
        '
        'SimGialloc
        '
        Me.SimGialloc.Image = CType(resources.GetObject("SimGialloc.Image"), System.Drawing.Image)
        Me.SimGialloc.Location = New System.Drawing.Point(120, 128)
        Me.SimGialloc.Name = "SimGialloc"
        Me.SimGialloc.Size = New System.Drawing.Size(22, 24)
        Me.SimGialloc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGialloc.TabIndex = 62
        Me.SimGialloc.TabStop = False
        Me.SimGialloc.Visible = False
        '
        'SimGiallob
        '
        Me.SimGiallob.Image = CType(resources.GetObject("SimGiallob.Image"), System.Drawing.Image)
        Me.SimGiallob.Location = New System.Drawing.Point(120, 104)
        Me.SimGiallob.Name = "SimGiallob"
        Me.SimGiallob.Size = New System.Drawing.Size(22, 24)
        Me.SimGiallob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGiallob.TabIndex = 61
        Me.SimGiallob.TabStop = False
        Me.SimGiallob.Visible = False
        '
        'SimGialloa
        '
        Me.SimGialloa.Image = CType(resources.GetObject("SimGialloa.Image"), System.Drawing.Image)
        Me.SimGialloa.Location = New System.Drawing.Point(120, 80)
        Me.SimGialloa.Name = "SimGialloa"
        Me.SimGialloa.Size = New System.Drawing.Size(22, 24)
        Me.SimGialloa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimGialloa.TabIndex = 60
        Me.SimGialloa.TabStop = False
        Me.SimGialloa.Visible = False
        '
        'SimBiancob
        '
        Me.SimBiancob.Image = CType(resources.GetObject("SimBiancob.Image"), System.Drawing.Image)
        Me.SimBiancob.Location = New System.Drawing.Point(120, 56)
        Me.SimBiancob.Name = "SimBiancob"
        Me.SimBiancob.Size = New System.Drawing.Size(22, 24)
        Me.SimBiancob.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimBiancob.TabIndex = 59
        Me.SimBiancob.TabStop = False
        Me.SimBiancob.Visible = False
        '
        'SimBiancoa
        '
        Me.SimBiancoa.Image = CType(resources.GetObject("SimBiancoa.Image"), System.Drawing.Image)
        Me.SimBiancoa.Location = New System.Drawing.Point(120, 32)
        Me.SimBiancoa.Name = "SimBiancoa"
        Me.SimBiancoa.Size = New System.Drawing.Size(22, 24)
        Me.SimBiancoa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimBiancoa.TabIndex = 58
        Me.SimBiancoa.TabStop = False
        Me.SimBiancoa.Visible = False
        '
        'RBNeroc
        '
        Me.RBNeroc.AutoSize = True
        Me.RBNeroc.Location = New System.Drawing.Point(244, 344)
        Me.RBNeroc.Name = "RBNeroc"
        Me.RBNeroc.Size = New System.Drawing.Size(75, 22)
        Me.RBNeroc.TabIndex = 46
        Me.RBNeroc.Text = "Black c"
        '
        'PBNeroc
        '
        Me.PBNeroc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBNeroc.Location = New System.Drawing.Point(372, 344)
        Me.PBNeroc.Name = "PBNeroc"
        Me.PBNeroc.Size = New System.Drawing.Size(56, 22)
        Me.PBNeroc.TabIndex = 45
        Me.PBNeroc.TabStop = False
        '
        'RBNerob
        '
        Me.RBNerob.AutoSize = True
        Me.RBNerob.Location = New System.Drawing.Point(244, 320)
        Me.RBNerob.Name = "RBNerob"
        Me.RBNerob.Size = New System.Drawing.Size(75, 22)
        Me.RBNerob.TabIndex = 44
        Me.RBNerob.Text = "Black b"
        '
        'PBNerob
        '
        Me.PBNerob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBNerob.Location = New System.Drawing.Point(372, 320)
        Me.PBNerob.Name = "PBNerob"
        Me.PBNerob.Size = New System.Drawing.Size(56, 22)
        Me.PBNerob.TabIndex = 43
        Me.PBNerob.TabStop = False
        '
        'RBViolab
        '
        Me.RBViolab.AutoSize = True
        Me.RBViolab.Location = New System.Drawing.Point(244, 176)
        Me.RBViolab.Name = "RBViolab"
        Me.RBViolab.Size = New System.Drawing.Size(74, 22)
        Me.RBViolab.TabIndex = 42
        Me.RBViolab.Text = "Violet b"
        '
        'PBViolab
        '
        Me.PBViolab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBViolab.Location = New System.Drawing.Point(372, 176)
        Me.PBViolab.Name = "PBViolab"
        Me.PBViolab.Size = New System.Drawing.Size(56, 22)
        Me.PBViolab.TabIndex = 41
        Me.PBViolab.TabStop = False
        '
        'RBBlub
        '
        Me.RBBlub.AutoSize = True
        Me.RBBlub.Location = New System.Drawing.Point(244, 224)
        Me.RBBlub.Name = "RBBlub"
        Me.RBBlub.Size = New System.Drawing.Size(67, 22)
        Me.RBBlub.TabIndex = 39
        Me.RBBlub.Text = "Blue b"
        '
        'PBBlub
        '
        Me.PBBlub.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBBlub.Location = New System.Drawing.Point(372, 224)
        Me.PBBlub.Name = "PBBlub"
        Me.PBBlub.Size = New System.Drawing.Size(56, 22)
        Me.PBBlub.TabIndex = 40
        Me.PBBlub.TabStop = False
        '
        'RBVerdeb
        '
        Me.RBVerdeb.AutoSize = True
        Me.RBVerdeb.Location = New System.Drawing.Point(244, 272)
        Me.RBVerdeb.Name = "RBVerdeb"
        Me.RBVerdeb.Size = New System.Drawing.Size(79, 22)
        Me.RBVerdeb.TabIndex = 37
        Me.RBVerdeb.Text = "Green b"
        '
        'PBVerdeb
        '
        Me.PBVerdeb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBVerdeb.Location = New System.Drawing.Point(372, 272)
        Me.PBVerdeb.Name = "PBVerdeb"
        Me.PBVerdeb.Size = New System.Drawing.Size(56, 22)
        Me.PBVerdeb.TabIndex = 38
        Me.PBVerdeb.TabStop = False
        '
        'RBBordeauxb
        '
        Me.RBBordeauxb.AutoSize = True
        Me.RBBordeauxb.Location = New System.Drawing.Point(244, 128)
        Me.RBBordeauxb.Name = "RBBordeauxb"
        Me.RBBordeauxb.Size = New System.Drawing.Size(101, 22)
        Me.RBBordeauxb.TabIndex = 35
        Me.RBBordeauxb.Text = "Bordeaux b"
        '
        'PBBordeauxb
        '
        Me.PBBordeauxb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBBordeauxb.Location = New System.Drawing.Point(372, 128)
        Me.PBBordeauxb.Name = "PBBordeauxb"
        Me.PBBordeauxb.Size = New System.Drawing.Size(56, 22)
        Me.PBBordeauxb.TabIndex = 36
        Me.PBBordeauxb.TabStop = False
        '
        'RBRossod
        '
        Me.RBRossod.AutoSize = True
        Me.RBRossod.Location = New System.Drawing.Point(244, 80)
        Me.RBRossod.Name = "RBRossod"
        Me.RBRossod.Size = New System.Drawing.Size(65, 22)
        Me.RBRossod.TabIndex = 33
        Me.RBRossod.Text = "Red d"
        '
        'PBRossod
        '
        Me.PBRossod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBRossod.Location = New System.Drawing.Point(372, 80)
        Me.PBRossod.Name = "PBRossod"
        Me.PBRossod.Size = New System.Drawing.Size(56, 22)
        Me.PBRossod.TabIndex = 34
        Me.PBRossod.TabStop = False
        '
        'RBRossoc
        '
        Me.RBRossoc.AutoSize = True
        Me.RBRossoc.Location = New System.Drawing.Point(244, 56)
        Me.RBRossoc.Name = "RBRossoc"
        Me.RBRossoc.Size = New System.Drawing.Size(65, 22)
        Me.RBRossoc.TabIndex = 31
        Me.RBRossoc.Text = "Red c"
        '
        'PBRossoc
        '
        Me.PBRossoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBRossoc.Location = New System.Drawing.Point(372, 56)
        Me.PBRossoc.Name = "PBRossoc"
        Me.PBRossoc.Size = New System.Drawing.Size(56, 22)
        Me.PBRossoc.TabIndex = 32
        Me.PBRossoc.TabStop = False
        '
        'RBRossob
        '
        Me.RBRossob.AutoSize = True
        Me.RBRossob.Location = New System.Drawing.Point(244, 32)
        Me.RBRossob.Name = "RBRossob"
        Me.RBRossob.Size = New System.Drawing.Size(65, 22)
        Me.RBRossob.TabIndex = 29
        Me.RBRossob.Text = "Red b"
        '
        'PBRossob
        '
        Me.PBRossob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBRossob.Location = New System.Drawing.Point(372, 32)
        Me.PBRossob.Name = "PBRossob"
        Me.PBRossob.Size = New System.Drawing.Size(56, 22)
        Me.PBRossob.TabIndex = 30
        Me.PBRossob.TabStop = False
        '
        'RBRossoa
        '
        Me.RBRossoa.AutoSize = True
        Me.RBRossoa.Location = New System.Drawing.Point(24, 344)
        Me.RBRossoa.Name = "RBRossoa"
        Me.RBRossoa.Size = New System.Drawing.Size(65, 22)
        Me.RBRossoa.TabIndex = 27
        Me.RBRossoa.Text = "Red a"
        '
        'PBRossoa
        '
        Me.PBRossoa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBRossoa.Location = New System.Drawing.Point(144, 344)
        Me.PBRossoa.Name = "PBRossoa"
        Me.PBRossoa.Size = New System.Drawing.Size(56, 22)
        Me.PBRossoa.TabIndex = 28
        Me.PBRossoa.TabStop = False
        '
        'PBArancioc
        '
        Me.PBArancioc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBArancioc.Location = New System.Drawing.Point(144, 320)
        Me.PBArancioc.Name = "PBArancioc"
        Me.PBArancioc.Size = New System.Drawing.Size(56, 22)
        Me.PBArancioc.TabIndex = 26
        Me.PBArancioc.TabStop = False
        '
        'RBArancioc
        '
        Me.RBArancioc.AutoSize = True
        Me.RBArancioc.Location = New System.Drawing.Point(24, 320)
        Me.RBArancioc.Name = "RBArancioc"
        Me.RBArancioc.Size = New System.Drawing.Size(87, 22)
        Me.RBArancioc.TabIndex = 25
        Me.RBArancioc.Text = "Orange c"
        '
        'RBAranciob
        '
        Me.RBAranciob.AutoSize = True
        Me.RBAranciob.Location = New System.Drawing.Point(24, 296)
        Me.RBAranciob.Name = "RBAranciob"
        Me.RBAranciob.Size = New System.Drawing.Size(87, 22)
        Me.RBAranciob.TabIndex = 23
        Me.RBAranciob.Text = "Orange b"
        '
        'PBAranciob
        '
        Me.PBAranciob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBAranciob.Location = New System.Drawing.Point(144, 296)
        Me.PBAranciob.Name = "PBAranciob"
        Me.PBAranciob.Size = New System.Drawing.Size(56, 22)
        Me.PBAranciob.TabIndex = 24
        Me.PBAranciob.TabStop = False
        '
        'RBArancioa
        '
        Me.RBArancioa.AutoSize = True
        Me.RBArancioa.Location = New System.Drawing.Point(24, 272)
        Me.RBArancioa.Name = "RBArancioa"
        Me.RBArancioa.Size = New System.Drawing.Size(87, 22)
        Me.RBArancioa.TabIndex = 21
        Me.RBArancioa.Text = "Orange a"
        '
        'PBArancioa
        '
        Me.PBArancioa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBArancioa.Location = New System.Drawing.Point(144, 272)
        Me.PBArancioa.Name = "PBArancioa"
        Me.PBArancioa.Size = New System.Drawing.Size(56, 22)
        Me.PBArancioa.TabIndex = 22
        Me.PBArancioa.TabStop = False
        '
        'RBGialloh
        '
        Me.RBGialloh.AutoSize = True
        Me.RBGialloh.Location = New System.Drawing.Point(24, 248)
        Me.RBGialloh.Name = "RBGialloh"
        Me.RBGialloh.Size = New System.Drawing.Size(81, 22)
        Me.RBGialloh.TabIndex = 19
        Me.RBGialloh.Text = "Yellow h"
        '
        'PBGialloh
        '
        Me.PBGialloh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGialloh.Location = New System.Drawing.Point(144, 248)
        Me.PBGialloh.Name = "PBGialloh"
        Me.PBGialloh.Size = New System.Drawing.Size(56, 22)
        Me.PBGialloh.TabIndex = 20
        Me.PBGialloh.TabStop = False
        '
        'RBGiallog
        '
        Me.RBGiallog.AutoSize = True
        Me.RBGiallog.Location = New System.Drawing.Point(24, 224)
        Me.RBGiallog.Name = "RBGiallog"
        Me.RBGiallog.Size = New System.Drawing.Size(81, 22)
        Me.RBGiallog.TabIndex = 17
        Me.RBGiallog.Text = "Yellow g"
        '
        'PBGiallog
        '
        Me.PBGiallog.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGiallog.Location = New System.Drawing.Point(144, 224)
        Me.PBGiallog.Name = "PBGiallog"
        Me.PBGiallog.Size = New System.Drawing.Size(56, 22)
        Me.PBGiallog.TabIndex = 18
        Me.PBGiallog.TabStop = False
        '
        'RBGiallof
        '
        Me.RBGiallof.AutoSize = True
        Me.RBGiallof.Location = New System.Drawing.Point(24, 200)
        Me.RBGiallof.Name = "RBGiallof"
        Me.RBGiallof.Size = New System.Drawing.Size(77, 22)
        Me.RBGiallof.TabIndex = 15
        Me.RBGiallof.Text = "Yellow f"
        '
        'PBGiallof
        '
        Me.PBGiallof.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGiallof.Location = New System.Drawing.Point(144, 200)
        Me.PBGiallof.Name = "PBGiallof"
        Me.PBGiallof.Size = New System.Drawing.Size(56, 22)
        Me.PBGiallof.TabIndex = 16
        Me.PBGiallof.TabStop = False
        '
        'RBNeroa
        '
        Me.RBNeroa.AutoSize = True
        Me.RBNeroa.Location = New System.Drawing.Point(244, 296)
        Me.RBNeroa.Name = "RBNeroa"
        Me.RBNeroa.Size = New System.Drawing.Size(75, 22)
        Me.RBNeroa.TabIndex = 11
        Me.RBNeroa.Text = "Black a"
        '
        'RBViolaa
        '
        Me.RBViolaa.AutoSize = True
        Me.RBViolaa.Location = New System.Drawing.Point(244, 152)
        Me.RBViolaa.Name = "RBViolaa"
        Me.RBViolaa.Size = New System.Drawing.Size(74, 22)
        Me.RBViolaa.TabIndex = 10
        Me.RBViolaa.Text = "Violet a"
        '
        'RBBlua
        '
        Me.RBBlua.AutoSize = True
        Me.RBBlua.Location = New System.Drawing.Point(244, 200)
        Me.RBBlua.Name = "RBBlua"
        Me.RBBlua.Size = New System.Drawing.Size(67, 22)
        Me.RBBlua.TabIndex = 9
        Me.RBBlua.Text = "Blue a"
        '
        'RBVerdea
        '
        Me.RBVerdea.AutoSize = True
        Me.RBVerdea.Location = New System.Drawing.Point(244, 248)
        Me.RBVerdea.Name = "RBVerdea"
        Me.RBVerdea.Size = New System.Drawing.Size(79, 22)
        Me.RBVerdea.TabIndex = 8
        Me.RBVerdea.Text = "Green a"
        '
        'RBBordeauxa
        '
        Me.RBBordeauxa.AutoSize = True
        Me.RBBordeauxa.Location = New System.Drawing.Point(244, 104)
        Me.RBBordeauxa.Name = "RBBordeauxa"
        Me.RBBordeauxa.Size = New System.Drawing.Size(101, 22)
        Me.RBBordeauxa.TabIndex = 7
        Me.RBBordeauxa.Text = "Bordeaux a"
        '
        'RBGialloe
        '
        Me.RBGialloe.AutoSize = True
        Me.RBGialloe.Location = New System.Drawing.Point(24, 176)
        Me.RBGialloe.Name = "RBGialloe"
        Me.RBGialloe.Size = New System.Drawing.Size(81, 22)
        Me.RBGialloe.TabIndex = 6
        Me.RBGialloe.Text = "Yellow e"
        '
        'RBGiallod
        '
        Me.RBGiallod.AutoSize = True
        Me.RBGiallod.Location = New System.Drawing.Point(24, 152)
        Me.RBGiallod.Name = "RBGiallod"
        Me.RBGiallod.Size = New System.Drawing.Size(81, 22)
        Me.RBGiallod.TabIndex = 5
        Me.RBGiallod.Text = "Yellow d"
        '
        'RBGialloc
        '
        Me.RBGialloc.AutoSize = True
        Me.RBGialloc.Location = New System.Drawing.Point(24, 128)
        Me.RBGialloc.Name = "RBGialloc"
        Me.RBGialloc.Size = New System.Drawing.Size(81, 22)
        Me.RBGialloc.TabIndex = 4
        Me.RBGialloc.Text = "Yellow c"
        '
        'RBGiallob
        '
        Me.RBGiallob.AutoSize = True
        Me.RBGiallob.Location = New System.Drawing.Point(24, 104)
        Me.RBGiallob.Name = "RBGiallob"
        Me.RBGiallob.Size = New System.Drawing.Size(81, 22)
        Me.RBGiallob.TabIndex = 3
        Me.RBGiallob.Text = "Yellow b"
        '
        'RBGialloa
        '
        Me.RBGialloa.AutoSize = True
        Me.RBGialloa.Location = New System.Drawing.Point(24, 80)
        Me.RBGialloa.Name = "RBGialloa"
        Me.RBGialloa.Size = New System.Drawing.Size(81, 22)
        Me.RBGialloa.TabIndex = 2
        Me.RBGialloa.Text = "Yellow a"
        '
        'RBBiancob
        '
        Me.RBBiancob.AutoSize = True
        Me.RBBiancob.Location = New System.Drawing.Point(24, 56)
        Me.RBBiancob.Name = "RBBiancob"
        Me.RBBiancob.Size = New System.Drawing.Size(76, 22)
        Me.RBBiancob.TabIndex = 1
        Me.RBBiancob.Text = "White b"
        '
        'RBbiancoa
        '
        Me.RBbiancoa.AutoSize = True
        Me.RBbiancoa.Checked = True
        Me.RBbiancoa.Location = New System.Drawing.Point(24, 32)
        Me.RBbiancoa.Name = "RBbiancoa"
        Me.RBbiancoa.Size = New System.Drawing.Size(76, 22)
        Me.RBbiancoa.TabIndex = 0
        Me.RBbiancoa.TabStop = True
        Me.RBbiancoa.Text = "White a"
        '
        'PBVerdea
        '
        Me.PBVerdea.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBVerdea.Location = New System.Drawing.Point(372, 248)
        Me.PBVerdea.Name = "PBVerdea"
        Me.PBVerdea.Size = New System.Drawing.Size(56, 22)
        Me.PBVerdea.TabIndex = 13
        Me.PBVerdea.TabStop = False
        '
        'PBGialloc
        '
        Me.PBGialloc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGialloc.Location = New System.Drawing.Point(144, 128)
        Me.PBGialloc.Name = "PBGialloc"
        Me.PBGialloc.Size = New System.Drawing.Size(56, 22)
        Me.PBGialloc.TabIndex = 9
        Me.PBGialloc.TabStop = False
        '
        'PBGiallod
        '
        Me.PBGiallod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGiallod.Location = New System.Drawing.Point(144, 152)
        Me.PBGiallod.Name = "PBGiallod"
        Me.PBGiallod.Size = New System.Drawing.Size(56, 22)
        Me.PBGiallod.TabIndex = 10
        Me.PBGiallod.TabStop = False
        '
        'PBGialloe
        '
        Me.PBGialloe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGialloe.Location = New System.Drawing.Point(144, 176)
        Me.PBGialloe.Name = "PBGialloe"
        Me.PBGialloe.Size = New System.Drawing.Size(56, 22)
        Me.PBGialloe.TabIndex = 11
        Me.PBGialloe.TabStop = False
        '
        'PBViolaa
        '
        Me.PBViolaa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBViolaa.Location = New System.Drawing.Point(372, 152)
        Me.PBViolaa.Name = "PBViolaa"
        Me.PBViolaa.Size = New System.Drawing.Size(56, 22)
        Me.PBViolaa.TabIndex = 4
        Me.PBViolaa.TabStop = False
        '
        'PBNeroa
        '
        Me.PBNeroa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBNeroa.Location = New System.Drawing.Point(372, 296)
        Me.PBNeroa.Name = "PBNeroa"
        Me.PBNeroa.Size = New System.Drawing.Size(56, 22)
        Me.PBNeroa.TabIndex = 5
        Me.PBNeroa.TabStop = False
        '
        'PBBordeauxa
        '
        Me.PBBordeauxa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBBordeauxa.Location = New System.Drawing.Point(372, 104)
        Me.PBBordeauxa.Name = "PBBordeauxa"
        Me.PBBordeauxa.Size = New System.Drawing.Size(56, 22)
        Me.PBBordeauxa.TabIndex = 12
        Me.PBBordeauxa.TabStop = False
        '
        'PBBiancob
        '
        Me.PBBiancob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBBiancob.Location = New System.Drawing.Point(144, 56)
        Me.PBBiancob.Name = "PBBiancob"
        Me.PBBiancob.Size = New System.Drawing.Size(56, 22)
        Me.PBBiancob.TabIndex = 6
        Me.PBBiancob.TabStop = False
        '
        'PBGialloa
        '
        Me.PBGialloa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGialloa.Location = New System.Drawing.Point(144, 80)
        Me.PBGialloa.Name = "PBGialloa"
        Me.PBGialloa.Size = New System.Drawing.Size(56, 22)
        Me.PBGialloa.TabIndex = 7
        Me.PBGialloa.TabStop = False
        '
        'PBBlua
        '
        Me.PBBlua.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBBlua.Location = New System.Drawing.Point(372, 200)
        Me.PBBlua.Name = "PBBlua"
        Me.PBBlua.Size = New System.Drawing.Size(56, 22)
        Me.PBBlua.TabIndex = 14
        Me.PBBlua.TabStop = False
        '
        'PBBiancoa
        '
        Me.PBBiancoa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBBiancoa.Location = New System.Drawing.Point(144, 32)
        Me.PBBiancoa.Name = "PBBiancoa"
        Me.PBBiancoa.Size = New System.Drawing.Size(56, 22)
        Me.PBBiancoa.TabIndex = 3
        Me.PBBiancoa.TabStop = False
        '
        'PBGiallob
        '
        Me.PBGiallob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGiallob.Location = New System.Drawing.Point(144, 104)
        Me.PBGiallob.Name = "PBGiallob"
        Me.PBGiallob.Size = New System.Drawing.Size(56, 22)
        Me.PBGiallob.TabIndex = 8
        Me.PBGiallob.TabStop = False
        '
        'ButtonSaveCD
        '
        Me.ButtonSaveCD.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCD.Location = New System.Drawing.Point(913, 19)
        Me.ButtonSaveCD.Name = "ButtonSaveCD"
        Me.ButtonSaveCD.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveCD.TabIndex = 99
        Me.ButtonSaveCD.Text = "SAVE"
        Me.ButtonSaveCD.UseVisualStyleBackColor = False
        '
        'ButtonShowGraph
        '
        Me.ButtonShowGraph.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowGraph.Location = New System.Drawing.Point(560, 427)
        Me.ButtonShowGraph.Name = "ButtonShowGraph"
        Me.ButtonShowGraph.Size = New System.Drawing.Size(432, 48)
        Me.ButtonShowGraph.TabIndex = 100
        Me.ButtonShowGraph.Text = "Show spectral functions"
        '
        'ButtonShow2Graph
        '
        Me.ButtonShow2Graph.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShow2Graph.Location = New System.Drawing.Point(780, 366)
        Me.ButtonShow2Graph.Name = "ButtonShow2Graph"
        Me.ButtonShow2Graph.Size = New System.Drawing.Size(212, 48)
        Me.ButtonShow2Graph.TabIndex = 101
        Me.ButtonShow2Graph.Text = "Show first and second pigment mixtures"
        '
        'frm4PigmentMix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonShowGraph)
        Me.Controls.Add(Me.ButtonShow2Graph)
        Me.Controls.Add(Me.ButtonSaveCD)
        Me.Controls.Add(Me.GBcolori)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.PBSpectrum)
        Me.Controls.Add(Me.VSBGrey)
        Me.Controls.Add(Me.ButtonVisualizzaMiscele)
        Me.Controls.Add(Me.ButtonMiscela)
        Me.Controls.Add(Me.SimulatoQuartoPigmento)
        Me.Controls.Add(Me.SimulatoTerzoPigmento)
        Me.Controls.Add(Me.PBquartoPigmento)
        Me.Controls.Add(Me.PBterzoPigmento)
        Me.Controls.Add(Me.lblQuartoPigmento)
        Me.Controls.Add(Me.lblTerzoPigmento)
        Me.Controls.Add(Me.RBquartoPigmento)
        Me.Controls.Add(Me.RBTerzoPigmento)
        Me.Controls.Add(Me.SimulatoSecondoPigmento)
        Me.Controls.Add(Me.SimulatoPrimoPigmento)
        Me.Controls.Add(Me.PBsecondoPigmento)
        Me.Controls.Add(Me.PBprimoPigmento)
        Me.Controls.Add(Me.lblSecondoPigmento)
        Me.Controls.Add(Me.lblPrimoPigmento)
        Me.Controls.Add(Me.RBsecondoPigmento)
        Me.Controls.Add(Me.RBprimoPigmento)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm4PigmentMix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kubelka-Munk-Saunderson model and 4 pigment mixing"
        CType(Me.SimulatoSecondoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimulatoPrimoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBsecondoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBprimoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimulatoQuartoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimulatoTerzoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBquartoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBterzoPigmento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSpectrum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBcolori.ResumeLayout(False)
        Me.GBcolori.PerformLayout()
        CType(Me.SimNeroc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimNerob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimNeroa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimVerdeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimVerdea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimBlub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimBlua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimViolab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimViolaa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimBordeauxb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimBordeauxa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimRossod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimRossoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimRossob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimRossoa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimArancioc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimAranciob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimArancioa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGialloh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGiallog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGiallof, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGialloe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGiallod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGialloc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGiallob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimGialloa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimBiancob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimBiancoa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNeroc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNerob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBViolab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerdeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBordeauxb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRossod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRossoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRossob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRossoa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBArancioc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAranciob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBArancioa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGialloh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGiallog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGiallof, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerdea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGialloc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGiallod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGialloe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBViolaa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNeroa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBordeauxa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBiancob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGialloa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBiancoa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGiallob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
