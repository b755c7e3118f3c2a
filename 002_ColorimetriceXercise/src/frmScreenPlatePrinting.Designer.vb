<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScreenPlatePrinting
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RBmagentaY = New System.Windows.Forms.RadioButton()
        Me.RBgialloY = New System.Windows.Forms.RadioButton()
        Me.RBcianoY = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RBcianoX = New System.Windows.Forms.RadioButton()
        Me.RBgialloX = New System.Windows.Forms.RadioButton()
        Me.RBmagentaX = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonUIEdit = New System.Windows.Forms.Button()
        Me.RBInkPersonal = New System.Windows.Forms.RadioButton()
        Me.RBInkISO5 = New System.Windows.Forms.RadioButton()
        Me.RBInkISO4 = New System.Windows.Forms.RadioButton()
        Me.RBInkISO3 = New System.Windows.Forms.RadioButton()
        Me.RBInkISO2 = New System.Windows.Forms.RadioButton()
        Me.RBInkISO1 = New System.Windows.Forms.RadioButton()
        Me.RBInchiostriStandard = New System.Windows.Forms.RadioButton()
        Me.RBInchiostriIdeali = New System.Windows.Forms.RadioButton()
        Me.lblTerzoInk = New System.Windows.Forms.Label()
        Me.SBInchiostro = New System.Windows.Forms.HScrollBar()
        Me.LabelInchiostro = New System.Windows.Forms.Label()
        Me.lbly100 = New System.Windows.Forms.Label()
        Me.lbly90 = New System.Windows.Forms.Label()
        Me.lbly80 = New System.Windows.Forms.Label()
        Me.lbly70 = New System.Windows.Forms.Label()
        Me.lbly60 = New System.Windows.Forms.Label()
        Me.lbly50 = New System.Windows.Forms.Label()
        Me.lbly40 = New System.Windows.Forms.Label()
        Me.lbly30 = New System.Windows.Forms.Label()
        Me.lbly20 = New System.Windows.Forms.Label()
        Me.lbly10 = New System.Windows.Forms.Label()
        Me.lbly0 = New System.Windows.Forms.Label()
        Me.lblx0 = New System.Windows.Forms.Label()
        Me.lblx10 = New System.Windows.Forms.Label()
        Me.lblx20 = New System.Windows.Forms.Label()
        Me.lblx30 = New System.Windows.Forms.Label()
        Me.lblx40 = New System.Windows.Forms.Label()
        Me.lblx50 = New System.Windows.Forms.Label()
        Me.lblx60 = New System.Windows.Forms.Label()
        Me.lblx70 = New System.Windows.Forms.Label()
        Me.lblx80 = New System.Windows.Forms.Label()
        Me.lblx90 = New System.Windows.Forms.Label()
        Me.lblx100 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LabelX = New System.Windows.Forms.Label()
        Me.LabelY = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.SBSeparazione = New System.Windows.Forms.HScrollBar()
        Me.ButtonMiscela = New System.Windows.Forms.Button()
        Me.lblOsservatore = New System.Windows.Forms.Label()
        Me.GBOpzioni = New System.Windows.Forms.GroupBox()
        Me.ButtonGamut = New System.Windows.Forms.Button()
        Me.GBIlluminante = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.lblStandardIll = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GBOpzioni.SuspendLayout()
        Me.GBIlluminante.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RBmagentaY)
        Me.GroupBox1.Controls.Add(Me.RBgialloY)
        Me.GroupBox1.Controls.Add(Me.RBcianoY)
        Me.GroupBox1.Location = New System.Drawing.Point(136, 89)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(112, 127)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ordinate"
        '
        'RBmagentaY
        '
        Me.RBmagentaY.BackColor = System.Drawing.Color.Magenta
        Me.RBmagentaY.ForeColor = System.Drawing.Color.Black
        Me.RBmagentaY.Location = New System.Drawing.Point(12, 84)
        Me.RBmagentaY.Name = "RBmagentaY"
        Me.RBmagentaY.Size = New System.Drawing.Size(88, 24)
        Me.RBmagentaY.TabIndex = 2
        Me.RBmagentaY.Text = "Magenta"
        Me.RBmagentaY.UseVisualStyleBackColor = False
        '
        'RBgialloY
        '
        Me.RBgialloY.BackColor = System.Drawing.Color.Yellow
        Me.RBgialloY.Checked = True
        Me.RBgialloY.ForeColor = System.Drawing.Color.Black
        Me.RBgialloY.Location = New System.Drawing.Point(12, 60)
        Me.RBgialloY.Name = "RBgialloY"
        Me.RBgialloY.Size = New System.Drawing.Size(88, 24)
        Me.RBgialloY.TabIndex = 1
        Me.RBgialloY.TabStop = True
        Me.RBgialloY.Text = "Yellow"
        Me.RBgialloY.UseVisualStyleBackColor = False
        '
        'RBcianoY
        '
        Me.RBcianoY.BackColor = System.Drawing.Color.Cyan
        Me.RBcianoY.ForeColor = System.Drawing.Color.Black
        Me.RBcianoY.Location = New System.Drawing.Point(12, 36)
        Me.RBcianoY.Name = "RBcianoY"
        Me.RBcianoY.Size = New System.Drawing.Size(88, 24)
        Me.RBcianoY.TabIndex = 0
        Me.RBcianoY.Text = "Cyan"
        Me.RBcianoY.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RBcianoX)
        Me.GroupBox2.Controls.Add(Me.RBgialloX)
        Me.GroupBox2.Controls.Add(Me.RBmagentaX)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 89)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(112, 127)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Abscissa"
        '
        'RBcianoX
        '
        Me.RBcianoX.BackColor = System.Drawing.Color.Cyan
        Me.RBcianoX.Checked = True
        Me.RBcianoX.Location = New System.Drawing.Point(13, 36)
        Me.RBcianoX.Name = "RBcianoX"
        Me.RBcianoX.Size = New System.Drawing.Size(88, 24)
        Me.RBcianoX.TabIndex = 1
        Me.RBcianoX.TabStop = True
        Me.RBcianoX.Text = "Cyan"
        Me.RBcianoX.UseVisualStyleBackColor = False
        '
        'RBgialloX
        '
        Me.RBgialloX.BackColor = System.Drawing.Color.Yellow
        Me.RBgialloX.Location = New System.Drawing.Point(13, 60)
        Me.RBgialloX.Name = "RBgialloX"
        Me.RBgialloX.Size = New System.Drawing.Size(88, 24)
        Me.RBgialloX.TabIndex = 2
        Me.RBgialloX.Text = "Yellow"
        Me.RBgialloX.UseVisualStyleBackColor = False
        '
        'RBmagentaX
        '
        Me.RBmagentaX.BackColor = System.Drawing.Color.Magenta
        Me.RBmagentaX.Location = New System.Drawing.Point(13, 84)
        Me.RBmagentaX.Name = "RBmagentaX"
        Me.RBmagentaX.Size = New System.Drawing.Size(88, 24)
        Me.RBmagentaX.TabIndex = 3
        Me.RBmagentaX.Text = "Magenta"
        Me.RBmagentaX.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonUIEdit)
        Me.GroupBox3.Controls.Add(Me.RBInkPersonal)
        Me.GroupBox3.Controls.Add(Me.RBInkISO5)
        Me.GroupBox3.Controls.Add(Me.RBInkISO4)
        Me.GroupBox3.Controls.Add(Me.RBInkISO3)
        Me.GroupBox3.Controls.Add(Me.RBInkISO2)
        Me.GroupBox3.Controls.Add(Me.RBInkISO1)
        Me.GroupBox3.Controls.Add(Me.RBInchiostriStandard)
        Me.GroupBox3.Controls.Add(Me.RBInchiostriIdeali)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 222)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(272, 276)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ink"
        '
        'ButtonUIEdit
        '
        Me.ButtonUIEdit.Location = New System.Drawing.Point(107, 222)
        Me.ButtonUIEdit.Name = "ButtonUIEdit"
        Me.ButtonUIEdit.Size = New System.Drawing.Size(105, 48)
        Me.ButtonUIEdit.TabIndex = 297
        Me.ButtonUIEdit.Text = "Edit"
        Me.ButtonUIEdit.UseVisualStyleBackColor = True
        Me.ButtonUIEdit.Visible = False
        '
        'RBInkPersonal
        '
        Me.RBInkPersonal.AutoSize = True
        Me.RBInkPersonal.Location = New System.Drawing.Point(12, 235)
        Me.RBInkPersonal.Name = "RBInkPersonal"
        Me.RBInkPersonal.Size = New System.Drawing.Size(89, 22)
        Me.RBInkPersonal.TabIndex = 7
        Me.RBInkPersonal.Text = "User inks"
        '
        'RBInkISO5
        '
        Me.RBInkISO5.AutoSize = True
        Me.RBInkISO5.Location = New System.Drawing.Point(12, 193)
        Me.RBInkISO5.Name = "RBInkISO5"
        Me.RBInkISO5.Size = New System.Drawing.Size(254, 22)
        Me.RBInkISO5.TabIndex = 6
        Me.RBInkISO5.Text = "Offset flexographic on paper type 5"
        '
        'RBInkISO4
        '
        Me.RBInkISO4.AutoSize = True
        Me.RBInkISO4.Location = New System.Drawing.Point(12, 165)
        Me.RBInkISO4.Name = "RBInkISO4"
        Me.RBInkISO4.Size = New System.Drawing.Size(254, 22)
        Me.RBInkISO4.TabIndex = 5
        Me.RBInkISO4.Text = "Offset flexographic on paper type 4"
        '
        'RBInkISO3
        '
        Me.RBInkISO3.AutoSize = True
        Me.RBInkISO3.Location = New System.Drawing.Point(12, 137)
        Me.RBInkISO3.Name = "RBInkISO3"
        Me.RBInkISO3.Size = New System.Drawing.Size(254, 22)
        Me.RBInkISO3.TabIndex = 4
        Me.RBInkISO3.Text = "Offset flexographic on paper type 3"
        '
        'RBInkISO2
        '
        Me.RBInkISO2.AutoSize = True
        Me.RBInkISO2.Location = New System.Drawing.Point(12, 109)
        Me.RBInkISO2.Name = "RBInkISO2"
        Me.RBInkISO2.Size = New System.Drawing.Size(254, 22)
        Me.RBInkISO2.TabIndex = 3
        Me.RBInkISO2.Text = "Offset flexographic on paper type 2"
        '
        'RBInkISO1
        '
        Me.RBInkISO1.AutoSize = True
        Me.RBInkISO1.Location = New System.Drawing.Point(12, 81)
        Me.RBInkISO1.Name = "RBInkISO1"
        Me.RBInkISO1.Size = New System.Drawing.Size(254, 22)
        Me.RBInkISO1.TabIndex = 2
        Me.RBInkISO1.Text = "Offset flexographic on paper type 1"
        '
        'RBInchiostriStandard
        '
        Me.RBInchiostriStandard.AutoSize = True
        Me.RBInchiostriStandard.Checked = True
        Me.RBInchiostriStandard.Location = New System.Drawing.Point(12, 53)
        Me.RBInchiostriStandard.Name = "RBInchiostriStandard"
        Me.RBInchiostriStandard.Size = New System.Drawing.Size(182, 22)
        Me.RBInchiostriStandard.TabIndex = 1
        Me.RBInchiostriStandard.TabStop = True
        Me.RBInchiostriStandard.Text = "CEI standard (obsolete)"
        '
        'RBInchiostriIdeali
        '
        Me.RBInchiostriIdeali.AutoSize = True
        Me.RBInchiostriIdeali.Location = New System.Drawing.Point(12, 25)
        Me.RBInchiostriIdeali.Name = "RBInchiostriIdeali"
        Me.RBInchiostriIdeali.Size = New System.Drawing.Size(56, 22)
        Me.RBInchiostriIdeali.TabIndex = 0
        Me.RBInchiostriIdeali.Text = "Ideal"
        '
        'lblTerzoInk
        '
        Me.lblTerzoInk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTerzoInk.AutoSize = True
        Me.lblTerzoInk.BackColor = System.Drawing.Color.Transparent
        Me.lblTerzoInk.Location = New System.Drawing.Point(13, 20)
        Me.lblTerzoInk.Name = "lblTerzoInk"
        Me.lblTerzoInk.Size = New System.Drawing.Size(95, 18)
        Me.lblTerzoInk.TabIndex = 4
        Me.lblTerzoInk.Text = "% Magenta ="
        '
        'SBInchiostro
        '
        Me.SBInchiostro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SBInchiostro.LargeChange = 5
        Me.SBInchiostro.Location = New System.Drawing.Point(12, 44)
        Me.SBInchiostro.Name = "SBInchiostro"
        Me.SBInchiostro.Size = New System.Drawing.Size(128, 16)
        Me.SBInchiostro.TabIndex = 5
        '
        'LabelInchiostro
        '
        Me.LabelInchiostro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelInchiostro.Location = New System.Drawing.Point(108, 19)
        Me.LabelInchiostro.Name = "LabelInchiostro"
        Me.LabelInchiostro.Size = New System.Drawing.Size(32, 24)
        Me.LabelInchiostro.TabIndex = 6
        Me.LabelInchiostro.Text = "0"
        Me.LabelInchiostro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbly100
        '
        Me.lbly100.AutoSize = True
        Me.lbly100.Location = New System.Drawing.Point(51, 508)
        Me.lbly100.Name = "lbly100"
        Me.lbly100.Size = New System.Drawing.Size(32, 18)
        Me.lbly100.TabIndex = 7
        Me.lbly100.Text = "100"
        Me.lbly100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly90
        '
        Me.lbly90.AutoSize = True
        Me.lbly90.Location = New System.Drawing.Point(51, 508)
        Me.lbly90.Name = "lbly90"
        Me.lbly90.Size = New System.Drawing.Size(24, 18)
        Me.lbly90.TabIndex = 8
        Me.lbly90.Text = "90"
        Me.lbly90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly80
        '
        Me.lbly80.AutoSize = True
        Me.lbly80.Location = New System.Drawing.Point(51, 508)
        Me.lbly80.Name = "lbly80"
        Me.lbly80.Size = New System.Drawing.Size(24, 18)
        Me.lbly80.TabIndex = 9
        Me.lbly80.Text = "80"
        Me.lbly80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly70
        '
        Me.lbly70.AutoSize = True
        Me.lbly70.Location = New System.Drawing.Point(51, 508)
        Me.lbly70.Name = "lbly70"
        Me.lbly70.Size = New System.Drawing.Size(24, 18)
        Me.lbly70.TabIndex = 10
        Me.lbly70.Text = "70"
        Me.lbly70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly60
        '
        Me.lbly60.AutoSize = True
        Me.lbly60.Location = New System.Drawing.Point(51, 508)
        Me.lbly60.Name = "lbly60"
        Me.lbly60.Size = New System.Drawing.Size(24, 18)
        Me.lbly60.TabIndex = 11
        Me.lbly60.Text = "60"
        Me.lbly60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly50
        '
        Me.lbly50.AutoSize = True
        Me.lbly50.Location = New System.Drawing.Point(51, 508)
        Me.lbly50.Name = "lbly50"
        Me.lbly50.Size = New System.Drawing.Size(24, 18)
        Me.lbly50.TabIndex = 12
        Me.lbly50.Text = "50"
        Me.lbly50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly40
        '
        Me.lbly40.AutoSize = True
        Me.lbly40.Location = New System.Drawing.Point(51, 508)
        Me.lbly40.Name = "lbly40"
        Me.lbly40.Size = New System.Drawing.Size(24, 18)
        Me.lbly40.TabIndex = 13
        Me.lbly40.Text = "40"
        Me.lbly40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly30
        '
        Me.lbly30.AutoSize = True
        Me.lbly30.Location = New System.Drawing.Point(51, 508)
        Me.lbly30.Name = "lbly30"
        Me.lbly30.Size = New System.Drawing.Size(24, 18)
        Me.lbly30.TabIndex = 14
        Me.lbly30.Text = "30"
        Me.lbly30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly20
        '
        Me.lbly20.AutoSize = True
        Me.lbly20.Location = New System.Drawing.Point(51, 508)
        Me.lbly20.Name = "lbly20"
        Me.lbly20.Size = New System.Drawing.Size(24, 18)
        Me.lbly20.TabIndex = 15
        Me.lbly20.Text = "20"
        Me.lbly20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly10
        '
        Me.lbly10.AutoSize = True
        Me.lbly10.Location = New System.Drawing.Point(51, 508)
        Me.lbly10.Name = "lbly10"
        Me.lbly10.Size = New System.Drawing.Size(24, 18)
        Me.lbly10.TabIndex = 16
        Me.lbly10.Text = "10"
        Me.lbly10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbly0
        '
        Me.lbly0.AutoSize = True
        Me.lbly0.Location = New System.Drawing.Point(51, 508)
        Me.lbly0.Name = "lbly0"
        Me.lbly0.Size = New System.Drawing.Size(16, 18)
        Me.lbly0.TabIndex = 17
        Me.lbly0.Text = "0"
        Me.lbly0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx0
        '
        Me.lblx0.AutoSize = True
        Me.lblx0.Location = New System.Drawing.Point(177, 508)
        Me.lblx0.Name = "lblx0"
        Me.lblx0.Size = New System.Drawing.Size(16, 18)
        Me.lblx0.TabIndex = 18
        Me.lblx0.Text = "0"
        Me.lblx0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx10
        '
        Me.lblx10.AutoSize = True
        Me.lblx10.Location = New System.Drawing.Point(177, 508)
        Me.lblx10.Name = "lblx10"
        Me.lblx10.Size = New System.Drawing.Size(24, 18)
        Me.lblx10.TabIndex = 19
        Me.lblx10.Text = "10"
        Me.lblx10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx20
        '
        Me.lblx20.AutoSize = True
        Me.lblx20.Location = New System.Drawing.Point(177, 508)
        Me.lblx20.Name = "lblx20"
        Me.lblx20.Size = New System.Drawing.Size(24, 18)
        Me.lblx20.TabIndex = 20
        Me.lblx20.Text = "20"
        Me.lblx20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx30
        '
        Me.lblx30.AutoSize = True
        Me.lblx30.Location = New System.Drawing.Point(177, 508)
        Me.lblx30.Name = "lblx30"
        Me.lblx30.Size = New System.Drawing.Size(24, 18)
        Me.lblx30.TabIndex = 21
        Me.lblx30.Text = "30"
        Me.lblx30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx40
        '
        Me.lblx40.AutoSize = True
        Me.lblx40.Location = New System.Drawing.Point(177, 508)
        Me.lblx40.Name = "lblx40"
        Me.lblx40.Size = New System.Drawing.Size(24, 18)
        Me.lblx40.TabIndex = 22
        Me.lblx40.Text = "40"
        Me.lblx40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx50
        '
        Me.lblx50.AutoSize = True
        Me.lblx50.Location = New System.Drawing.Point(177, 508)
        Me.lblx50.Name = "lblx50"
        Me.lblx50.Size = New System.Drawing.Size(24, 18)
        Me.lblx50.TabIndex = 23
        Me.lblx50.Text = "50"
        Me.lblx50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx60
        '
        Me.lblx60.AutoSize = True
        Me.lblx60.Location = New System.Drawing.Point(177, 508)
        Me.lblx60.Name = "lblx60"
        Me.lblx60.Size = New System.Drawing.Size(24, 18)
        Me.lblx60.TabIndex = 24
        Me.lblx60.Text = "60"
        Me.lblx60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx70
        '
        Me.lblx70.AutoSize = True
        Me.lblx70.Location = New System.Drawing.Point(177, 508)
        Me.lblx70.Name = "lblx70"
        Me.lblx70.Size = New System.Drawing.Size(24, 18)
        Me.lblx70.TabIndex = 25
        Me.lblx70.Text = "70"
        Me.lblx70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx80
        '
        Me.lblx80.AutoSize = True
        Me.lblx80.Location = New System.Drawing.Point(177, 508)
        Me.lblx80.Name = "lblx80"
        Me.lblx80.Size = New System.Drawing.Size(24, 18)
        Me.lblx80.TabIndex = 26
        Me.lblx80.Text = "80"
        Me.lblx80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx90
        '
        Me.lblx90.AutoSize = True
        Me.lblx90.Location = New System.Drawing.Point(177, 508)
        Me.lblx90.Name = "lblx90"
        Me.lblx90.Size = New System.Drawing.Size(24, 18)
        Me.lblx90.TabIndex = 27
        Me.lblx90.Text = "90"
        Me.lblx90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblx100
        '
        Me.lblx100.AutoSize = True
        Me.lblx100.Location = New System.Drawing.Point(177, 508)
        Me.lblx100.Name = "lblx100"
        Me.lblx100.Size = New System.Drawing.Size(32, 18)
        Me.lblx100.TabIndex = 28
        Me.lblx100.Text = "100"
        Me.lblx100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(13, 71)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 18)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "Separation"
        '
        'LabelX
        '
        Me.LabelX.AutoSize = True
        Me.LabelX.Location = New System.Drawing.Point(517, 516)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(42, 18)
        Me.LabelX.TabIndex = 152
        Me.LabelX.Text = "Cyan"
        Me.LabelX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelY
        '
        Me.LabelY.AutoSize = True
        Me.LabelY.Location = New System.Drawing.Point(92, 9)
        Me.LabelY.Name = "LabelY"
        Me.LabelY.Size = New System.Drawing.Size(51, 18)
        Me.LabelY.TabIndex = 153
        Me.LabelY.Text = "Yellow"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.SBSeparazione)
        Me.GroupBox6.Controls.Add(Me.LabelInchiostro)
        Me.GroupBox6.Controls.Add(Me.SBInchiostro)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.lblTerzoInk)
        Me.GroupBox6.Location = New System.Drawing.Point(263, 89)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(151, 127)
        Me.GroupBox6.TabIndex = 159
        Me.GroupBox6.TabStop = False
        '
        'SBSeparazione
        '
        Me.SBSeparazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SBSeparazione.LargeChange = 5
        Me.SBSeparazione.Location = New System.Drawing.Point(12, 92)
        Me.SBSeparazione.Maximum = 30
        Me.SBSeparazione.Name = "SBSeparazione"
        Me.SBSeparazione.Size = New System.Drawing.Size(128, 16)
        Me.SBSeparazione.TabIndex = 30
        '
        'ButtonMiscela
        '
        Me.ButtonMiscela.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMiscela.Location = New System.Drawing.Point(296, 375)
        Me.ButtonMiscela.Name = "ButtonMiscela"
        Me.ButtonMiscela.Size = New System.Drawing.Size(118, 53)
        Me.ButtonMiscela.TabIndex = 160
        Me.ButtonMiscela.Text = "Compute and show"
        '
        'lblOsservatore
        '
        Me.lblOsservatore.AutoSize = True
        Me.lblOsservatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOsservatore.Location = New System.Drawing.Point(21, 44)
        Me.lblOsservatore.Name = "lblOsservatore"
        Me.lblOsservatore.Size = New System.Drawing.Size(120, 18)
        Me.lblOsservatore.TabIndex = 294
        Me.lblOsservatore.Text = "CIE '31 Observer"
        '
        'GBOpzioni
        '
        Me.GBOpzioni.Controls.Add(Me.ButtonGamut)
        Me.GBOpzioni.Controls.Add(Me.GroupBox6)
        Me.GBOpzioni.Controls.Add(Me.ButtonMiscela)
        Me.GBOpzioni.Controls.Add(Me.GroupBox2)
        Me.GBOpzioni.Controls.Add(Me.lblOsservatore)
        Me.GBOpzioni.Controls.Add(Me.GroupBox3)
        Me.GBOpzioni.Controls.Add(Me.GroupBox1)
        Me.GBOpzioni.Controls.Add(Me.GBIlluminante)
        Me.GBOpzioni.Controls.Add(Me.lblStandardIll)
        Me.GBOpzioni.Location = New System.Drawing.Point(575, 12)
        Me.GBOpzioni.Name = "GBOpzioni"
        Me.GBOpzioni.Size = New System.Drawing.Size(427, 514)
        Me.GBOpzioni.TabIndex = 295
        Me.GBOpzioni.TabStop = False
        '
        'ButtonGamut
        '
        Me.ButtonGamut.Location = New System.Drawing.Point(296, 434)
        Me.ButtonGamut.Name = "ButtonGamut"
        Me.ButtonGamut.Size = New System.Drawing.Size(118, 64)
        Me.ButtonGamut.TabIndex = 296
        Me.ButtonGamut.Text = "Show chromaticity gamut"
        Me.ButtonGamut.UseVisualStyleBackColor = True
        '
        'GBIlluminante
        '
        Me.GBIlluminante.Controls.Add(Me.cmbIlluminant)
        Me.GBIlluminante.Location = New System.Drawing.Point(154, 17)
        Me.GBIlluminante.Name = "GBIlluminante"
        Me.GBIlluminante.Size = New System.Drawing.Size(112, 60)
        Me.GBIlluminante.TabIndex = 297
        Me.GBIlluminante.TabStop = False
        Me.GBIlluminante.Text = "Illuminant"
        Me.GBIlluminante.Visible = False
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Items.AddRange(New Object() {"A", "B", "C", "D50", "D55", "D65", "D75", "F2", "F7", "F11"})
        Me.cmbIlluminant.Location = New System.Drawing.Point(12, 23)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(88, 26)
        Me.cmbIlluminant.TabIndex = 3
        '
        'lblStandardIll
        '
        Me.lblStandardIll.AutoSize = True
        Me.lblStandardIll.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandardIll.Location = New System.Drawing.Point(160, 44)
        Me.lblStandardIll.Name = "lblStandardIll"
        Me.lblStandardIll.Size = New System.Drawing.Size(100, 18)
        Me.lblStandardIll.TabIndex = 295
        Me.lblStandardIll.Text = "Illuminant D65"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(222, 516)
        Me.ProgressBar1.Maximum = 110
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(275, 10)
        Me.ProgressBar1.TabIndex = 296
        Me.ProgressBar1.Visible = False
        '
        'frmScreenPlatePrinting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LabelY)
        Me.Controls.Add(Me.LabelX)
        Me.Controls.Add(Me.lblx100)
        Me.Controls.Add(Me.lblx90)
        Me.Controls.Add(Me.lblx80)
        Me.Controls.Add(Me.lblx70)
        Me.Controls.Add(Me.lblx60)
        Me.Controls.Add(Me.lblx50)
        Me.Controls.Add(Me.lblx40)
        Me.Controls.Add(Me.lblx30)
        Me.Controls.Add(Me.lblx20)
        Me.Controls.Add(Me.lblx10)
        Me.Controls.Add(Me.lblx0)
        Me.Controls.Add(Me.lbly0)
        Me.Controls.Add(Me.lbly10)
        Me.Controls.Add(Me.lbly20)
        Me.Controls.Add(Me.lbly30)
        Me.Controls.Add(Me.lbly40)
        Me.Controls.Add(Me.lbly50)
        Me.Controls.Add(Me.lbly60)
        Me.Controls.Add(Me.lbly70)
        Me.Controls.Add(Me.lbly80)
        Me.Controls.Add(Me.lbly90)
        Me.Controls.Add(Me.lbly100)
        Me.Controls.Add(Me.GBOpzioni)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmScreenPlatePrinting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Half tone printing"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GBOpzioni.ResumeLayout(False)
        Me.GBOpzioni.PerformLayout()
        Me.GBIlluminante.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBmagentaY As System.Windows.Forms.RadioButton
    Friend WithEvents RBgialloY As System.Windows.Forms.RadioButton
    Friend WithEvents RBcianoY As System.Windows.Forms.RadioButton
    Friend WithEvents RBmagentaX As System.Windows.Forms.RadioButton
    Friend WithEvents RBgialloX As System.Windows.Forms.RadioButton
    Friend WithEvents RBcianoX As System.Windows.Forms.RadioButton
    Friend WithEvents RBInchiostriStandard As System.Windows.Forms.RadioButton
    Friend WithEvents RBInchiostriIdeali As System.Windows.Forms.RadioButton
    Friend WithEvents LabelInchiostro As System.Windows.Forms.Label
    Friend WithEvents SBInchiostro As System.Windows.Forms.HScrollBar
    Friend WithEvents lbly100 As System.Windows.Forms.Label
    Friend WithEvents lbly90 As System.Windows.Forms.Label
    Friend WithEvents lbly80 As System.Windows.Forms.Label
    Friend WithEvents lbly70 As System.Windows.Forms.Label
    Friend WithEvents lbly60 As System.Windows.Forms.Label
    Friend WithEvents lbly50 As System.Windows.Forms.Label
    Friend WithEvents lbly40 As System.Windows.Forms.Label
    Friend WithEvents lbly30 As System.Windows.Forms.Label
    Friend WithEvents lbly20 As System.Windows.Forms.Label
    Friend WithEvents lbly10 As System.Windows.Forms.Label
    Friend WithEvents lbly0 As System.Windows.Forms.Label
    Friend WithEvents lblx0 As System.Windows.Forms.Label
    Friend WithEvents lblx10 As System.Windows.Forms.Label
    Friend WithEvents lblx20 As System.Windows.Forms.Label
    Friend WithEvents lblx30 As System.Windows.Forms.Label
    Friend WithEvents lblx40 As System.Windows.Forms.Label
    Friend WithEvents lblx50 As System.Windows.Forms.Label
    Friend WithEvents lblx60 As System.Windows.Forms.Label
    Friend WithEvents lblx70 As System.Windows.Forms.Label
    Friend WithEvents lblx80 As System.Windows.Forms.Label
    Friend WithEvents lblx90 As System.Windows.Forms.Label
    Friend WithEvents lblx100 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabelX As System.Windows.Forms.Label
    Friend WithEvents LabelY As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonMiscela As System.Windows.Forms.Button
    Friend WithEvents lblOsservatore As System.Windows.Forms.Label
    Friend WithEvents GBOpzioni As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTerzoInk As System.Windows.Forms.Label
    Friend WithEvents lblStandardIll As System.Windows.Forms.Label
    Friend WithEvents ButtonGamut As System.Windows.Forms.Button
    Friend WithEvents RBInkPersonal As System.Windows.Forms.RadioButton
    Friend WithEvents RBInkISO5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBInkISO4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBInkISO3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBInkISO2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBInkISO1 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonUIEdit As System.Windows.Forms.Button
    Friend WithEvents GBIlluminante As System.Windows.Forms.GroupBox
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents SBSeparazione As System.Windows.Forms.HScrollBar
End Class
