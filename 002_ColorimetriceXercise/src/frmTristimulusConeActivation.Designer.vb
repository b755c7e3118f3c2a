<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTristimulusConeActivation
   Inherits System.Windows.Forms.Form

   'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing AndAlso components IsNot Nothing Then
         components.Dispose()
      End If
      MyBase.Dispose(disposing)
   End Sub
   Friend WithEvents Label1 As System.Windows.Forms.Label

   'Richiesto da Progettazione Windows Form
   Private components As System.ComponentModel.IContainer

   'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
   'Può essere modificata in Progettazione Windows Form.  
   'Non modificarla nell'editor del codice.
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
   Friend WithEvents Label7 As System.Windows.Forms.Label
   Friend WithEvents Label8 As System.Windows.Forms.Label
   Friend WithEvents Label9 As System.Windows.Forms.Label
   Friend WithEvents Label10 As System.Windows.Forms.Label
   Friend WithEvents Label11 As System.Windows.Forms.Label
   Friend WithEvents Label12 As System.Windows.Forms.Label
   Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
   Friend WithEvents Label13 As System.Windows.Forms.Label
   Friend WithEvents Label14 As System.Windows.Forms.Label
   Friend WithEvents Label15 As System.Windows.Forms.Label
   Friend WithEvents Label16 As System.Windows.Forms.Label
   Friend WithEvents Label17 As System.Windows.Forms.Label
   Friend WithEvents Label18 As System.Windows.Forms.Label
   Friend WithEvents Label19 As System.Windows.Forms.Label
   Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
   Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
   Friend WithEvents PictureBoxColore As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxIlluminante As System.Windows.Forms.PictureBox
   Friend WithEvents LabelMaxIlluminante As System.Windows.Forms.Label
   Friend WithEvents PictureBoxGraficoRiflessione As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxS As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxM As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxL As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxAttivazioneL As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxAttivazioneS As System.Windows.Forms.PictureBox
   Friend WithEvents PictureBoxAttivazioneM As System.Windows.Forms.PictureBox
   Friend WithEvents Label20 As System.Windows.Forms.Label
   Friend WithEvents Label21 As System.Windows.Forms.Label
   Friend WithEvents Label22 As System.Windows.Forms.Label
   Private WithEvents ComboBoxRiflessione As System.Windows.Forms.ComboBox
   Friend WithEvents Label5 As System.Windows.Forms.Label
   Friend WithEvents Label23 As System.Windows.Forms.Label
   Friend WithEvents Label30 As System.Windows.Forms.Label
   Friend WithEvents Label31 As System.Windows.Forms.Label
   Friend WithEvents Label32 As System.Windows.Forms.Label
   Friend WithEvents Label33 As System.Windows.Forms.Label
   Friend WithEvents Label34 As System.Windows.Forms.Label
   Friend WithEvents Label36 As System.Windows.Forms.Label
   Friend WithEvents Label37 As System.Windows.Forms.Label
   Friend WithEvents Label38 As System.Windows.Forms.Label
   Friend WithEvents Label39 As System.Windows.Forms.Label
   Friend WithEvents Label41 As System.Windows.Forms.Label
   Friend WithEvents Label42 As System.Windows.Forms.Label
   Friend WithEvents Label43 As System.Windows.Forms.Label
   Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
   Friend WithEvents Label6 As System.Windows.Forms.Label
   Friend WithEvents lblAL As System.Windows.Forms.Label
   Friend WithEvents lblAM As System.Windows.Forms.Label
   Friend WithEvents lblAS As System.Windows.Forms.Label
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTristimulusConeActivation))
      Me.Label1 = New System.Windows.Forms.Label
      Me.PictureBoxColore = New System.Windows.Forms.PictureBox
      Me.GroupBox1 = New System.Windows.Forms.GroupBox
      Me.Label38 = New System.Windows.Forms.Label
      Me.Label33 = New System.Windows.Forms.Label
      Me.Label6 = New System.Windows.Forms.Label
      Me.LabelMaxIlluminante = New System.Windows.Forms.Label
      Me.Label8 = New System.Windows.Forms.Label
      Me.Label7 = New System.Windows.Forms.Label
      Me.cmbIlluminant = New System.Windows.Forms.ComboBox
      Me.PictureBoxIlluminante = New System.Windows.Forms.PictureBox
      Me.GroupBox2 = New System.Windows.Forms.GroupBox
      Me.Label39 = New System.Windows.Forms.Label
      Me.Label34 = New System.Windows.Forms.Label
      Me.Label12 = New System.Windows.Forms.Label
      Me.Label11 = New System.Windows.Forms.Label
      Me.Label10 = New System.Windows.Forms.Label
      Me.Label9 = New System.Windows.Forms.Label
      Me.ComboBoxRiflessione = New System.Windows.Forms.ComboBox
      Me.PictureBoxGraficoRiflessione = New System.Windows.Forms.PictureBox
      Me.PictureBox10 = New System.Windows.Forms.PictureBox
      Me.PictureBox11 = New System.Windows.Forms.PictureBox
      Me.PictureBox12 = New System.Windows.Forms.PictureBox
      Me.GroupBox3 = New System.Windows.Forms.GroupBox
      Me.Label41 = New System.Windows.Forms.Label
      Me.Label17 = New System.Windows.Forms.Label
      Me.Label16 = New System.Windows.Forms.Label
      Me.Label15 = New System.Windows.Forms.Label
      Me.Label14 = New System.Windows.Forms.Label
      Me.Label13 = New System.Windows.Forms.Label
      Me.PictureBoxS = New System.Windows.Forms.PictureBox
      Me.PictureBoxM = New System.Windows.Forms.PictureBox
      Me.PictureBoxL = New System.Windows.Forms.PictureBox
      Me.Label36 = New System.Windows.Forms.Label
      Me.GroupBox4 = New System.Windows.Forms.GroupBox
      Me.lblAL = New System.Windows.Forms.Label
      Me.Label42 = New System.Windows.Forms.Label
      Me.Label37 = New System.Windows.Forms.Label
      Me.Label22 = New System.Windows.Forms.Label
      Me.Label21 = New System.Windows.Forms.Label
      Me.Label20 = New System.Windows.Forms.Label
      Me.Label19 = New System.Windows.Forms.Label
      Me.Label18 = New System.Windows.Forms.Label
      Me.PictureBoxAttivazioneL = New System.Windows.Forms.PictureBox
      Me.lblAM = New System.Windows.Forms.Label
      Me.PictureBoxAttivazioneM = New System.Windows.Forms.PictureBox
      Me.lblAS = New System.Windows.Forms.Label
      Me.PictureBoxAttivazioneS = New System.Windows.Forms.PictureBox
      Me.Label5 = New System.Windows.Forms.Label
      Me.Label23 = New System.Windows.Forms.Label
      Me.Label30 = New System.Windows.Forms.Label
      Me.Label31 = New System.Windows.Forms.Label
      Me.Label32 = New System.Windows.Forms.Label
      Me.Label43 = New System.Windows.Forms.Label
      Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
      Me.SimColore = New System.Windows.Forms.PictureBox
      Me.GBValori = New System.Windows.Forms.GroupBox
      Me.lblych = New System.Windows.Forms.Label
      Me.lblxch = New System.Windows.Forms.Label
      Me.lblxpl = New System.Windows.Forms.Label
      Me.lblypl = New System.Windows.Forms.Label
      CType(Me.PictureBoxColore, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox1.SuspendLayout()
      CType(Me.PictureBoxIlluminante, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox2.SuspendLayout()
      CType(Me.PictureBoxGraficoRiflessione, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox3.SuspendLayout()
      CType(Me.PictureBoxS, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBoxL, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GroupBox4.SuspendLayout()
      CType(Me.PictureBoxAttivazioneL, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBoxAttivazioneM, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.PictureBoxAttivazioneS, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.SimColore, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.GBValori.SuspendLayout()
      Me.SuspendLayout()
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label1.Location = New System.Drawing.Point(14, 127)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(140, 18)
      Me.Label1.TabIndex = 0
      Me.Label1.Text = "Colour reproduction"
      '
      'PictureBoxColore
      '
      Me.PictureBoxColore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxColore.Location = New System.Drawing.Point(17, 15)
      Me.PictureBoxColore.Name = "PictureBoxColore"
      Me.PictureBoxColore.Size = New System.Drawing.Size(232, 109)
      Me.PictureBoxColore.TabIndex = 1
      Me.PictureBoxColore.TabStop = False
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.Label38)
      Me.GroupBox1.Controls.Add(Me.Label33)
      Me.GroupBox1.Controls.Add(Me.Label6)
      Me.GroupBox1.Controls.Add(Me.LabelMaxIlluminante)
      Me.GroupBox1.Controls.Add(Me.Label8)
      Me.GroupBox1.Controls.Add(Me.Label7)
      Me.GroupBox1.Controls.Add(Me.cmbIlluminant)
      Me.GroupBox1.Controls.Add(Me.PictureBoxIlluminante)
      Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.GroupBox1.Location = New System.Drawing.Point(17, 176)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(232, 257)
      Me.GroupBox1.TabIndex = 7
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "Illuminant"
      '
      'Label38
      '
      Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label38.Location = New System.Drawing.Point(115, 190)
      Me.Label38.Name = "Label38"
      Me.Label38.Size = New System.Drawing.Size(57, 16)
      Me.Label38.TabIndex = 10
      Me.Label38.Text = "600 nm"
      Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label33
      '
      Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label33.Location = New System.Drawing.Point(63, 190)
      Me.Label33.Name = "Label33"
      Me.Label33.Size = New System.Drawing.Size(56, 16)
      Me.Label33.TabIndex = 9
      Me.Label33.Text = "500 nm"
      '
      'Label6
      '
      Me.Label6.BackColor = System.Drawing.Color.Black
      Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label6.ForeColor = System.Drawing.Color.White
      Me.Label6.Location = New System.Drawing.Point(15, 163)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(16, 16)
      Me.Label6.TabIndex = 296
      Me.Label6.Text = "0"
      '
      'LabelMaxIlluminante
      '
      Me.LabelMaxIlluminante.BackColor = System.Drawing.Color.Black
      Me.LabelMaxIlluminante.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LabelMaxIlluminante.ForeColor = System.Drawing.Color.White
      Me.LabelMaxIlluminante.Location = New System.Drawing.Point(18, 32)
      Me.LabelMaxIlluminante.Name = "LabelMaxIlluminante"
      Me.LabelMaxIlluminante.Size = New System.Drawing.Size(40, 16)
      Me.LabelMaxIlluminante.TabIndex = 8
      Me.LabelMaxIlluminante.Text = "100"
      '
      'Label8
      '
      Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label8.Location = New System.Drawing.Point(168, 190)
      Me.Label8.Name = "Label8"
      Me.Label8.Size = New System.Drawing.Size(56, 16)
      Me.Label8.TabIndex = 4
      Me.Label8.Text = "700 nm"
      Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label7
      '
      Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label7.Location = New System.Drawing.Point(8, 190)
      Me.Label7.Name = "Label7"
      Me.Label7.Size = New System.Drawing.Size(56, 16)
      Me.Label7.TabIndex = 3
      Me.Label7.Text = "400 nm"
      '
      'cmbIlluminant
      '
      Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbIlluminant.Items.AddRange(New Object() {"A", "C", "D75", "F2", "F7", "F11", "G1", "G2", "G3", "G6", "G7"})
      Me.cmbIlluminant.Location = New System.Drawing.Point(66, 217)
      Me.cmbIlluminant.MaxDropDownItems = 5
      Me.cmbIlluminant.Name = "cmbIlluminant"
      Me.cmbIlluminant.Size = New System.Drawing.Size(96, 26)
      Me.cmbIlluminant.TabIndex = 2
      '
      'PictureBoxIlluminante
      '
      Me.PictureBoxIlluminante.BackColor = System.Drawing.Color.Black
      Me.PictureBoxIlluminante.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxIlluminante.Location = New System.Drawing.Point(10, 24)
      Me.PictureBoxIlluminante.Name = "PictureBoxIlluminante"
      Me.PictureBoxIlluminante.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxIlluminante.TabIndex = 0
      Me.PictureBoxIlluminante.TabStop = False
      '
      'GroupBox2
      '
      Me.GroupBox2.Controls.Add(Me.Label39)
      Me.GroupBox2.Controls.Add(Me.Label34)
      Me.GroupBox2.Controls.Add(Me.Label12)
      Me.GroupBox2.Controls.Add(Me.Label11)
      Me.GroupBox2.Controls.Add(Me.Label10)
      Me.GroupBox2.Controls.Add(Me.Label9)
      Me.GroupBox2.Controls.Add(Me.ComboBoxRiflessione)
      Me.GroupBox2.Controls.Add(Me.PictureBoxGraficoRiflessione)
      Me.GroupBox2.Controls.Add(Me.PictureBox10)
      Me.GroupBox2.Controls.Add(Me.PictureBox11)
      Me.GroupBox2.Controls.Add(Me.PictureBox12)
      Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.GroupBox2.Location = New System.Drawing.Point(265, 176)
      Me.GroupBox2.Name = "GroupBox2"
      Me.GroupBox2.Size = New System.Drawing.Size(232, 257)
      Me.GroupBox2.TabIndex = 8
      Me.GroupBox2.TabStop = False
      Me.GroupBox2.Text = "Spectral reflectance factor"
      '
      'Label39
      '
      Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label39.Location = New System.Drawing.Point(113, 190)
      Me.Label39.Name = "Label39"
      Me.Label39.Size = New System.Drawing.Size(57, 16)
      Me.Label39.TabIndex = 11
      Me.Label39.Text = "600 nm"
      Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label34
      '
      Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label34.Location = New System.Drawing.Point(61, 190)
      Me.Label34.Name = "Label34"
      Me.Label34.Size = New System.Drawing.Size(56, 16)
      Me.Label34.TabIndex = 10
      Me.Label34.Text = "500 nm"
      '
      'Label12
      '
      Me.Label12.BackColor = System.Drawing.Color.Black
      Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label12.ForeColor = System.Drawing.Color.White
      Me.Label12.Location = New System.Drawing.Point(12, 163)
      Me.Label12.Name = "Label12"
      Me.Label12.Size = New System.Drawing.Size(16, 16)
      Me.Label12.TabIndex = 6
      Me.Label12.Text = "0"
      '
      'Label11
      '
      Me.Label11.BackColor = System.Drawing.Color.Black
      Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label11.ForeColor = System.Drawing.Color.White
      Me.Label11.Location = New System.Drawing.Point(15, 32)
      Me.Label11.Name = "Label11"
      Me.Label11.Size = New System.Drawing.Size(32, 16)
      Me.Label11.TabIndex = 5
      Me.Label11.Text = "100"
      '
      'Label10
      '
      Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label10.Location = New System.Drawing.Point(166, 190)
      Me.Label10.Name = "Label10"
      Me.Label10.Size = New System.Drawing.Size(56, 16)
      Me.Label10.TabIndex = 4
      Me.Label10.Text = "700 nm"
      Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label9
      '
      Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label9.Location = New System.Drawing.Point(6, 190)
      Me.Label9.Name = "Label9"
      Me.Label9.Size = New System.Drawing.Size(54, 16)
      Me.Label9.TabIndex = 3
      Me.Label9.Text = "400 nm"
      '
      'ComboBoxRiflessione
      '
      Me.ComboBoxRiflessione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.ComboBoxRiflessione.Items.AddRange(New Object() {"5 R/7/8", "5 Y/7/8", "5 G/7/8", "5 B/7/8", "5 P/7/8"})
      Me.ComboBoxRiflessione.Location = New System.Drawing.Point(64, 217)
      Me.ComboBoxRiflessione.Name = "ComboBoxRiflessione"
      Me.ComboBoxRiflessione.Size = New System.Drawing.Size(104, 26)
      Me.ComboBoxRiflessione.TabIndex = 2
      '
      'PictureBoxGraficoRiflessione
      '
      Me.PictureBoxGraficoRiflessione.BackColor = System.Drawing.Color.Black
      Me.PictureBoxGraficoRiflessione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxGraficoRiflessione.Location = New System.Drawing.Point(7, 24)
      Me.PictureBoxGraficoRiflessione.Name = "PictureBoxGraficoRiflessione"
      Me.PictureBoxGraficoRiflessione.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxGraficoRiflessione.TabIndex = 0
      Me.PictureBoxGraficoRiflessione.TabStop = False
      '
      'PictureBox10
      '
      Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBox10.Location = New System.Drawing.Point(256, 136)
      Me.PictureBox10.Name = "PictureBox10"
      Me.PictureBox10.Size = New System.Drawing.Size(224, 192)
      Me.PictureBox10.TabIndex = 2
      Me.PictureBox10.TabStop = False
      '
      'PictureBox11
      '
      Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBox11.Location = New System.Drawing.Point(256, -64)
      Me.PictureBox11.Name = "PictureBox11"
      Me.PictureBox11.Size = New System.Drawing.Size(224, 192)
      Me.PictureBox11.TabIndex = 1
      Me.PictureBox11.TabStop = False
      '
      'PictureBox12
      '
      Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBox12.Location = New System.Drawing.Point(248, -272)
      Me.PictureBox12.Name = "PictureBox12"
      Me.PictureBox12.Size = New System.Drawing.Size(224, 272)
      Me.PictureBox12.TabIndex = 0
      Me.PictureBox12.TabStop = False
      '
      'GroupBox3
      '
      Me.GroupBox3.Controls.Add(Me.Label41)
      Me.GroupBox3.Controls.Add(Me.Label17)
      Me.GroupBox3.Controls.Add(Me.Label16)
      Me.GroupBox3.Controls.Add(Me.Label15)
      Me.GroupBox3.Controls.Add(Me.Label14)
      Me.GroupBox3.Controls.Add(Me.Label13)
      Me.GroupBox3.Controls.Add(Me.PictureBoxS)
      Me.GroupBox3.Controls.Add(Me.PictureBoxM)
      Me.GroupBox3.Controls.Add(Me.PictureBoxL)
      Me.GroupBox3.Controls.Add(Me.Label36)
      Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.GroupBox3.Location = New System.Drawing.Point(513, 9)
      Me.GroupBox3.Name = "GroupBox3"
      Me.GroupBox3.Size = New System.Drawing.Size(232, 528)
      Me.GroupBox3.TabIndex = 9
      Me.GroupBox3.TabStop = False
      Me.GroupBox3.Text = "Cone spectral sensitivities"
      '
      'Label41
      '
      Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label41.Location = New System.Drawing.Point(115, 640)
      Me.Label41.Name = "Label41"
      Me.Label41.Size = New System.Drawing.Size(57, 16)
      Me.Label41.TabIndex = 12
      Me.Label41.Text = "600 nm"
      Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label17
      '
      Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label17.Location = New System.Drawing.Point(168, 640)
      Me.Label17.Name = "Label17"
      Me.Label17.Size = New System.Drawing.Size(56, 16)
      Me.Label17.TabIndex = 7
      Me.Label17.Text = "700 nm"
      Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label16
      '
      Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label16.Location = New System.Drawing.Point(8, 640)
      Me.Label16.Name = "Label16"
      Me.Label16.Size = New System.Drawing.Size(56, 16)
      Me.Label16.TabIndex = 6
      Me.Label16.Text = "400 nm"
      '
      'Label15
      '
      Me.Label15.AutoSize = True
      Me.Label15.BackColor = System.Drawing.Color.Black
      Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label15.ForeColor = System.Drawing.Color.White
      Me.Label15.Location = New System.Drawing.Point(158, 363)
      Me.Label15.Name = "Label15"
      Me.Label15.Size = New System.Drawing.Size(58, 18)
      Me.Label15.TabIndex = 5
      Me.Label15.Text = "Cone S"
      '
      'Label14
      '
      Me.Label14.AutoSize = True
      Me.Label14.BackColor = System.Drawing.Color.Black
      Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label14.ForeColor = System.Drawing.Color.White
      Me.Label14.Location = New System.Drawing.Point(154, 197)
      Me.Label14.Name = "Label14"
      Me.Label14.Size = New System.Drawing.Size(61, 18)
      Me.Label14.TabIndex = 4
      Me.Label14.Text = "Cone M"
      '
      'Label13
      '
      Me.Label13.AutoSize = True
      Me.Label13.BackColor = System.Drawing.Color.Black
      Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label13.ForeColor = System.Drawing.Color.White
      Me.Label13.Location = New System.Drawing.Point(160, 32)
      Me.Label13.Name = "Label13"
      Me.Label13.Size = New System.Drawing.Size(56, 18)
      Me.Label13.TabIndex = 3
      Me.Label13.Text = "Cone L"
      '
      'PictureBoxS
      '
      Me.PictureBoxS.BackColor = System.Drawing.Color.Black
      Me.PictureBoxS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxS.Location = New System.Drawing.Point(7, 356)
      Me.PictureBoxS.Name = "PictureBoxS"
      Me.PictureBoxS.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxS.TabIndex = 2
      Me.PictureBoxS.TabStop = False
      '
      'PictureBoxM
      '
      Me.PictureBoxM.BackColor = System.Drawing.Color.Black
      Me.PictureBoxM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxM.Location = New System.Drawing.Point(7, 190)
      Me.PictureBoxM.Name = "PictureBoxM"
      Me.PictureBoxM.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxM.TabIndex = 1
      Me.PictureBoxM.TabStop = False
      '
      'PictureBoxL
      '
      Me.PictureBoxL.BackColor = System.Drawing.Color.Black
      Me.PictureBoxL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxL.Location = New System.Drawing.Point(8, 24)
      Me.PictureBoxL.Name = "PictureBoxL"
      Me.PictureBoxL.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxL.TabIndex = 0
      Me.PictureBoxL.TabStop = False
      '
      'Label36
      '
      Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label36.Location = New System.Drawing.Point(63, 640)
      Me.Label36.Name = "Label36"
      Me.Label36.Size = New System.Drawing.Size(56, 16)
      Me.Label36.TabIndex = 10
      Me.Label36.Text = "500 nm"
      '
      'GroupBox4
      '
      Me.GroupBox4.Controls.Add(Me.lblAL)
      Me.GroupBox4.Controls.Add(Me.Label42)
      Me.GroupBox4.Controls.Add(Me.Label37)
      Me.GroupBox4.Controls.Add(Me.Label22)
      Me.GroupBox4.Controls.Add(Me.Label21)
      Me.GroupBox4.Controls.Add(Me.Label20)
      Me.GroupBox4.Controls.Add(Me.Label19)
      Me.GroupBox4.Controls.Add(Me.Label18)
      Me.GroupBox4.Controls.Add(Me.PictureBoxAttivazioneL)
      Me.GroupBox4.Controls.Add(Me.lblAM)
      Me.GroupBox4.Controls.Add(Me.PictureBoxAttivazioneM)
      Me.GroupBox4.Controls.Add(Me.lblAS)
      Me.GroupBox4.Controls.Add(Me.PictureBoxAttivazioneS)
      Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.GroupBox4.Location = New System.Drawing.Point(761, 9)
      Me.GroupBox4.Name = "GroupBox4"
      Me.GroupBox4.Size = New System.Drawing.Size(232, 528)
      Me.GroupBox4.TabIndex = 10
      Me.GroupBox4.TabStop = False
      Me.GroupBox4.Text = "Cone activations"
      '
      'lblAL
      '
      Me.lblAL.AutoSize = True
      Me.lblAL.BackColor = System.Drawing.Color.Black
      Me.lblAL.ForeColor = System.Drawing.Color.White
      Me.lblAL.Location = New System.Drawing.Point(198, 31)
      Me.lblAL.Name = "lblAL"
      Me.lblAL.Size = New System.Drawing.Size(16, 18)
      Me.lblAL.TabIndex = 297
      Me.lblAL.Text = "L"
      '
      'Label42
      '
      Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label42.Location = New System.Drawing.Point(115, 640)
      Me.Label42.Name = "Label42"
      Me.Label42.Size = New System.Drawing.Size(57, 16)
      Me.Label42.TabIndex = 13
      Me.Label42.Text = "600 nm"
      Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label37
      '
      Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label37.Location = New System.Drawing.Point(63, 640)
      Me.Label37.Name = "Label37"
      Me.Label37.Size = New System.Drawing.Size(56, 16)
      Me.Label37.TabIndex = 11
      Me.Label37.Text = "500 nm"
      '
      'Label22
      '
      Me.Label22.AutoSize = True
      Me.Label22.BackColor = System.Drawing.Color.Black
      Me.Label22.ForeColor = System.Drawing.Color.White
      Me.Label22.Location = New System.Drawing.Point(163, 363)
      Me.Label22.Name = "Label22"
      Me.Label22.Size = New System.Drawing.Size(27, 18)
      Me.Label22.TabIndex = 10
      Me.Label22.Text = "S="
      '
      'Label21
      '
      Me.Label21.AutoSize = True
      Me.Label21.BackColor = System.Drawing.Color.Black
      Me.Label21.ForeColor = System.Drawing.Color.White
      Me.Label21.Location = New System.Drawing.Point(163, 198)
      Me.Label21.Name = "Label21"
      Me.Label21.Size = New System.Drawing.Size(30, 18)
      Me.Label21.TabIndex = 9
      Me.Label21.Text = "M="
      '
      'Label20
      '
      Me.Label20.AutoSize = True
      Me.Label20.BackColor = System.Drawing.Color.Black
      Me.Label20.ForeColor = System.Drawing.Color.White
      Me.Label20.Location = New System.Drawing.Point(163, 31)
      Me.Label20.Name = "Label20"
      Me.Label20.Size = New System.Drawing.Size(25, 18)
      Me.Label20.TabIndex = 8
      Me.Label20.Text = "L="
      '
      'Label19
      '
      Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label19.Location = New System.Drawing.Point(168, 640)
      Me.Label19.Name = "Label19"
      Me.Label19.Size = New System.Drawing.Size(56, 16)
      Me.Label19.TabIndex = 4
      Me.Label19.Text = "700 nm"
      Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
      '
      'Label18
      '
      Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label18.Location = New System.Drawing.Point(8, 640)
      Me.Label18.Name = "Label18"
      Me.Label18.Size = New System.Drawing.Size(56, 16)
      Me.Label18.TabIndex = 3
      Me.Label18.Text = "400 nm"
      '
      'PictureBoxAttivazioneL
      '
      Me.PictureBoxAttivazioneL.BackColor = System.Drawing.Color.Black
      Me.PictureBoxAttivazioneL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxAttivazioneL.Location = New System.Drawing.Point(8, 24)
      Me.PictureBoxAttivazioneL.Name = "PictureBoxAttivazioneL"
      Me.PictureBoxAttivazioneL.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxAttivazioneL.TabIndex = 0
      Me.PictureBoxAttivazioneL.TabStop = False
      '
      'lblAM
      '
      Me.lblAM.AutoSize = True
      Me.lblAM.BackColor = System.Drawing.Color.Black
      Me.lblAM.ForeColor = System.Drawing.Color.White
      Me.lblAM.Location = New System.Drawing.Point(198, 198)
      Me.lblAM.Name = "lblAM"
      Me.lblAM.Size = New System.Drawing.Size(21, 18)
      Me.lblAM.TabIndex = 298
      Me.lblAM.Text = "M"
      '
      'PictureBoxAttivazioneM
      '
      Me.PictureBoxAttivazioneM.BackColor = System.Drawing.Color.Black
      Me.PictureBoxAttivazioneM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxAttivazioneM.Location = New System.Drawing.Point(10, 190)
      Me.PictureBoxAttivazioneM.Name = "PictureBoxAttivazioneM"
      Me.PictureBoxAttivazioneM.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxAttivazioneM.TabIndex = 1
      Me.PictureBoxAttivazioneM.TabStop = False
      '
      'lblAS
      '
      Me.lblAS.AutoSize = True
      Me.lblAS.BackColor = System.Drawing.Color.Black
      Me.lblAS.ForeColor = System.Drawing.Color.White
      Me.lblAS.Location = New System.Drawing.Point(196, 363)
      Me.lblAS.Name = "lblAS"
      Me.lblAS.Size = New System.Drawing.Size(18, 18)
      Me.lblAS.TabIndex = 299
      Me.lblAS.Text = "S"
      '
      'PictureBoxAttivazioneS
      '
      Me.PictureBoxAttivazioneS.BackColor = System.Drawing.Color.Black
      Me.PictureBoxAttivazioneS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.PictureBoxAttivazioneS.Location = New System.Drawing.Point(10, 356)
      Me.PictureBoxAttivazioneS.Name = "PictureBoxAttivazioneS"
      Me.PictureBoxAttivazioneS.Size = New System.Drawing.Size(216, 160)
      Me.PictureBoxAttivazioneS.TabIndex = 2
      Me.PictureBoxAttivazioneS.TabStop = False
      '
      'Label5
      '
      Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label5.Location = New System.Drawing.Point(250, 264)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(16, 28)
      Me.Label5.TabIndex = 18
      Me.Label5.Text = "x"
      Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Label23
      '
      Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label23.Location = New System.Drawing.Point(498, 264)
      Me.Label23.Name = "Label23"
      Me.Label23.Size = New System.Drawing.Size(16, 28)
      Me.Label23.TabIndex = 21
      Me.Label23.Text = "x"
      Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Label30
      '
      Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label30.Location = New System.Drawing.Point(745, 264)
      Me.Label30.Name = "Label30"
      Me.Label30.Size = New System.Drawing.Size(16, 16)
      Me.Label30.TabIndex = 24
      Me.Label30.Text = "="
      Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Label31
      '
      Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label31.Location = New System.Drawing.Point(745, 432)
      Me.Label31.Name = "Label31"
      Me.Label31.Size = New System.Drawing.Size(16, 16)
      Me.Label31.TabIndex = 25
      Me.Label31.Text = "="
      Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Label32
      '
      Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label32.Location = New System.Drawing.Point(745, 104)
      Me.Label32.Name = "Label32"
      Me.Label32.Size = New System.Drawing.Size(16, 16)
      Me.Label32.TabIndex = 26
      Me.Label32.Text = "="
      Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'Label43
      '
      Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label43.Location = New System.Drawing.Point(262, 15)
      Me.Label43.Name = "Label43"
      Me.Label43.Size = New System.Drawing.Size(144, 24)
      Me.Label43.TabIndex = 294
      Me.Label43.Text = "CIE '31 Observer"
      '
      'ProgressBar1
      '
      Me.ProgressBar1.Location = New System.Drawing.Point(16, 670)
      Me.ProgressBar1.Name = "ProgressBar1"
      Me.ProgressBar1.Size = New System.Drawing.Size(480, 10)
      Me.ProgressBar1.TabIndex = 295
      Me.ProgressBar1.Visible = False
      '
      'SimColore
      '
      Me.SimColore.Image = CType(resources.GetObject("SimColore.Image"), System.Drawing.Image)
      Me.SimColore.Location = New System.Drawing.Point(27, 23)
      Me.SimColore.Name = "SimColore"
      Me.SimColore.Size = New System.Drawing.Size(22, 24)
      Me.SimColore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
      Me.SimColore.TabIndex = 298
      Me.SimColore.TabStop = False
      Me.SimColore.Visible = False
      '
      'GBValori
      '
      Me.GBValori.Controls.Add(Me.lblych)
      Me.GBValori.Controls.Add(Me.lblxch)
      Me.GBValori.Controls.Add(Me.lblxpl)
      Me.GBValori.Controls.Add(Me.lblypl)
      Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.GBValori.Location = New System.Drawing.Point(265, 42)
      Me.GBValori.Name = "GBValori"
      Me.GBValori.Size = New System.Drawing.Size(232, 49)
      Me.GBValori.TabIndex = 299
      Me.GBValori.TabStop = False
      '
      'lblych
      '
      Me.lblych.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.lblych.Location = New System.Drawing.Point(139, 17)
      Me.lblych.Name = "lblych"
      Me.lblych.Size = New System.Drawing.Size(85, 24)
      Me.lblych.TabIndex = 32
      Me.lblych.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblxch
      '
      Me.lblxch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.lblxch.Location = New System.Drawing.Point(20, 17)
      Me.lblxch.Name = "lblxch"
      Me.lblxch.Size = New System.Drawing.Size(85, 24)
      Me.lblxch.TabIndex = 31
      Me.lblxch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblxpl
      '
      Me.lblxpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblxpl.Location = New System.Drawing.Point(2, 17)
      Me.lblxpl.Name = "lblxpl"
      Me.lblxpl.Size = New System.Drawing.Size(18, 24)
      Me.lblxpl.TabIndex = 21
      Me.lblxpl.Text = "x"
      Me.lblxpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblypl
      '
      Me.lblypl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblypl.Location = New System.Drawing.Point(120, 17)
      Me.lblypl.Name = "lblypl"
      Me.lblypl.Size = New System.Drawing.Size(18, 24)
      Me.lblypl.TabIndex = 22
      Me.lblypl.Text = "y"
      Me.lblypl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'frmTristimulusConeActivation
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
      Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
      Me.ClientSize = New System.Drawing.Size(1014, 544)
      Me.Controls.Add(Me.GBValori)
      Me.Controls.Add(Me.SimColore)
      Me.Controls.Add(Me.ProgressBar1)
      Me.Controls.Add(Me.Label43)
      Me.Controls.Add(Me.Label32)
      Me.Controls.Add(Me.Label31)
      Me.Controls.Add(Me.Label30)
      Me.Controls.Add(Me.Label5)
      Me.Controls.Add(Me.GroupBox4)
      Me.Controls.Add(Me.GroupBox3)
      Me.Controls.Add(Me.GroupBox2)
      Me.Controls.Add(Me.GroupBox1)
      Me.Controls.Add(Me.PictureBoxColore)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.Label23)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.MaximizeBox = False
      Me.Name = "frmTristimulusConeActivation"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Tristimulus and cone activation"
      CType(Me.PictureBoxColore, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox1.ResumeLayout(False)
      CType(Me.PictureBoxIlluminante, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox2.ResumeLayout(False)
      CType(Me.PictureBoxGraficoRiflessione, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox3.ResumeLayout(False)
      Me.GroupBox3.PerformLayout()
      CType(Me.PictureBoxS, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxM, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxL, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBox4.ResumeLayout(False)
      Me.GroupBox4.PerformLayout()
      CType(Me.PictureBoxAttivazioneL, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxAttivazioneM, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxAttivazioneS, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.SimColore, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GBValori.ResumeLayout(False)
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents SimColore As System.Windows.Forms.PictureBox
   Friend WithEvents GBValori As System.Windows.Forms.GroupBox
   Friend WithEvents lblych As System.Windows.Forms.Label
   Friend WithEvents lblxch As System.Windows.Forms.Label
   Friend WithEvents lblxpl As System.Windows.Forms.Label
   Friend WithEvents lblypl As System.Windows.Forms.Label
End Class
