<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeltaE
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GBFile = New System.Windows.Forms.GroupBox()
        Me.GBInterp = New System.Windows.Forms.GroupBox()
        Me.RB400700 = New System.Windows.Forms.RadioButton()
        Me.RB360780 = New System.Windows.Forms.RadioButton()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbBatch = New System.Windows.Forms.ComboBox()
        Me.cmbStandard = New System.Windows.Forms.ComboBox()
        Me.ButtonFile = New System.Windows.Forms.Button()
        Me.ButtonColoreBc = New System.Windows.Forms.Button()
        Me.ButtonVisualizza = New System.Windows.Forms.Button()
        Me.GBIlluminante = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.ButtonColoreSt = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonShowDE = New System.Windows.Forms.Button()
        Me.PanelCalcola = New System.Windows.Forms.Panel()
        Me.ButtonVisualizzaIlluminante = New System.Windows.Forms.Button()
        Me.ButtonDEESpectra = New System.Windows.Forms.Button()
        Me.ButtonDESetting = New System.Windows.Forms.Button()
        Me.RBFV = New System.Windows.Forms.RadioButton()
        Me.RBFF = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GBValue = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtSv2 = New System.Windows.Forms.TextBox()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.txtTv2 = New System.Windows.Forms.TextBox()
        Me.txtPv2 = New System.Windows.Forms.TextBox()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.lblPv2 = New System.Windows.Forms.Label()
        Me.lblSv2 = New System.Windows.Forms.Label()
        Me.lblTv2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtSv1 = New System.Windows.Forms.TextBox()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.txtTv1 = New System.Windows.Forms.TextBox()
        Me.txtPv1 = New System.Windows.Forms.TextBox()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.lblPv1 = New System.Windows.Forms.Label()
        Me.lblSv1 = New System.Windows.Forms.Label()
        Me.lblTv1 = New System.Windows.Forms.Label()
        Me.RBLHuvCuv = New System.Windows.Forms.RadioButton()
        Me.RBLHabCabstar = New System.Windows.Forms.RadioButton()
        Me.RBLuvstar = New System.Windows.Forms.RadioButton()
        Me.RBLabstar = New System.Windows.Forms.RadioButton()
        Me.RBxyY = New System.Windows.Forms.RadioButton()
        Me.RBXYZ = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GBFile.SuspendLayout()
        Me.GBInterp.SuspendLayout()
        Me.GBIlluminante.SuspendLayout()
        Me.PanelCalcola.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GBValue.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(169, 75)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(8, 29)
        Me.ComboBoxOsservatore.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(153, 30)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GBFile
        '
        Me.GBFile.AutoSize = True
        Me.GBFile.Controls.Add(Me.GBInterp)
        Me.GBFile.Controls.Add(Me.ButtonReset)
        Me.GBFile.Controls.Add(Me.Label15)
        Me.GBFile.Controls.Add(Me.Label14)
        Me.GBFile.Controls.Add(Me.cmbBatch)
        Me.GBFile.Controls.Add(Me.cmbStandard)
        Me.GBFile.Controls.Add(Me.ButtonFile)
        Me.GBFile.Location = New System.Drawing.Point(192, 6)
        Me.GBFile.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBFile.Name = "GBFile"
        Me.GBFile.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBFile.Size = New System.Drawing.Size(855, 255)
        Me.GBFile.TabIndex = 1
        Me.GBFile.TabStop = False
        Me.GBFile.Visible = False
        '
        'GBInterp
        '
        Me.GBInterp.Controls.Add(Me.RB400700)
        Me.GBInterp.Controls.Add(Me.RB360780)
        Me.GBInterp.Location = New System.Drawing.Point(369, 155)
        Me.GBInterp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBInterp.Name = "GBInterp"
        Me.GBInterp.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBInterp.Size = New System.Drawing.Size(321, 71)
        Me.GBInterp.TabIndex = 123
        Me.GBInterp.TabStop = False
        Me.GBInterp.Text = "Spectrum"
        '
        'RB400700
        '
        Me.RB400700.AutoSize = True
        Me.RB400700.Location = New System.Drawing.Point(169, 29)
        Me.RB400700.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RB400700.Name = "RB400700"
        Me.RB400700.Size = New System.Drawing.Size(109, 28)
        Me.RB400700.TabIndex = 6
        Me.RB400700.Text = "Abridged"
        '
        'RB360780
        '
        Me.RB360780.AutoSize = True
        Me.RB360780.Checked = True
        Me.RB360780.Location = New System.Drawing.Point(18, 29)
        Me.RB360780.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RB360780.Name = "RB360780"
        Me.RB360780.Size = New System.Drawing.Size(148, 28)
        Me.RB360780.TabIndex = 5
        Me.RB360780.TabStop = True
        Me.RB360780.Text = "Non-abridged"
        '
        'ButtonReset
        '
        Me.ButtonReset.BackColor = System.Drawing.Color.Black
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.ForeColor = System.Drawing.Color.White
        Me.ButtonReset.Location = New System.Drawing.Point(185, 161)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(150, 62)
        Me.ButtonReset.TabIndex = 38
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(8, 82)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(260, 21)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Batch"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label14.Location = New System.Drawing.Point(8, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(260, 21)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Standard"
        '
        'cmbBatch
        '
        Me.cmbBatch.BackColor = System.Drawing.Color.Red
        Me.cmbBatch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBatch.Location = New System.Drawing.Point(8, 108)
        Me.cmbBatch.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbBatch.MaxDropDownItems = 30
        Me.cmbBatch.Name = "cmbBatch"
        Me.cmbBatch.Size = New System.Drawing.Size(839, 30)
        Me.cmbBatch.TabIndex = 35
        '
        'cmbStandard
        '
        Me.cmbStandard.BackColor = System.Drawing.Color.DarkTurquoise
        Me.cmbStandard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStandard.Location = New System.Drawing.Point(8, 45)
        Me.cmbStandard.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbStandard.MaxDropDownItems = 30
        Me.cmbStandard.Name = "cmbStandard"
        Me.cmbStandard.Size = New System.Drawing.Size(839, 30)
        Me.cmbStandard.TabIndex = 34
        '
        'ButtonFile
        '
        Me.ButtonFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFile.Location = New System.Drawing.Point(8, 161)
        Me.ButtonFile.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonFile.Name = "ButtonFile"
        Me.ButtonFile.Size = New System.Drawing.Size(150, 62)
        Me.ButtonFile.TabIndex = 33
        Me.ButtonFile.Text = "Add file"
        Me.ButtonFile.UseVisualStyleBackColor = False
        '
        'ButtonColoreBc
        '
        Me.ButtonColoreBc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonColoreBc.Location = New System.Drawing.Point(372, 6)
        Me.ButtonColoreBc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonColoreBc.Name = "ButtonColoreBc"
        Me.ButtonColoreBc.Size = New System.Drawing.Size(175, 62)
        Me.ButtonColoreBc.TabIndex = 54
        Me.ButtonColoreBc.Text = "Output batch"
        '
        'ButtonVisualizza
        '
        Me.ButtonVisualizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizza.Location = New System.Drawing.Point(8, 6)
        Me.ButtonVisualizza.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonVisualizza.Name = "ButtonVisualizza"
        Me.ButtonVisualizza.Size = New System.Drawing.Size(175, 62)
        Me.ButtonVisualizza.TabIndex = 26
        Me.ButtonVisualizza.Text = "Data enter"
        '
        'GBIlluminante
        '
        Me.GBIlluminante.Controls.Add(Me.cmbIlluminant)
        Me.GBIlluminante.Location = New System.Drawing.Point(15, 86)
        Me.GBIlluminante.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBIlluminante.Name = "GBIlluminante"
        Me.GBIlluminante.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBIlluminante.Size = New System.Drawing.Size(169, 75)
        Me.GBIlluminante.TabIndex = 29
        Me.GBIlluminante.TabStop = False
        Me.GBIlluminante.Text = "Illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(8, 29)
        Me.cmbIlluminant.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(153, 30)
        Me.cmbIlluminant.TabIndex = 3
        '
        'ButtonColoreSt
        '
        Me.ButtonColoreSt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonColoreSt.Location = New System.Drawing.Point(190, 6)
        Me.ButtonColoreSt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonColoreSt.Name = "ButtonColoreSt"
        Me.ButtonColoreSt.Size = New System.Drawing.Size(175, 62)
        Me.ButtonColoreSt.TabIndex = 32
        Me.ButtonColoreSt.Text = "Output standard"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files |*.txt"
        '
        'ButtonShowDE
        '
        Me.ButtonShowDE.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowDE.Location = New System.Drawing.Point(668, 6)
        Me.ButtonShowDE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonShowDE.Name = "ButtonShowDE"
        Me.ButtonShowDE.Size = New System.Drawing.Size(175, 62)
        Me.ButtonShowDE.TabIndex = 48
        Me.ButtonShowDE.Text = "ΔE computation"
        '
        'PanelCalcola
        '
        Me.PanelCalcola.Controls.Add(Me.ButtonVisualizzaIlluminante)
        Me.PanelCalcola.Controls.Add(Me.ButtonDEESpectra)
        Me.PanelCalcola.Controls.Add(Me.ButtonDESetting)
        Me.PanelCalcola.Controls.Add(Me.ButtonShowDE)
        Me.PanelCalcola.Controls.Add(Me.ButtonVisualizza)
        Me.PanelCalcola.Controls.Add(Me.ButtonColoreBc)
        Me.PanelCalcola.Controls.Add(Me.ButtonColoreSt)
        Me.PanelCalcola.Location = New System.Drawing.Point(15, 274)
        Me.PanelCalcola.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PanelCalcola.Name = "PanelCalcola"
        Me.PanelCalcola.Size = New System.Drawing.Size(1032, 161)
        Me.PanelCalcola.TabIndex = 55
        Me.PanelCalcola.Visible = False
        '
        'ButtonVisualizzaIlluminante
        '
        Me.ButtonVisualizzaIlluminante.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizzaIlluminante.Location = New System.Drawing.Point(189, 86)
        Me.ButtonVisualizzaIlluminante.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonVisualizzaIlluminante.Name = "ButtonVisualizzaIlluminante"
        Me.ButtonVisualizzaIlluminante.Size = New System.Drawing.Size(175, 62)
        Me.ButtonVisualizzaIlluminante.TabIndex = 126
        Me.ButtonVisualizzaIlluminante.Text = "Show illuminant spectra"
        '
        'ButtonDEESpectra
        '
        Me.ButtonDEESpectra.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDEESpectra.Location = New System.Drawing.Point(375, 86)
        Me.ButtonDEESpectra.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonDEESpectra.Name = "ButtonDEESpectra"
        Me.ButtonDEESpectra.Size = New System.Drawing.Size(175, 62)
        Me.ButtonDEESpectra.TabIndex = 127
        Me.ButtonDEESpectra.Text = "Show standard and batch spectra"
        Me.ButtonDEESpectra.Visible = False
        '
        'ButtonDESetting
        '
        Me.ButtonDESetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDESetting.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ButtonDESetting.Location = New System.Drawing.Point(850, 6)
        Me.ButtonDESetting.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonDESetting.Name = "ButtonDESetting"
        Me.ButtonDESetting.Size = New System.Drawing.Size(175, 62)
        Me.ButtonDESetting.TabIndex = 55
        Me.ButtonDESetting.TabStop = False
        Me.ButtonDESetting.Text = "Parametric factors"
        '
        'RBFV
        '
        Me.RBFV.AutoSize = True
        Me.RBFV.Checked = True
        Me.RBFV.Location = New System.Drawing.Point(15, 25)
        Me.RBFV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBFV.Name = "RBFV"
        Me.RBFV.Size = New System.Drawing.Size(126, 28)
        Me.RBFV.TabIndex = 56
        Me.RBFV.TabStop = True
        Me.RBFV.Text = "From value"
        Me.RBFV.UseVisualStyleBackColor = True
        '
        'RBFF
        '
        Me.RBFF.AutoSize = True
        Me.RBFF.Location = New System.Drawing.Point(15, 62)
        Me.RBFF.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBFF.Name = "RBFF"
        Me.RBFF.Size = New System.Drawing.Size(104, 28)
        Me.RBFF.TabIndex = 57
        Me.RBFF.Text = "From file"
        Me.RBFF.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBFV)
        Me.GroupBox3.Controls.Add(Me.RBFF)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 169)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(168, 98)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Input"
        '
        'GBValue
        '
        Me.GBValue.Controls.Add(Me.GroupBox4)
        Me.GBValue.Controls.Add(Me.GroupBox2)
        Me.GBValue.Controls.Add(Me.RBLHuvCuv)
        Me.GBValue.Controls.Add(Me.RBLHabCabstar)
        Me.GBValue.Controls.Add(Me.RBLuvstar)
        Me.GBValue.Controls.Add(Me.RBLabstar)
        Me.GBValue.Controls.Add(Me.RBxyY)
        Me.GBValue.Controls.Add(Me.RBXYZ)
        Me.GBValue.Location = New System.Drawing.Point(192, 4)
        Me.GBValue.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBValue.Name = "GBValue"
        Me.GBValue.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBValue.Size = New System.Drawing.Size(775, 262)
        Me.GBValue.TabIndex = 59
        Me.GBValue.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtSv2)
        Me.GroupBox4.Controls.Add(Me.pendice5)
        Me.GroupBox4.Controls.Add(Me.txtTv2)
        Me.GroupBox4.Controls.Add(Me.txtPv2)
        Me.GroupBox4.Controls.Add(Me.pendice6)
        Me.GroupBox4.Controls.Add(Me.pendice4)
        Me.GroupBox4.Controls.Add(Me.lblPv2)
        Me.GroupBox4.Controls.Add(Me.lblSv2)
        Me.GroupBox4.Controls.Add(Me.lblTv2)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 164)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(479, 76)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Batch"
        '
        'txtSv2
        '
        Me.txtSv2.Location = New System.Drawing.Point(226, 34)
        Me.txtSv2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSv2.Name = "txtSv2"
        Me.txtSv2.Size = New System.Drawing.Size(72, 28)
        Me.txtSv2.TabIndex = 1
        Me.txtSv2.Text = "-20"
        Me.txtSv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.Location = New System.Drawing.Point(190, 54)
        Me.pendice5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(45, 13)
        Me.pendice5.TabIndex = 24
        Me.pendice5.Text = "SDO,10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
        '
        'txtTv2
        '
        Me.txtTv2.Location = New System.Drawing.Point(385, 34)
        Me.txtTv2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtTv2.Name = "txtTv2"
        Me.txtTv2.Size = New System.Drawing.Size(72, 28)
        Me.txtTv2.TabIndex = 2
        Me.txtTv2.Text = "10"
        Me.txtTv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPv2
        '
        Me.txtPv2.Location = New System.Drawing.Point(69, 34)
        Me.txtPv2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPv2.Name = "txtPv2"
        Me.txtPv2.Size = New System.Drawing.Size(70, 28)
        Me.txtPv2.TabIndex = 0
        Me.txtPv2.Text = "30"
        Me.txtPv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.Location = New System.Drawing.Point(348, 54)
        Me.pendice6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(45, 13)
        Me.pendice6.TabIndex = 25
        Me.pendice6.Text = "SDO,10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.Location = New System.Drawing.Point(30, 54)
        Me.pendice4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(45, 13)
        Me.pendice4.TabIndex = 23
        Me.pendice4.Text = "SDO,10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'lblPv2
        '
        Me.lblPv2.AutoSize = True
        Me.lblPv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPv2.Location = New System.Drawing.Point(9, 34)
        Me.lblPv2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPv2.Name = "lblPv2"
        Me.lblPv2.Size = New System.Drawing.Size(32, 24)
        Me.lblPv2.TabIndex = 6
        Me.lblPv2.Text = "L *"
        Me.lblPv2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSv2
        '
        Me.lblSv2.AutoSize = True
        Me.lblSv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSv2.Location = New System.Drawing.Point(165, 34)
        Me.lblSv2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSv2.Name = "lblSv2"
        Me.lblSv2.Size = New System.Drawing.Size(32, 24)
        Me.lblSv2.TabIndex = 7
        Me.lblSv2.Text = "a *"
        Me.lblSv2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTv2
        '
        Me.lblTv2.AutoSize = True
        Me.lblTv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTv2.Location = New System.Drawing.Point(325, 34)
        Me.lblTv2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTv2.Name = "lblTv2"
        Me.lblTv2.Size = New System.Drawing.Size(33, 24)
        Me.lblTv2.TabIndex = 8
        Me.lblTv2.Text = "b *"
        Me.lblTv2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtSv1)
        Me.GroupBox2.Controls.Add(Me.pendice2)
        Me.GroupBox2.Controls.Add(Me.txtTv1)
        Me.GroupBox2.Controls.Add(Me.txtPv1)
        Me.GroupBox2.Controls.Add(Me.pendice3)
        Me.GroupBox2.Controls.Add(Me.pendice1)
        Me.GroupBox2.Controls.Add(Me.lblPv1)
        Me.GroupBox2.Controls.Add(Me.lblSv1)
        Me.GroupBox2.Controls.Add(Me.lblTv1)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 81)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(479, 75)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Standard"
        '
        'txtSv1
        '
        Me.txtSv1.Location = New System.Drawing.Point(226, 34)
        Me.txtSv1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSv1.Name = "txtSv1"
        Me.txtSv1.Size = New System.Drawing.Size(72, 28)
        Me.txtSv1.TabIndex = 1
        Me.txtSv1.Text = "-20"
        Me.txtSv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(190, 54)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(45, 13)
        Me.pendice2.TabIndex = 24
        Me.pendice2.Text = "SDO,10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'txtTv1
        '
        Me.txtTv1.Location = New System.Drawing.Point(385, 34)
        Me.txtTv1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtTv1.Name = "txtTv1"
        Me.txtTv1.Size = New System.Drawing.Size(72, 28)
        Me.txtTv1.TabIndex = 2
        Me.txtTv1.Text = "10"
        Me.txtTv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPv1
        '
        Me.txtPv1.Location = New System.Drawing.Point(69, 34)
        Me.txtPv1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPv1.Name = "txtPv1"
        Me.txtPv1.Size = New System.Drawing.Size(70, 28)
        Me.txtPv1.TabIndex = 0
        Me.txtPv1.Text = "30"
        Me.txtPv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(348, 54)
        Me.pendice3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(45, 13)
        Me.pendice3.TabIndex = 25
        Me.pendice3.Text = "SDO,10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(30, 54)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(45, 13)
        Me.pendice1.TabIndex = 23
        Me.pendice1.Text = "SDO,10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'lblPv1
        '
        Me.lblPv1.AutoSize = True
        Me.lblPv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPv1.Location = New System.Drawing.Point(9, 34)
        Me.lblPv1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPv1.Name = "lblPv1"
        Me.lblPv1.Size = New System.Drawing.Size(32, 24)
        Me.lblPv1.TabIndex = 6
        Me.lblPv1.Text = "L *"
        Me.lblPv1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSv1
        '
        Me.lblSv1.AutoSize = True
        Me.lblSv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSv1.Location = New System.Drawing.Point(164, 34)
        Me.lblSv1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSv1.Name = "lblSv1"
        Me.lblSv1.Size = New System.Drawing.Size(32, 24)
        Me.lblSv1.TabIndex = 7
        Me.lblSv1.Text = "a *"
        Me.lblSv1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTv1
        '
        Me.lblTv1.AutoSize = True
        Me.lblTv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTv1.Location = New System.Drawing.Point(322, 34)
        Me.lblTv1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTv1.Name = "lblTv1"
        Me.lblTv1.Size = New System.Drawing.Size(33, 24)
        Me.lblTv1.TabIndex = 8
        Me.lblTv1.Text = "b *"
        Me.lblTv1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBLHuvCuv
        '
        Me.RBLHuvCuv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHuvCuv.Location = New System.Drawing.Point(601, 30)
        Me.RBLHuvCuv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBLHuvCuv.Name = "RBLHuvCuv"
        Me.RBLHuvCuv.Size = New System.Drawing.Size(150, 29)
        Me.RBLHuvCuv.TabIndex = 38
        Me.RBLHuvCuv.Text = "L*huvCuv*"
        '
        'RBLHabCabstar
        '
        Me.RBLHabCabstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHabCabstar.Location = New System.Drawing.Point(442, 30)
        Me.RBLHabCabstar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBLHabCabstar.Name = "RBLHabCabstar"
        Me.RBLHabCabstar.Size = New System.Drawing.Size(150, 29)
        Me.RBLHabCabstar.TabIndex = 37
        Me.RBLHabCabstar.Text = "L*habCab*"
        '
        'RBLuvstar
        '
        Me.RBLuvstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLuvstar.Location = New System.Drawing.Point(335, 30)
        Me.RBLuvstar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBLuvstar.Name = "RBLuvstar"
        Me.RBLuvstar.Size = New System.Drawing.Size(98, 29)
        Me.RBLuvstar.TabIndex = 36
        Me.RBLuvstar.Text = "L*u*v*"
        '
        'RBLabstar
        '
        Me.RBLabstar.Checked = True
        Me.RBLabstar.Location = New System.Drawing.Point(216, 30)
        Me.RBLabstar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBLabstar.Name = "RBLabstar"
        Me.RBLabstar.Size = New System.Drawing.Size(98, 29)
        Me.RBLabstar.TabIndex = 35
        Me.RBLabstar.TabStop = True
        Me.RBLabstar.Text = "L*a*b*"
        '
        'RBxyY
        '
        Me.RBxyY.Location = New System.Drawing.Point(128, 30)
        Me.RBxyY.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBxyY.Name = "RBxyY"
        Me.RBxyY.Size = New System.Drawing.Size(98, 29)
        Me.RBxyY.TabIndex = 34
        Me.RBxyY.Text = "xyY"
        '
        'RBXYZ
        '
        Me.RBXYZ.Location = New System.Drawing.Point(21, 30)
        Me.RBXYZ.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBXYZ.Name = "RBXYZ"
        Me.RBXYZ.Size = New System.Drawing.Size(98, 29)
        Me.RBXYZ.TabIndex = 33
        Me.RBXYZ.Text = "XYZ"
        '
        'frmDeltaE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1055, 438)
        Me.Controls.Add(Me.GBFile)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PanelCalcola)
        Me.Controls.Add(Me.GBIlluminante)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBValue)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "frmDeltaE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ΔE"
        Me.GroupBox1.ResumeLayout(False)
        Me.GBFile.ResumeLayout(False)
        Me.GBInterp.ResumeLayout(False)
        Me.GBInterp.PerformLayout()
        Me.GBIlluminante.ResumeLayout(False)
        Me.PanelCalcola.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GBValue.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GBFile As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVisualizza As System.Windows.Forms.Button
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents GBIlluminante As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonColoreSt As System.Windows.Forms.Button
    Friend WithEvents ButtonFile As System.Windows.Forms.Button
    Friend WithEvents ButtonColoreBc As System.Windows.Forms.Button
    Friend WithEvents ButtonShowDE As System.Windows.Forms.Button
    Friend WithEvents cmbBatch As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStandard As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PanelCalcola As System.Windows.Forms.Panel
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents RBFV As System.Windows.Forms.RadioButton
    Friend WithEvents RBFF As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GBValue As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTv1 As System.Windows.Forms.TextBox
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents txtPv1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSv1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPv1 As System.Windows.Forms.Label
    Friend WithEvents lblSv1 As System.Windows.Forms.Label
    Friend WithEvents lblTv1 As System.Windows.Forms.Label
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents RBLHuvCuv As System.Windows.Forms.RadioButton
    Friend WithEvents RBLHabCabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLuvstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBxyY As System.Windows.Forms.RadioButton
    Friend WithEvents RBXYZ As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTv2 As System.Windows.Forms.TextBox
    Friend WithEvents pendice4 As System.Windows.Forms.Label
    Friend WithEvents txtPv2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSv2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPv2 As System.Windows.Forms.Label
    Friend WithEvents lblSv2 As System.Windows.Forms.Label
    Friend WithEvents lblTv2 As System.Windows.Forms.Label
    Friend WithEvents pendice6 As System.Windows.Forms.Label
    Friend WithEvents pendice5 As System.Windows.Forms.Label
    Friend WithEvents ButtonDESetting As System.Windows.Forms.Button
    Friend WithEvents GBInterp As System.Windows.Forms.GroupBox
    Friend WithEvents RB400700 As System.Windows.Forms.RadioButton
    Friend WithEvents RB360780 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonVisualizzaIlluminante As System.Windows.Forms.Button
    Friend WithEvents ButtonDEESpectra As System.Windows.Forms.Button
End Class
