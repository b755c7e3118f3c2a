<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorRenderingIndex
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
        Me.GroupBoxIll = New System.Windows.Forms.GroupBox()
        Me.ButtonDrawIlluminant = New System.Windows.Forms.Button()
        Me.ComboBoxSWTile = New System.Windows.Forms.ComboBox()
        Me.ButtonShowIllSpectra = New System.Windows.Forms.Button()
        Me.RBDirectLight = New System.Windows.Forms.RadioButton()
        Me.RBReflectedLight = New System.Windows.Forms.RadioButton()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.lblOpenFilename = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblyTI = New System.Windows.Forms.Label()
        Me.lblxTI = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lblTC = New System.Windows.Forms.Label()
        Me.lblIllRif = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblxP = New System.Windows.Forms.Label()
        Me.lblyP = New System.Windows.Forms.Label()
        Me.pedice4 = New System.Windows.Forms.Label()
        Me.pedice3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblyRI = New System.Windows.Forms.Label()
        Me.lblxRI = New System.Windows.Forms.Label()
        Me.pedice5 = New System.Windows.Forms.Label()
        Me.pedice6 = New System.Windows.Forms.Label()
        Me.lbllyr = New System.Windows.Forms.Label()
        Me.lbllxr = New System.Windows.Forms.Label()
        Me.LVCRI = New System.Windows.Forms.ListView()
        Me.ColumnPatch = New System.Windows.Forms.ColumnHeader()
        Me.ColumnCRISA = New System.Windows.Forms.ColumnHeader()
        Me.ColumnCRICA = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonIndietro = New System.Windows.Forms.Button()
        Me.ButtonAvanti = New System.Windows.Forms.Button()
        Me.GBR = New System.Windows.Forms.GroupBox()
        Me.ButtonColoreRif = New System.Windows.Forms.Button()
        Me.ButtonColoreTest = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblMaxRend = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PBGR = New System.Windows.Forms.PictureBox()
        Me.lblSimTest = New System.Windows.Forms.Label()
        Me.PMTest = New System.Windows.Forms.PictureBox()
        Me.lblSimRif = New System.Windows.Forms.Label()
        Me.PMRif = New System.Windows.Forms.PictureBox()
        Me.lblOpenFileNameSWTile = New System.Windows.Forms.Label()
        Me.OpenFileDialogSWTile = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pedice1 = New System.Windows.Forms.Label()
        Me.pedice2 = New System.Windows.Forms.Label()
        Me.PBValori = New System.Windows.Forms.Panel()
        Me.PanelTCsim = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblWarningTC = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GroupBoxIll.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GBR.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBGR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMRif, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.PBValori.SuspendLayout()
        Me.PanelTCsim.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxIll
        '
        Me.GroupBoxIll.Controls.Add(Me.ButtonDrawIlluminant)
        Me.GroupBoxIll.Controls.Add(Me.ComboBoxSWTile)
        Me.GroupBoxIll.Controls.Add(Me.ButtonShowIllSpectra)
        Me.GroupBoxIll.Controls.Add(Me.RBDirectLight)
        Me.GroupBoxIll.Controls.Add(Me.RBReflectedLight)
        Me.GroupBoxIll.Controls.Add(Me.cmbIlluminant)
        Me.GroupBoxIll.Controls.Add(Me.ButtonCalcola)
        Me.GroupBoxIll.Controls.Add(Me.lblOpenFilename)
        Me.GroupBoxIll.Controls.Add(Me.Label43)
        Me.GroupBoxIll.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxIll.Location = New System.Drawing.Point(15, 15)
        Me.GroupBoxIll.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxIll.Name = "GroupBoxIll"
        Me.GroupBoxIll.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxIll.Size = New System.Drawing.Size(562, 216)
        Me.GroupBoxIll.TabIndex = 7
        Me.GroupBoxIll.TabStop = False
        Me.GroupBoxIll.Text = "CIE '31 Observer - Illuminant spectrum"
        '
        'ButtonDrawIlluminant
        '
        Me.ButtonDrawIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawIlluminant.Location = New System.Drawing.Point(105, 148)
        Me.ButtonDrawIlluminant.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonDrawIlluminant.Name = "ButtonDrawIlluminant"
        Me.ButtonDrawIlluminant.Size = New System.Drawing.Size(120, 60)
        Me.ButtonDrawIlluminant.TabIndex = 333
        Me.ButtonDrawIlluminant.Text = "Draw illuminant spectra"
        Me.ButtonDrawIlluminant.Visible = False
        '
        'ComboBoxSWTile
        '
        Me.ComboBoxSWTile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSWTile.Location = New System.Drawing.Point(380, 66)
        Me.ComboBoxSWTile.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxSWTile.MaxDropDownItems = 5
        Me.ComboBoxSWTile.Name = "ComboBoxSWTile"
        Me.ComboBoxSWTile.Size = New System.Drawing.Size(122, 30)
        Me.ComboBoxSWTile.TabIndex = 8
        Me.ComboBoxSWTile.Visible = False
        '
        'ButtonShowIllSpectra
        '
        Me.ButtonShowIllSpectra.Location = New System.Drawing.Point(370, 148)
        Me.ButtonShowIllSpectra.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonShowIllSpectra.Name = "ButtonShowIllSpectra"
        Me.ButtonShowIllSpectra.Size = New System.Drawing.Size(185, 60)
        Me.ButtonShowIllSpectra.TabIndex = 332
        Me.ButtonShowIllSpectra.Text = "Show test and reference illuminant"
        '
        'RBDirectLight
        '
        Me.RBDirectLight.AutoSize = True
        Me.RBDirectLight.Checked = True
        Me.RBDirectLight.Location = New System.Drawing.Point(8, 29)
        Me.RBDirectLight.Margin = New System.Windows.Forms.Padding(4)
        Me.RBDirectLight.Name = "RBDirectLight"
        Me.RBDirectLight.Size = New System.Drawing.Size(118, 28)
        Me.RBDirectLight.TabIndex = 6
        Me.RBDirectLight.TabStop = True
        Me.RBDirectLight.Text = "Direct light"
        Me.RBDirectLight.UseVisualStyleBackColor = True
        '
        'RBReflectedLight
        '
        Me.RBReflectedLight.AutoSize = True
        Me.RBReflectedLight.Location = New System.Drawing.Point(8, 68)
        Me.RBReflectedLight.Margin = New System.Windows.Forms.Padding(4)
        Me.RBReflectedLight.Name = "RBReflectedLight"
        Me.RBReflectedLight.Size = New System.Drawing.Size(367, 28)
        Me.RBReflectedLight.TabIndex = 7
        Me.RBReflectedLight.Text = "Reflected light from a Standard White tile"
        Me.RBReflectedLight.UseVisualStyleBackColor = True
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(134, 28)
        Me.cmbIlluminant.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(153, 30)
        Me.cmbIlluminant.TabIndex = 3
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Location = New System.Drawing.Point(232, 148)
        Me.ButtonCalcola.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(130, 60)
        Me.ButtonCalcola.TabIndex = 315
        Me.ButtonCalcola.Text = "Data enter"
        '
        'lblOpenFilename
        '
        Me.lblOpenFilename.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOpenFilename.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOpenFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenFilename.Location = New System.Drawing.Point(8, 114)
        Me.lblOpenFilename.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOpenFilename.Name = "lblOpenFilename"
        Me.lblOpenFilename.Size = New System.Drawing.Size(548, 30)
        Me.lblOpenFilename.TabIndex = 322
        Me.lblOpenFilename.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpenFilename.Visible = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(395, 22)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(154, 24)
        Me.Label43.TabIndex = 294
        Me.Label43.Text = "CIE '31 Observer"
        Me.Label43.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(151, 29)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 24)
        Me.Label65.TabIndex = 302
        Me.Label65.Text = "y"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(8, 29)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 24)
        Me.Label64.TabIndex = 301
        Me.Label64.Text = "x"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblyTI
        '
        Me.lblyTI.AutoSize = True
        Me.lblyTI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblyTI.Location = New System.Drawing.Point(182, 25)
        Me.lblyTI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblyTI.Name = "lblyTI"
        Me.lblyTI.Size = New System.Drawing.Size(77, 26)
        Me.lblyTI.TabIndex = 12
        Me.lblyTI.Text = "0.00001"
        Me.lblyTI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxTI
        '
        Me.lblxTI.AutoSize = True
        Me.lblxTI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblxTI.Location = New System.Drawing.Point(38, 25)
        Me.lblxTI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxTI.Name = "lblxTI"
        Me.lblxTI.Size = New System.Drawing.Size(77, 26)
        Me.lblxTI.TabIndex = 11
        Me.lblxTI.Text = "0.00001"
        Me.lblxTI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(14, 808)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar1.Maximum = 210
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1054, 12)
        Me.ProgressBar1.TabIndex = 295
        '
        'lblTC
        '
        Me.lblTC.AutoSize = True
        Me.lblTC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTC.Location = New System.Drawing.Point(46, 68)
        Me.lblTC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTC.Name = "lblTC"
        Me.lblTC.Size = New System.Drawing.Size(77, 26)
        Me.lblTC.TabIndex = 298
        Me.lblTC.Text = "0.00001"
        Me.lblTC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIllRif
        '
        Me.lblIllRif.AutoSize = True
        Me.lblIllRif.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIllRif.Location = New System.Drawing.Point(38, 25)
        Me.lblIllRif.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblIllRif.Name = "lblIllRif"
        Me.lblIllRif.Size = New System.Drawing.Size(158, 26)
        Me.lblIllRif.TabIndex = 299
        Me.lblIllRif.Text = "Daylight simulator"
        Me.lblIllRif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblxP)
        Me.GroupBox3.Controls.Add(Me.lblyP)
        Me.GroupBox3.Controls.Add(Me.pedice4)
        Me.GroupBox3.Controls.Add(Me.pedice3)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.lblTC)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 319)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(278, 110)
        Me.GroupBox3.TabIndex = 300
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reference illuminant"
        '
        'lblxP
        '
        Me.lblxP.AutoSize = True
        Me.lblxP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblxP.Location = New System.Drawing.Point(38, 25)
        Me.lblxP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxP.Name = "lblxP"
        Me.lblxP.Size = New System.Drawing.Size(77, 26)
        Me.lblxP.TabIndex = 302
        Me.lblxP.Text = "0.00001"
        Me.lblxP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyP
        '
        Me.lblyP.AutoSize = True
        Me.lblyP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblyP.Location = New System.Drawing.Point(182, 27)
        Me.lblyP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblyP.Name = "lblyP"
        Me.lblyP.Size = New System.Drawing.Size(77, 26)
        Me.lblyP.TabIndex = 303
        Me.lblyP.Text = "0.00001"
        Me.lblyP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pedice4
        '
        Me.pedice4.AutoSize = True
        Me.pedice4.BackColor = System.Drawing.Color.Transparent
        Me.pedice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedice4.Location = New System.Drawing.Point(163, 48)
        Me.pedice4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pedice4.Name = "pedice4"
        Me.pedice4.Size = New System.Drawing.Size(19, 13)
        Me.pedice4.TabIndex = 306
        Me.pedice4.Text = "10"
        Me.pedice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pedice4.Visible = False
        '
        'pedice3
        '
        Me.pedice3.AutoSize = True
        Me.pedice3.BackColor = System.Drawing.Color.Transparent
        Me.pedice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedice3.Location = New System.Drawing.Point(20, 50)
        Me.pedice3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pedice3.Name = "pedice3"
        Me.pedice3.Size = New System.Drawing.Size(19, 13)
        Me.pedice3.TabIndex = 305
        Me.pedice3.Text = "10"
        Me.pedice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pedice3.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(151, 31)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 24)
        Me.Label14.TabIndex = 301
        Me.Label14.Text = "y"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 31)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 24)
        Me.Label13.TabIndex = 300
        Me.Label13.Text = "x"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 24)
        Me.Label5.TabIndex = 299
        Me.Label5.Text = "Tc"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblyRI)
        Me.GroupBox4.Controls.Add(Me.lblxRI)
        Me.GroupBox4.Controls.Add(Me.pedice5)
        Me.GroupBox4.Controls.Add(Me.pedice6)
        Me.GroupBox4.Controls.Add(Me.lbllyr)
        Me.GroupBox4.Controls.Add(Me.lbllxr)
        Me.GroupBox4.Controls.Add(Me.lblIllRif)
        Me.GroupBox4.Location = New System.Drawing.Point(300, 319)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(278, 110)
        Me.GroupBox4.TabIndex = 301
        Me.GroupBox4.TabStop = False
        '
        'lblyRI
        '
        Me.lblyRI.AutoSize = True
        Me.lblyRI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblyRI.Location = New System.Drawing.Point(182, 68)
        Me.lblyRI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblyRI.Name = "lblyRI"
        Me.lblyRI.Size = New System.Drawing.Size(77, 26)
        Me.lblyRI.TabIndex = 301
        Me.lblyRI.Text = "0.00001"
        Me.lblyRI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxRI
        '
        Me.lblxRI.AutoSize = True
        Me.lblxRI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblxRI.Location = New System.Drawing.Point(38, 68)
        Me.lblxRI.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxRI.Name = "lblxRI"
        Me.lblxRI.Size = New System.Drawing.Size(77, 26)
        Me.lblxRI.TabIndex = 300
        Me.lblxRI.Text = "0.00001"
        Me.lblxRI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pedice5
        '
        Me.pedice5.AutoSize = True
        Me.pedice5.BackColor = System.Drawing.Color.Transparent
        Me.pedice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedice5.Location = New System.Drawing.Point(20, 93)
        Me.pedice5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pedice5.Name = "pedice5"
        Me.pedice5.Size = New System.Drawing.Size(19, 13)
        Me.pedice5.TabIndex = 308
        Me.pedice5.Text = "10"
        Me.pedice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pedice5.Visible = False
        '
        'pedice6
        '
        Me.pedice6.AutoSize = True
        Me.pedice6.BackColor = System.Drawing.Color.Transparent
        Me.pedice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedice6.Location = New System.Drawing.Point(162, 93)
        Me.pedice6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pedice6.Name = "pedice6"
        Me.pedice6.Size = New System.Drawing.Size(19, 13)
        Me.pedice6.TabIndex = 307
        Me.pedice6.Text = "10"
        Me.pedice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pedice6.Visible = False
        '
        'lbllyr
        '
        Me.lbllyr.AutoSize = True
        Me.lbllyr.Location = New System.Drawing.Point(150, 72)
        Me.lbllyr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbllyr.Name = "lbllyr"
        Me.lbllyr.Size = New System.Drawing.Size(19, 24)
        Me.lbllyr.TabIndex = 303
        Me.lbllyr.Text = "y"
        Me.lbllyr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbllxr
        '
        Me.lbllxr.AutoSize = True
        Me.lbllxr.Location = New System.Drawing.Point(8, 72)
        Me.lbllxr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbllxr.Name = "lbllxr"
        Me.lbllxr.Size = New System.Drawing.Size(20, 24)
        Me.lbllxr.TabIndex = 302
        Me.lbllxr.Text = "x"
        Me.lbllxr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LVCRI
        '
        Me.LVCRI.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnPatch, Me.ColumnCRISA, Me.ColumnCRICA})
        Me.LVCRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVCRI.GridLines = True
        Me.LVCRI.Location = New System.Drawing.Point(11, 29)
        Me.LVCRI.Margin = New System.Windows.Forms.Padding(4)
        Me.LVCRI.MultiSelect = False
        Me.LVCRI.Name = "LVCRI"
        Me.LVCRI.Size = New System.Drawing.Size(536, 128)
        Me.LVCRI.TabIndex = 316
        Me.LVCRI.UseCompatibleStateImageBehavior = False
        Me.LVCRI.View = System.Windows.Forms.View.Details
        '
        'ColumnPatch
        '
        Me.ColumnPatch.Text = "Color sample"
        Me.ColumnPatch.Width = 110
        '
        'ColumnCRISA
        '
        Me.ColumnCRISA.Text = "Without adaptation"
        Me.ColumnCRISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnCRISA.Width = 140
        '
        'ColumnCRICA
        '
        Me.ColumnCRICA.Text = "With adaptation"
        Me.ColumnCRICA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnCRICA.Width = 140
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LVCRI)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(562, 170)
        Me.GroupBox1.TabIndex = 317
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Colour rendering index"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files |*.txt"
        '
        'ButtonIndietro
        '
        Me.ButtonIndietro.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonIndietro.Enabled = False
        Me.ButtonIndietro.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIndietro.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonIndietro.Location = New System.Drawing.Point(14, 181)
        Me.ButtonIndietro.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonIndietro.Name = "ButtonIndietro"
        Me.ButtonIndietro.Size = New System.Drawing.Size(52, 49)
        Me.ButtonIndietro.TabIndex = 323
        Me.ButtonIndietro.TabStop = False
        Me.ButtonIndietro.UseVisualStyleBackColor = False
        '
        'ButtonAvanti
        '
        Me.ButtonAvanti.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAvanti.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAvanti.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAvanti.Location = New System.Drawing.Point(502, 180)
        Me.ButtonAvanti.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonAvanti.Name = "ButtonAvanti"
        Me.ButtonAvanti.Size = New System.Drawing.Size(52, 49)
        Me.ButtonAvanti.TabIndex = 324
        Me.ButtonAvanti.TabStop = False
        Me.ButtonAvanti.UseVisualStyleBackColor = False
        '
        'GBR
        '
        Me.GBR.Controls.Add(Me.ButtonColoreRif)
        Me.GBR.Controls.Add(Me.ButtonColoreTest)
        Me.GBR.Controls.Add(Me.Label31)
        Me.GBR.Controls.Add(Me.Label32)
        Me.GBR.Controls.Add(Me.Label33)
        Me.GBR.Controls.Add(Me.Label34)
        Me.GBR.Controls.Add(Me.Label35)
        Me.GBR.Controls.Add(Me.lblMaxRend)
        Me.GBR.Controls.Add(Me.Label37)
        Me.GBR.Controls.Add(Me.Label38)
        Me.GBR.Controls.Add(Me.PictureBox3)
        Me.GBR.Controls.Add(Me.PBGR)
        Me.GBR.Controls.Add(Me.lblSimTest)
        Me.GBR.Controls.Add(Me.PMTest)
        Me.GBR.Controls.Add(Me.lblSimRif)
        Me.GBR.Controls.Add(Me.PMRif)
        Me.GBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBR.Location = New System.Drawing.Point(585, 8)
        Me.GBR.Margin = New System.Windows.Forms.Padding(4)
        Me.GBR.Name = "GBR"
        Me.GBR.Padding = New System.Windows.Forms.Padding(4)
        Me.GBR.Size = New System.Drawing.Size(675, 659)
        Me.GBR.TabIndex = 327
        Me.GBR.TabStop = False
        '
        'ButtonColoreRif
        '
        Me.ButtonColoreRif.Location = New System.Drawing.Point(405, 610)
        Me.ButtonColoreRif.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonColoreRif.Name = "ButtonColoreRif"
        Me.ButtonColoreRif.Size = New System.Drawing.Size(185, 40)
        Me.ButtonColoreRif.TabIndex = 332
        Me.ButtonColoreRif.Text = "Show colour"
        '
        'ButtonColoreTest
        '
        Me.ButtonColoreTest.Location = New System.Drawing.Point(75, 610)
        Me.ButtonColoreTest.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonColoreTest.Name = "ButtonColoreTest"
        Me.ButtonColoreTest.Size = New System.Drawing.Size(185, 40)
        Me.ButtonColoreTest.TabIndex = 330
        Me.ButtonColoreTest.Text = "Show colour"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(425, 425)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(72, 24)
        Me.Label31.TabIndex = 329
        Me.Label31.Text = "600 nm"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(200, 425)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 24)
        Me.Label32.TabIndex = 328
        Me.Label32.Text = "500 nm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(489, 464)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(98, 24)
        Me.Label33.TabIndex = 326
        Me.Label33.Text = "Reference"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(75, 464)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(46, 24)
        Me.Label34.TabIndex = 325
        Me.Label34.Text = "Test"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Black
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(15, 391)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 24)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "0"
        '
        'lblMaxRend
        '
        Me.lblMaxRend.AutoSize = True
        Me.lblMaxRend.BackColor = System.Drawing.Color.Black
        Me.lblMaxRend.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxRend.ForeColor = System.Drawing.Color.White
        Me.lblMaxRend.Location = New System.Drawing.Point(15, 30)
        Me.lblMaxRend.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMaxRend.Name = "lblMaxRend"
        Me.lblMaxRend.Size = New System.Drawing.Size(40, 24)
        Me.lblMaxRend.TabIndex = 5
        Me.lblMaxRend.Text = "100"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(596, 425)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(72, 24)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "700 nm"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 425)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(72, 24)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "400 nm"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(265, -280)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(239, 279)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PBGR
        '
        Me.PBGR.BackColor = System.Drawing.Color.Black
        Me.PBGR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGR.Location = New System.Drawing.Point(8, 22)
        Me.PBGR.Margin = New System.Windows.Forms.Padding(4)
        Me.PBGR.Name = "PBGR"
        Me.PBGR.Size = New System.Drawing.Size(659, 398)
        Me.PBGR.TabIndex = 0
        Me.PBGR.TabStop = False
        '
        'lblSimTest
        '
        Me.lblSimTest.BackColor = System.Drawing.Color.Black
        Me.lblSimTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimTest.ForeColor = System.Drawing.Color.White
        Me.lblSimTest.Location = New System.Drawing.Point(75, 490)
        Me.lblSimTest.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSimTest.Name = "lblSimTest"
        Me.lblSimTest.Size = New System.Drawing.Size(258, 112)
        Me.lblSimTest.TabIndex = 322
        Me.lblSimTest.Text = "Not reproducible "
        Me.lblSimTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSimTest.Visible = False
        '
        'PMTest
        '
        Me.PMTest.Location = New System.Drawing.Point(75, 490)
        Me.PMTest.Margin = New System.Windows.Forms.Padding(4)
        Me.PMTest.Name = "PMTest"
        Me.PMTest.Size = New System.Drawing.Size(258, 112)
        Me.PMTest.TabIndex = 1
        Me.PMTest.TabStop = False
        '
        'lblSimRif
        '
        Me.lblSimRif.BackColor = System.Drawing.Color.Black
        Me.lblSimRif.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSimRif.ForeColor = System.Drawing.Color.White
        Me.lblSimRif.Location = New System.Drawing.Point(332, 490)
        Me.lblSimRif.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSimRif.Name = "lblSimRif"
        Me.lblSimRif.Size = New System.Drawing.Size(258, 112)
        Me.lblSimRif.TabIndex = 327
        Me.lblSimRif.Text = "Not reproducible "
        Me.lblSimRif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSimRif.Visible = False
        '
        'PMRif
        '
        Me.PMRif.Location = New System.Drawing.Point(332, 490)
        Me.PMRif.Margin = New System.Windows.Forms.Padding(4)
        Me.PMRif.Name = "PMRif"
        Me.PMRif.Size = New System.Drawing.Size(258, 112)
        Me.PMRif.TabIndex = 324
        Me.PMRif.TabStop = False
        '
        'lblOpenFileNameSWTile
        '
        Me.lblOpenFileNameSWTile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenFileNameSWTile.Location = New System.Drawing.Point(281, 752)
        Me.lblOpenFileNameSWTile.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOpenFileNameSWTile.Name = "lblOpenFileNameSWTile"
        Me.lblOpenFileNameSWTile.Size = New System.Drawing.Size(445, 30)
        Me.lblOpenFileNameSWTile.TabIndex = 328
        '
        'OpenFileDialogSWTile
        '
        Me.OpenFileDialogSWTile.Filter = "Text files |*.txt"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblyTI)
        Me.GroupBox2.Controls.Add(Me.lblxTI)
        Me.GroupBox2.Controls.Add(Me.pedice1)
        Me.GroupBox2.Controls.Add(Me.pedice2)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 239)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(278, 72)
        Me.GroupBox2.TabIndex = 329
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test illuminant"
        '
        'pedice1
        '
        Me.pedice1.AutoSize = True
        Me.pedice1.BackColor = System.Drawing.Color.Transparent
        Me.pedice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedice1.Location = New System.Drawing.Point(20, 50)
        Me.pedice1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pedice1.Name = "pedice1"
        Me.pedice1.Size = New System.Drawing.Size(19, 13)
        Me.pedice1.TabIndex = 304
        Me.pedice1.Text = "10"
        Me.pedice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pedice1.Visible = False
        '
        'pedice2
        '
        Me.pedice2.AutoSize = True
        Me.pedice2.BackColor = System.Drawing.Color.Transparent
        Me.pedice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pedice2.Location = New System.Drawing.Point(163, 50)
        Me.pedice2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pedice2.Name = "pedice2"
        Me.pedice2.Size = New System.Drawing.Size(19, 13)
        Me.pedice2.TabIndex = 303
        Me.pedice2.Text = "10"
        Me.pedice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pedice2.Visible = False
        '
        'PBValori
        '
        Me.PBValori.Controls.Add(Me.GroupBox1)
        Me.PBValori.Controls.Add(Me.ButtonIndietro)
        Me.PBValori.Controls.Add(Me.ButtonAvanti)
        Me.PBValori.Location = New System.Drawing.Point(9, 436)
        Me.PBValori.Margin = New System.Windows.Forms.Padding(4)
        Me.PBValori.Name = "PBValori"
        Me.PBValori.Size = New System.Drawing.Size(572, 239)
        Me.PBValori.TabIndex = 330
        '
        'PanelTCsim
        '
        Me.PanelTCsim.BackColor = System.Drawing.SystemColors.Control
        Me.PanelTCsim.Controls.Add(Me.PictureBox1)
        Me.PanelTCsim.Controls.Add(Me.lblWarningTC)
        Me.PanelTCsim.Location = New System.Drawing.Point(26, 462)
        Me.PanelTCsim.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelTCsim.Name = "PanelTCsim"
        Me.PanelTCsim.Size = New System.Drawing.Size(502, 36)
        Me.PanelTCsim.TabIndex = 331
        Me.PanelTCsim.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.W95MBX03
        Me.PictureBox1.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'lblWarningTC
        '
        Me.lblWarningTC.AutoSize = True
        Me.lblWarningTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarningTC.ForeColor = System.Drawing.Color.Red
        Me.lblWarningTC.Location = New System.Drawing.Point(35, 8)
        Me.lblWarningTC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblWarningTC.Name = "lblWarningTC"
        Me.lblWarningTC.Size = New System.Drawing.Size(262, 24)
        Me.lblWarningTC.TabIndex = 75
        Me.lblWarningTC.Text = "Colour temperature undefined"
        Me.lblWarningTC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox5.Location = New System.Drawing.Point(300, 239)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(169, 75)
        Me.GroupBox5.TabIndex = 334
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Observer"
        Me.GroupBox5.Visible = False
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(8, 28)
        Me.ComboBoxOsservatore.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(153, 30)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'frmColorRenderingIndex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1268, 680)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBoxIll)
        Me.Controls.Add(Me.PanelTCsim)
        Me.Controls.Add(Me.PBValori)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblOpenFileNameSWTile)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GBR)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmColorRenderingIndex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colour rendering index"
        Me.GroupBoxIll.ResumeLayout(False)
        Me.GroupBoxIll.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GBR.ResumeLayout(False)
        Me.GBR.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBGR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMRif, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PBValori.ResumeLayout(False)
        Me.PanelTCsim.ResumeLayout(False)
        Me.PanelTCsim.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTC As System.Windows.Forms.Label
    Friend WithEvents lblxTI As System.Windows.Forms.Label
    Friend WithEvents lblyTI As System.Windows.Forms.Label
    Friend WithEvents lblIllRif As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblxP As System.Windows.Forms.Label
    Friend WithEvents lblyP As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxIll As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents ColumnPatch As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnCRISA As System.Windows.Forms.ColumnHeader
    Friend WithEvents LVCRI As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblyRI As System.Windows.Forms.Label
    Friend WithEvents lblxRI As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblOpenFilename As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents lbllxr As System.Windows.Forms.Label
    Friend WithEvents lbllyr As System.Windows.Forms.Label
    Friend WithEvents ButtonIndietro As System.Windows.Forms.Button
    Friend WithEvents ButtonAvanti As System.Windows.Forms.Button
    Friend WithEvents GBR As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBGR As System.Windows.Forms.PictureBox
    Friend WithEvents lblSimRif As System.Windows.Forms.Label
    Friend WithEvents PMRif As System.Windows.Forms.PictureBox
    Friend WithEvents lblSimTest As System.Windows.Forms.Label
    Friend WithEvents PMTest As System.Windows.Forms.PictureBox
    Friend WithEvents lblMaxRend As System.Windows.Forms.Label
    Friend WithEvents ButtonColoreTest As System.Windows.Forms.Button
    Friend WithEvents ButtonColoreRif As System.Windows.Forms.Button
    Friend WithEvents lblOpenFileNameSWTile As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSWTile As System.Windows.Forms.ComboBox
    Friend WithEvents RBDirectLight As System.Windows.Forms.RadioButton
    Friend WithEvents RBReflectedLight As System.Windows.Forms.RadioButton
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents OpenFileDialogSWTile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnCRICA As System.Windows.Forms.ColumnHeader
    Friend WithEvents PBValori As System.Windows.Forms.Panel
    Friend WithEvents PanelTCsim As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWarningTC As System.Windows.Forms.Label
    Friend WithEvents ButtonShowIllSpectra As System.Windows.Forms.Button
    Friend WithEvents ButtonDrawIlluminant As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents pedice2 As System.Windows.Forms.Label
    Friend WithEvents pedice4 As System.Windows.Forms.Label
    Friend WithEvents pedice3 As System.Windows.Forms.Label
    Friend WithEvents pedice5 As System.Windows.Forms.Label
    Friend WithEvents pedice6 As System.Windows.Forms.Label
    Friend WithEvents pedice1 As System.Windows.Forms.Label
End Class
