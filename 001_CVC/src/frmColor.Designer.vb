Partial Class frmColor
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GBValori = New System.Windows.Forms.GroupBox()
        Me.PLMS = New System.Windows.Forms.Panel()
        Me.pendice19 = New System.Windows.Forms.Label()
        Me.pendice22 = New System.Windows.Forms.Label()
        Me.pendice20 = New System.Windows.Forms.Label()
        Me.pendice23 = New System.Windows.Forms.Label()
        Me.pendice21 = New System.Windows.Forms.Label()
        Me.pendice24 = New System.Windows.Forms.Label()
        Me.lblsc = New System.Windows.Forms.TextBox()
        Me.lblmc = New System.Windows.Forms.TextBox()
        Me.lbllc = New System.Windows.Forms.TextBox()
        Me.lblS = New System.Windows.Forms.TextBox()
        Me.lblM = New System.Windows.Forms.TextBox()
        Me.lblL = New System.Windows.Forms.TextBox()
        Me.lblscc = New System.Windows.Forms.Label()
        Me.lblmcc = New System.Windows.Forms.Label()
        Me.lbllcc = New System.Windows.Forms.Label()
        Me.lblSf = New System.Windows.Forms.Label()
        Me.lblMf = New System.Windows.Forms.Label()
        Me.lblLf = New System.Windows.Forms.Label()
        Me.ButtonCopyToClipboard = New System.Windows.Forms.Button()
        Me.PLAB = New System.Windows.Forms.Panel()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.lblCuvstar = New System.Windows.Forms.TextBox()
        Me.lblhuv = New System.Windows.Forms.TextBox()
        Me.lblvstar = New System.Windows.Forms.TextBox()
        Me.lblustar = New System.Windows.Forms.TextBox()
        Me.lblCabstar = New System.Windows.Forms.TextBox()
        Me.lblhab = New System.Windows.Forms.TextBox()
        Me.lblbstar = New System.Windows.Forms.TextBox()
        Me.lblastar = New System.Windows.Forms.TextBox()
        Me.lblLstar = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pendice9 = New System.Windows.Forms.Label()
        Me.pendice8 = New System.Windows.Forms.Label()
        Me.pendice7 = New System.Windows.Forms.Label()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PXYZ = New System.Windows.Forms.Panel()
        Me.lblZt = New System.Windows.Forms.TextBox()
        Me.pendice12 = New System.Windows.Forms.Label()
        Me.lblych = New System.Windows.Forms.TextBox()
        Me.lblxch = New System.Windows.Forms.TextBox()
        Me.lblXt = New System.Windows.Forms.TextBox()
        Me.lblYBig = New System.Windows.Forms.TextBox()
        Me.pendice14 = New System.Windows.Forms.Label()
        Me.LblZl = New System.Windows.Forms.Label()
        Me.pendice13 = New System.Windows.Forms.Label()
        Me.pendice11 = New System.Windows.Forms.Label()
        Me.lblXl = New System.Windows.Forms.Label()
        Me.lblxpl = New System.Windows.Forms.Label()
        Me.lblypl = New System.Windows.Forms.Label()
        Me.pendice10 = New System.Windows.Forms.Label()
        Me.lblYl = New System.Windows.Forms.Label()
        Me.Puv = New System.Windows.Forms.Panel()
        Me.lblvap = New System.Windows.Forms.TextBox()
        Me.lbluap = New System.Windows.Forms.TextBox()
        Me.Pendice15 = New System.Windows.Forms.Label()
        Me.Pendice16 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GBPlanck = New System.Windows.Forms.GroupBox()
        Me.PanelTCsim = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelTC = New System.Windows.Forms.Panel()
        Me.lblTC = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.POSA = New System.Windows.Forms.Panel()
        Me.lbljOSA = New System.Windows.Forms.TextBox()
        Me.lblgOSA = New System.Windows.Forms.TextBox()
        Me.lblLOSA = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PDIN = New System.Windows.Forms.Panel()
        Me.lblSaettigung = New System.Windows.Forms.TextBox()
        Me.lblFarbton = New System.Windows.Forms.TextBox()
        Me.lblDunkelstufe = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PMUNSELL = New System.Windows.Forms.Panel()
        Me.lblPatch = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.PanelNero = New System.Windows.Forms.Panel()
        Me.PictureBoxColore3 = New System.Windows.Forms.PictureBox()
        Me.PanelGrigio = New System.Windows.Forms.Panel()
        Me.PictureBoxColore2 = New System.Windows.Forms.PictureBox()
        Me.PanelBianco = New System.Windows.Forms.Panel()
        Me.PictureBoxColore1 = New System.Windows.Forms.PictureBox()
        Me.PanelBarra = New System.Windows.Forms.Panel()
        Me.ButtonDiagrammi = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.lblFC = New System.Windows.Forms.Label()
        Me.lblFS = New System.Windows.Forms.Label()
        Me.PanelLabels = New System.Windows.Forms.Panel()
        Me.SimC = New System.Windows.Forms.PictureBox()
        Me.SimS = New System.Windows.Forms.PictureBox()
        Me.ButtonMRGB = New System.Windows.Forms.Button()
        Me.ButtonWTI = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PKM = New System.Windows.Forms.Panel()
        Me.lblI2Conc = New System.Windows.Forms.TextBox()
        Me.lblI1Conc = New System.Windows.Forms.TextBox()
        Me.lblI1Name = New System.Windows.Forms.Label()
        Me.lblI2Name = New System.Windows.Forms.Label()
        Me.GBLight = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pendice17 = New System.Windows.Forms.Label()
        Me.lblyN = New System.Windows.Forms.TextBox()
        Me.pendice18 = New System.Windows.Forms.Label()
        Me.lblxls = New System.Windows.Forms.Label()
        Me.lblyls = New System.Windows.Forms.Label()
        Me.lblxN = New System.Windows.Forms.TextBox()
        Me.PCMY = New System.Windows.Forms.Panel()
        Me.lblYellow = New System.Windows.Forms.TextBox()
        Me.lblMagenta = New System.Windows.Forms.TextBox()
        Me.lblCyan = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PNCS = New System.Windows.Forms.Panel()
        Me.lblcNCS = New System.Windows.Forms.TextBox()
        Me.lblsNCS = New System.Windows.Forms.TextBox()
        Me.lblHNCS = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblyplanck = New System.Windows.Forms.TextBox()
        Me.pendiceinut2 = New System.Windows.Forms.Label()
        Me.lblxplanck = New System.Windows.Forms.TextBox()
        Me.pendiceinut1 = New System.Windows.Forms.Label()
        Me.lblxplPL = New System.Windows.Forms.Label()
        Me.lblyplPL = New System.Windows.Forms.Label()
        Me.POSTW = New System.Windows.Forms.Panel()
        Me.lblPatchName = New System.Windows.Forms.TextBox()
        Me.lblHue = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PKMS4 = New System.Windows.Forms.Panel()
        Me.lblI4Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI3Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI4Name4 = New System.Windows.Forms.Label()
        Me.lblI3Name4 = New System.Windows.Forms.Label()
        Me.lblI2Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI1Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI1Name4 = New System.Windows.Forms.Label()
        Me.lblI2Name4 = New System.Windows.Forms.Label()
        Me.GBValori.SuspendLayout()
        Me.PLMS.SuspendLayout()
        Me.PLAB.SuspendLayout()
        Me.PXYZ.SuspendLayout()
        Me.Puv.SuspendLayout()
        Me.GBPlanck.SuspendLayout()
        Me.PanelTCsim.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTC.SuspendLayout()
        Me.POSA.SuspendLayout()
        Me.PDIN.SuspendLayout()
        Me.PMUNSELL.SuspendLayout()
        Me.PanelNero.SuspendLayout()
        CType(Me.PictureBoxColore3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGrigio.SuspendLayout()
        CType(Me.PictureBoxColore2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBianco.SuspendLayout()
        CType(Me.PictureBoxColore1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBarra.SuspendLayout()
        Me.PanelLabels.SuspendLayout()
        CType(Me.SimC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PKM.SuspendLayout()
        Me.GBLight.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PCMY.SuspendLayout()
        Me.PNCS.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.POSTW.SuspendLayout()
        Me.PKMS4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.PLMS)
        Me.GBValori.Controls.Add(Me.ButtonCopyToClipboard)
        Me.GBValori.Controls.Add(Me.PLAB)
        Me.GBValori.Controls.Add(Me.PXYZ)
        Me.GBValori.Controls.Add(Me.Puv)
        Me.GBValori.Controls.Add(Me.GBPlanck)
        Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBValori.Location = New System.Drawing.Point(8, 8)
        Me.GBValori.Margin = New System.Windows.Forms.Padding(2)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Padding = New System.Windows.Forms.Padding(2)
        Me.GBValori.Size = New System.Drawing.Size(863, 177)
        Me.GBValori.TabIndex = 5
        Me.GBValori.TabStop = False
        Me.GBValori.Text = "Colour specification"
        '
        'PLMS
        '
        Me.PLMS.BackColor = System.Drawing.SystemColors.Control
        Me.PLMS.Controls.Add(Me.pendice19)
        Me.PLMS.Controls.Add(Me.pendice22)
        Me.PLMS.Controls.Add(Me.pendice20)
        Me.PLMS.Controls.Add(Me.pendice23)
        Me.PLMS.Controls.Add(Me.pendice21)
        Me.PLMS.Controls.Add(Me.pendice24)
        Me.PLMS.Controls.Add(Me.lblsc)
        Me.PLMS.Controls.Add(Me.lblmc)
        Me.PLMS.Controls.Add(Me.lbllc)
        Me.PLMS.Controls.Add(Me.lblS)
        Me.PLMS.Controls.Add(Me.lblM)
        Me.PLMS.Controls.Add(Me.lblL)
        Me.PLMS.Controls.Add(Me.lblscc)
        Me.PLMS.Controls.Add(Me.lblmcc)
        Me.PLMS.Controls.Add(Me.lbllcc)
        Me.PLMS.Controls.Add(Me.lblSf)
        Me.PLMS.Controls.Add(Me.lblMf)
        Me.PLMS.Controls.Add(Me.lblLf)
        Me.PLMS.Location = New System.Drawing.Point(428, 22)
        Me.PLMS.Margin = New System.Windows.Forms.Padding(2)
        Me.PLMS.Name = "PLMS"
        Me.PLMS.Size = New System.Drawing.Size(416, 64)
        Me.PLMS.TabIndex = 53
        Me.PLMS.Visible = False
        '
        'pendice19
        '
        Me.pendice19.AutoSize = True
        Me.pendice19.BackColor = System.Drawing.Color.Transparent
        Me.pendice19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice19.Location = New System.Drawing.Point(29, 22)
        Me.pendice19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice19.Name = "pendice19"
        Me.pendice19.Size = New System.Drawing.Size(32, 9)
        Me.pendice19.TabIndex = 93
        Me.pendice19.Text = "SDO,10"
        Me.pendice19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice19.Visible = False
        '
        'pendice22
        '
        Me.pendice22.AutoSize = True
        Me.pendice22.BackColor = System.Drawing.Color.Transparent
        Me.pendice22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice22.Location = New System.Drawing.Point(29, 50)
        Me.pendice22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice22.Name = "pendice22"
        Me.pendice22.Size = New System.Drawing.Size(32, 9)
        Me.pendice22.TabIndex = 94
        Me.pendice22.Text = "SDO,10"
        Me.pendice22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice22.Visible = False
        '
        'pendice20
        '
        Me.pendice20.AutoSize = True
        Me.pendice20.BackColor = System.Drawing.Color.Transparent
        Me.pendice20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice20.Location = New System.Drawing.Point(162, 22)
        Me.pendice20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice20.Name = "pendice20"
        Me.pendice20.Size = New System.Drawing.Size(32, 9)
        Me.pendice20.TabIndex = 91
        Me.pendice20.Text = "SDO,10"
        Me.pendice20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice20.Visible = False
        '
        'pendice23
        '
        Me.pendice23.AutoSize = True
        Me.pendice23.BackColor = System.Drawing.Color.Transparent
        Me.pendice23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice23.Location = New System.Drawing.Point(162, 50)
        Me.pendice23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice23.Name = "pendice23"
        Me.pendice23.Size = New System.Drawing.Size(32, 9)
        Me.pendice23.TabIndex = 92
        Me.pendice23.Text = "SDO,10"
        Me.pendice23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice23.Visible = False
        '
        'pendice21
        '
        Me.pendice21.AutoSize = True
        Me.pendice21.BackColor = System.Drawing.Color.Transparent
        Me.pendice21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice21.Location = New System.Drawing.Point(298, 22)
        Me.pendice21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice21.Name = "pendice21"
        Me.pendice21.Size = New System.Drawing.Size(32, 9)
        Me.pendice21.TabIndex = 89
        Me.pendice21.Text = "SDO,10"
        Me.pendice21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice21.Visible = False
        '
        'pendice24
        '
        Me.pendice24.AutoSize = True
        Me.pendice24.BackColor = System.Drawing.Color.Transparent
        Me.pendice24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice24.Location = New System.Drawing.Point(298, 50)
        Me.pendice24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice24.Name = "pendice24"
        Me.pendice24.Size = New System.Drawing.Size(32, 9)
        Me.pendice24.TabIndex = 90
        Me.pendice24.Text = "SDO,10"
        Me.pendice24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice24.Visible = False
        '
        'lblsc
        '
        Me.lblsc.Location = New System.Drawing.Point(334, 35)
        Me.lblsc.Margin = New System.Windows.Forms.Padding(2)
        Me.lblsc.Name = "lblsc"
        Me.lblsc.ReadOnly = True
        Me.lblsc.Size = New System.Drawing.Size(69, 24)
        Me.lblsc.TabIndex = 88
        Me.lblsc.Text = "0.00001"
        Me.lblsc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblmc
        '
        Me.lblmc.Location = New System.Drawing.Point(198, 35)
        Me.lblmc.Margin = New System.Windows.Forms.Padding(2)
        Me.lblmc.Name = "lblmc"
        Me.lblmc.ReadOnly = True
        Me.lblmc.Size = New System.Drawing.Size(69, 24)
        Me.lblmc.TabIndex = 87
        Me.lblmc.Text = "0.00001"
        Me.lblmc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbllc
        '
        Me.lbllc.Location = New System.Drawing.Point(65, 35)
        Me.lbllc.Margin = New System.Windows.Forms.Padding(2)
        Me.lbllc.Name = "lbllc"
        Me.lbllc.ReadOnly = True
        Me.lbllc.Size = New System.Drawing.Size(69, 24)
        Me.lbllc.TabIndex = 86
        Me.lbllc.Text = "0.00001"
        Me.lbllc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblS
        '
        Me.lblS.Location = New System.Drawing.Point(334, 7)
        Me.lblS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblS.Name = "lblS"
        Me.lblS.ReadOnly = True
        Me.lblS.Size = New System.Drawing.Size(69, 24)
        Me.lblS.TabIndex = 85
        Me.lblS.Text = "0.00001"
        Me.lblS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblM
        '
        Me.lblM.Location = New System.Drawing.Point(198, 7)
        Me.lblM.Margin = New System.Windows.Forms.Padding(2)
        Me.lblM.Name = "lblM"
        Me.lblM.ReadOnly = True
        Me.lblM.Size = New System.Drawing.Size(69, 24)
        Me.lblM.TabIndex = 84
        Me.lblM.Text = "0.00001"
        Me.lblM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblL
        '
        Me.lblL.Location = New System.Drawing.Point(65, 7)
        Me.lblL.Margin = New System.Windows.Forms.Padding(2)
        Me.lblL.Name = "lblL"
        Me.lblL.ReadOnly = True
        Me.lblL.Size = New System.Drawing.Size(69, 24)
        Me.lblL.TabIndex = 83
        Me.lblL.Text = "0.00001"
        Me.lblL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblscc
        '
        Me.lblscc.AutoSize = True
        Me.lblscc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblscc.Location = New System.Drawing.Point(282, 38)
        Me.lblscc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblscc.Name = "lblscc"
        Me.lblscc.Size = New System.Drawing.Size(16, 18)
        Me.lblscc.TabIndex = 47
        Me.lblscc.Text = "s"
        Me.lblscc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblmcc
        '
        Me.lblmcc.AutoSize = True
        Me.lblmcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmcc.Location = New System.Drawing.Point(143, 38)
        Me.lblmcc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblmcc.Name = "lblmcc"
        Me.lblmcc.Size = New System.Drawing.Size(21, 18)
        Me.lblmcc.TabIndex = 46
        Me.lblmcc.Text = "m"
        Me.lblmcc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbllcc
        '
        Me.lbllcc.AutoSize = True
        Me.lbllcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllcc.Location = New System.Drawing.Point(14, 38)
        Me.lbllcc.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbllcc.Name = "lbllcc"
        Me.lbllcc.Size = New System.Drawing.Size(11, 18)
        Me.lbllcc.TabIndex = 45
        Me.lbllcc.Text = "l"
        Me.lbllcc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSf
        '
        Me.lblSf.AutoSize = True
        Me.lblSf.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSf.Location = New System.Drawing.Point(282, 10)
        Me.lblSf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSf.Name = "lblSf"
        Me.lblSf.Size = New System.Drawing.Size(18, 18)
        Me.lblSf.TabIndex = 41
        Me.lblSf.Text = "S"
        Me.lblSf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMf
        '
        Me.lblMf.AutoSize = True
        Me.lblMf.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMf.Location = New System.Drawing.Point(143, 10)
        Me.lblMf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMf.Name = "lblMf"
        Me.lblMf.Size = New System.Drawing.Size(21, 18)
        Me.lblMf.TabIndex = 40
        Me.lblMf.Text = "M"
        Me.lblMf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLf
        '
        Me.lblLf.AutoSize = True
        Me.lblLf.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLf.Location = New System.Drawing.Point(14, 10)
        Me.lblLf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLf.Name = "lblLf"
        Me.lblLf.Size = New System.Drawing.Size(16, 18)
        Me.lblLf.TabIndex = 39
        Me.lblLf.Text = "L"
        Me.lblLf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonCopyToClipboard
        '
        Me.ButtonCopyToClipboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.ButtonCopyToClipboard.Location = New System.Drawing.Point(4, 149)
        Me.ButtonCopyToClipboard.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCopyToClipboard.Name = "ButtonCopyToClipboard"
        Me.ButtonCopyToClipboard.Size = New System.Drawing.Size(206, 24)
        Me.ButtonCopyToClipboard.TabIndex = 140
        Me.ButtonCopyToClipboard.Text = "Copy colour specification to clipboard"
        Me.ButtonCopyToClipboard.UseVisualStyleBackColor = True
        '
        'PLAB
        '
        Me.PLAB.BackColor = System.Drawing.SystemColors.Control
        Me.PLAB.Controls.Add(Me.pendice5)
        Me.PLAB.Controls.Add(Me.lblCuvstar)
        Me.PLAB.Controls.Add(Me.lblhuv)
        Me.PLAB.Controls.Add(Me.lblvstar)
        Me.PLAB.Controls.Add(Me.lblustar)
        Me.PLAB.Controls.Add(Me.lblCabstar)
        Me.PLAB.Controls.Add(Me.lblhab)
        Me.PLAB.Controls.Add(Me.lblbstar)
        Me.PLAB.Controls.Add(Me.lblastar)
        Me.PLAB.Controls.Add(Me.lblLstar)
        Me.PLAB.Controls.Add(Me.Label18)
        Me.PLAB.Controls.Add(Me.Label19)
        Me.PLAB.Controls.Add(Me.Label13)
        Me.PLAB.Controls.Add(Me.Label14)
        Me.PLAB.Controls.Add(Me.pendice9)
        Me.PLAB.Controls.Add(Me.pendice8)
        Me.PLAB.Controls.Add(Me.pendice7)
        Me.PLAB.Controls.Add(Me.pendice6)
        Me.PLAB.Controls.Add(Me.pendice4)
        Me.PLAB.Controls.Add(Me.pendice3)
        Me.PLAB.Controls.Add(Me.pendice2)
        Me.PLAB.Controls.Add(Me.pendice1)
        Me.PLAB.Controls.Add(Me.Label2)
        Me.PLAB.Controls.Add(Me.Label3)
        Me.PLAB.Controls.Add(Me.Label7)
        Me.PLAB.Controls.Add(Me.Label8)
        Me.PLAB.Controls.Add(Me.Label1)
        Me.PLAB.Location = New System.Drawing.Point(426, 22)
        Me.PLAB.Margin = New System.Windows.Forms.Padding(2)
        Me.PLAB.Name = "PLAB"
        Me.PLAB.Size = New System.Drawing.Size(430, 118)
        Me.PLAB.TabIndex = 52
        Me.PLAB.Visible = False
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.BackColor = System.Drawing.Color.Transparent
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.Location = New System.Drawing.Point(322, 50)
        Me.pendice5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(32, 9)
        Me.pendice5.TabIndex = 45
        Me.pendice5.Text = "SDO,10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
        '
        'lblCuvstar
        '
        Me.lblCuvstar.Location = New System.Drawing.Point(358, 91)
        Me.lblCuvstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCuvstar.Name = "lblCuvstar"
        Me.lblCuvstar.ReadOnly = True
        Me.lblCuvstar.Size = New System.Drawing.Size(69, 24)
        Me.lblCuvstar.TabIndex = 95
        Me.lblCuvstar.Text = "0.00001"
        Me.lblCuvstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblhuv
        '
        Me.lblhuv.Location = New System.Drawing.Point(206, 91)
        Me.lblhuv.Margin = New System.Windows.Forms.Padding(2)
        Me.lblhuv.Name = "lblhuv"
        Me.lblhuv.ReadOnly = True
        Me.lblhuv.Size = New System.Drawing.Size(69, 24)
        Me.lblhuv.TabIndex = 94
        Me.lblhuv.Text = "0.00001"
        Me.lblhuv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblvstar
        '
        Me.lblvstar.Location = New System.Drawing.Point(358, 63)
        Me.lblvstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblvstar.Name = "lblvstar"
        Me.lblvstar.ReadOnly = True
        Me.lblvstar.Size = New System.Drawing.Size(69, 24)
        Me.lblvstar.TabIndex = 93
        Me.lblvstar.Text = "0.00001"
        Me.lblvstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblustar
        '
        Me.lblustar.Location = New System.Drawing.Point(206, 63)
        Me.lblustar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblustar.Name = "lblustar"
        Me.lblustar.ReadOnly = True
        Me.lblustar.Size = New System.Drawing.Size(69, 24)
        Me.lblustar.TabIndex = 92
        Me.lblustar.Text = "0.00001"
        Me.lblustar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCabstar
        '
        Me.lblCabstar.Location = New System.Drawing.Point(358, 35)
        Me.lblCabstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCabstar.Name = "lblCabstar"
        Me.lblCabstar.ReadOnly = True
        Me.lblCabstar.Size = New System.Drawing.Size(69, 24)
        Me.lblCabstar.TabIndex = 91
        Me.lblCabstar.Text = "0.00001"
        Me.lblCabstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblhab
        '
        Me.lblhab.Location = New System.Drawing.Point(206, 35)
        Me.lblhab.Margin = New System.Windows.Forms.Padding(2)
        Me.lblhab.Name = "lblhab"
        Me.lblhab.ReadOnly = True
        Me.lblhab.Size = New System.Drawing.Size(69, 24)
        Me.lblhab.TabIndex = 90
        Me.lblhab.Text = "0.00001"
        Me.lblhab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblbstar
        '
        Me.lblbstar.Location = New System.Drawing.Point(358, 7)
        Me.lblbstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblbstar.Name = "lblbstar"
        Me.lblbstar.ReadOnly = True
        Me.lblbstar.Size = New System.Drawing.Size(69, 24)
        Me.lblbstar.TabIndex = 89
        Me.lblbstar.Text = "0.00001"
        Me.lblbstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblastar
        '
        Me.lblastar.Location = New System.Drawing.Point(206, 7)
        Me.lblastar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblastar.Name = "lblastar"
        Me.lblastar.ReadOnly = True
        Me.lblastar.Size = New System.Drawing.Size(69, 24)
        Me.lblastar.TabIndex = 88
        Me.lblastar.Text = "0.00001"
        Me.lblastar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLstar
        '
        Me.lblLstar.Location = New System.Drawing.Point(59, 7)
        Me.lblLstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblLstar.Name = "lblLstar"
        Me.lblLstar.ReadOnly = True
        Me.lblLstar.Size = New System.Drawing.Size(69, 24)
        Me.lblLstar.TabIndex = 87
        Me.lblLstar.Text = "0.00001"
        Me.lblLstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(285, 94)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 18)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Cuv*"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(142, 94)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 18)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "huv"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(285, 38)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 18)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Cab*"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(141, 38)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 18)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "hab"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pendice9
        '
        Me.pendice9.AutoSize = True
        Me.pendice9.BackColor = System.Drawing.Color.Transparent
        Me.pendice9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice9.Location = New System.Drawing.Point(322, 102)
        Me.pendice9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice9.Name = "pendice9"
        Me.pendice9.Size = New System.Drawing.Size(32, 9)
        Me.pendice9.TabIndex = 49
        Me.pendice9.Text = "SDO,10"
        Me.pendice9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice9.Visible = False
        '
        'pendice8
        '
        Me.pendice8.AutoSize = True
        Me.pendice8.BackColor = System.Drawing.Color.Transparent
        Me.pendice8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice8.Location = New System.Drawing.Point(170, 102)
        Me.pendice8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice8.Name = "pendice8"
        Me.pendice8.Size = New System.Drawing.Size(32, 9)
        Me.pendice8.TabIndex = 48
        Me.pendice8.Text = "SDO,10"
        Me.pendice8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice8.Visible = False
        '
        'pendice7
        '
        Me.pendice7.AutoSize = True
        Me.pendice7.BackColor = System.Drawing.Color.Transparent
        Me.pendice7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice7.Location = New System.Drawing.Point(322, 74)
        Me.pendice7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice7.Name = "pendice7"
        Me.pendice7.Size = New System.Drawing.Size(32, 9)
        Me.pendice7.TabIndex = 47
        Me.pendice7.Text = "SDO,10"
        Me.pendice7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice7.Visible = False
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.BackColor = System.Drawing.Color.Transparent
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.Location = New System.Drawing.Point(170, 74)
        Me.pendice6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(32, 9)
        Me.pendice6.TabIndex = 46
        Me.pendice6.Text = "SDO,10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.BackColor = System.Drawing.Color.Transparent
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.Location = New System.Drawing.Point(170, 50)
        Me.pendice4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(32, 9)
        Me.pendice4.TabIndex = 44
        Me.pendice4.Text = "SDO,10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.BackColor = System.Drawing.Color.Transparent
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(322, 22)
        Me.pendice3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(32, 9)
        Me.pendice3.TabIndex = 43
        Me.pendice3.Text = "SDO,10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.Transparent
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(170, 22)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(32, 9)
        Me.pendice2.TabIndex = 42
        Me.pendice2.Text = "SDO,10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.BackColor = System.Drawing.Color.Transparent
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(23, 22)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(32, 9)
        Me.pendice1.TabIndex = 41
        Me.pendice1.Text = "SDO,10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(150, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 18)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "a*"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(304, 10)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 18)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "b*"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(301, 66)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 18)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "v*"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(151, 66)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 18)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "u*"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 18)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "L*"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PXYZ
        '
        Me.PXYZ.BackColor = System.Drawing.SystemColors.Control
        Me.PXYZ.Controls.Add(Me.lblZt)
        Me.PXYZ.Controls.Add(Me.pendice12)
        Me.PXYZ.Controls.Add(Me.lblych)
        Me.PXYZ.Controls.Add(Me.lblxch)
        Me.PXYZ.Controls.Add(Me.lblXt)
        Me.PXYZ.Controls.Add(Me.lblYBig)
        Me.PXYZ.Controls.Add(Me.pendice14)
        Me.PXYZ.Controls.Add(Me.LblZl)
        Me.PXYZ.Controls.Add(Me.pendice13)
        Me.PXYZ.Controls.Add(Me.pendice11)
        Me.PXYZ.Controls.Add(Me.lblXl)
        Me.PXYZ.Controls.Add(Me.lblxpl)
        Me.PXYZ.Controls.Add(Me.lblypl)
        Me.PXYZ.Controls.Add(Me.pendice10)
        Me.PXYZ.Controls.Add(Me.lblYl)
        Me.PXYZ.Location = New System.Drawing.Point(4, 22)
        Me.PXYZ.Margin = New System.Windows.Forms.Padding(2)
        Me.PXYZ.Name = "PXYZ"
        Me.PXYZ.Size = New System.Drawing.Size(408, 65)
        Me.PXYZ.TabIndex = 50
        '
        'lblZt
        '
        Me.lblZt.Location = New System.Drawing.Point(334, 7)
        Me.lblZt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblZt.Name = "lblZt"
        Me.lblZt.ReadOnly = True
        Me.lblZt.Size = New System.Drawing.Size(69, 24)
        Me.lblZt.TabIndex = 57
        Me.lblZt.Text = "0.00001"
        Me.lblZt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice12
        '
        Me.pendice12.AutoSize = True
        Me.pendice12.BackColor = System.Drawing.Color.Transparent
        Me.pendice12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice12.Location = New System.Drawing.Point(298, 22)
        Me.pendice12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice12.Name = "pendice12"
        Me.pendice12.Size = New System.Drawing.Size(32, 9)
        Me.pendice12.TabIndex = 52
        Me.pendice12.Text = "SDO,10"
        Me.pendice12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice12.Visible = False
        '
        'lblych
        '
        Me.lblych.Location = New System.Drawing.Point(334, 35)
        Me.lblych.Margin = New System.Windows.Forms.Padding(2)
        Me.lblych.Name = "lblych"
        Me.lblych.ReadOnly = True
        Me.lblych.Size = New System.Drawing.Size(69, 24)
        Me.lblych.TabIndex = 59
        Me.lblych.Text = "0.00001"
        Me.lblych.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxch
        '
        Me.lblxch.Location = New System.Drawing.Point(198, 35)
        Me.lblxch.Margin = New System.Windows.Forms.Padding(2)
        Me.lblxch.Name = "lblxch"
        Me.lblxch.ReadOnly = True
        Me.lblxch.Size = New System.Drawing.Size(69, 24)
        Me.lblxch.TabIndex = 58
        Me.lblxch.Text = "0.00001"
        Me.lblxch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblXt
        '
        Me.lblXt.Location = New System.Drawing.Point(198, 7)
        Me.lblXt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblXt.Name = "lblXt"
        Me.lblXt.ReadOnly = True
        Me.lblXt.Size = New System.Drawing.Size(69, 24)
        Me.lblXt.TabIndex = 56
        Me.lblXt.Text = "0.00001"
        Me.lblXt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYBig
        '
        Me.lblYBig.Location = New System.Drawing.Point(65, 7)
        Me.lblYBig.Margin = New System.Windows.Forms.Padding(2)
        Me.lblYBig.Name = "lblYBig"
        Me.lblYBig.ReadOnly = True
        Me.lblYBig.Size = New System.Drawing.Size(69, 24)
        Me.lblYBig.TabIndex = 55
        Me.lblYBig.Text = "0.00001"
        Me.lblYBig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice14
        '
        Me.pendice14.AutoSize = True
        Me.pendice14.BackColor = System.Drawing.Color.Transparent
        Me.pendice14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice14.Location = New System.Drawing.Point(298, 50)
        Me.pendice14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice14.Name = "pendice14"
        Me.pendice14.Size = New System.Drawing.Size(32, 9)
        Me.pendice14.TabIndex = 54
        Me.pendice14.Text = "SDO,10"
        Me.pendice14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice14.Visible = False
        '
        'LblZl
        '
        Me.LblZl.AutoSize = True
        Me.LblZl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblZl.Location = New System.Drawing.Point(284, 10)
        Me.LblZl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblZl.Name = "LblZl"
        Me.LblZl.Size = New System.Drawing.Size(17, 18)
        Me.LblZl.TabIndex = 17
        Me.LblZl.Text = "Z"
        Me.LblZl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice13
        '
        Me.pendice13.AutoSize = True
        Me.pendice13.BackColor = System.Drawing.Color.Transparent
        Me.pendice13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice13.Location = New System.Drawing.Point(162, 50)
        Me.pendice13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice13.Name = "pendice13"
        Me.pendice13.Size = New System.Drawing.Size(32, 9)
        Me.pendice13.TabIndex = 53
        Me.pendice13.Text = "SDO,10"
        Me.pendice13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice13.Visible = False
        '
        'pendice11
        '
        Me.pendice11.AutoSize = True
        Me.pendice11.BackColor = System.Drawing.Color.Transparent
        Me.pendice11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice11.Location = New System.Drawing.Point(162, 22)
        Me.pendice11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice11.Name = "pendice11"
        Me.pendice11.Size = New System.Drawing.Size(32, 9)
        Me.pendice11.TabIndex = 51
        Me.pendice11.Text = "SDO,10"
        Me.pendice11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice11.Visible = False
        '
        'lblXl
        '
        Me.lblXl.AutoSize = True
        Me.lblXl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXl.Location = New System.Drawing.Point(146, 10)
        Me.lblXl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblXl.Name = "lblXl"
        Me.lblXl.Size = New System.Drawing.Size(18, 18)
        Me.lblXl.TabIndex = 16
        Me.lblXl.Text = "X"
        Me.lblXl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxpl
        '
        Me.lblxpl.AutoSize = True
        Me.lblxpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxpl.Location = New System.Drawing.Point(148, 38)
        Me.lblxpl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblxpl.Name = "lblxpl"
        Me.lblxpl.Size = New System.Drawing.Size(15, 18)
        Me.lblxpl.TabIndex = 21
        Me.lblxpl.Text = "x"
        Me.lblxpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblypl
        '
        Me.lblypl.AutoSize = True
        Me.lblypl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblypl.Location = New System.Drawing.Point(286, 38)
        Me.lblypl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblypl.Name = "lblypl"
        Me.lblypl.Size = New System.Drawing.Size(15, 18)
        Me.lblypl.TabIndex = 22
        Me.lblypl.Text = "y"
        Me.lblypl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice10
        '
        Me.pendice10.AutoSize = True
        Me.pendice10.BackColor = System.Drawing.Color.Transparent
        Me.pendice10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice10.Location = New System.Drawing.Point(29, 22)
        Me.pendice10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice10.Name = "pendice10"
        Me.pendice10.Size = New System.Drawing.Size(32, 9)
        Me.pendice10.TabIndex = 50
        Me.pendice10.Text = "SDO,10"
        Me.pendice10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice10.Visible = False
        '
        'lblYl
        '
        Me.lblYl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYl.Location = New System.Drawing.Point(10, 7)
        Me.lblYl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblYl.Name = "lblYl"
        Me.lblYl.Size = New System.Drawing.Size(24, 24)
        Me.lblYl.TabIndex = 15
        Me.lblYl.Text = "Y"
        Me.lblYl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puv
        '
        Me.Puv.BackColor = System.Drawing.SystemColors.Control
        Me.Puv.Controls.Add(Me.lblvap)
        Me.Puv.Controls.Add(Me.lbluap)
        Me.Puv.Controls.Add(Me.Pendice15)
        Me.Puv.Controls.Add(Me.Pendice16)
        Me.Puv.Controls.Add(Me.Label24)
        Me.Puv.Controls.Add(Me.Label25)
        Me.Puv.Location = New System.Drawing.Point(425, 139)
        Me.Puv.Margin = New System.Windows.Forms.Padding(2)
        Me.Puv.Name = "Puv"
        Me.Puv.Size = New System.Drawing.Size(431, 30)
        Me.Puv.TabIndex = 51
        Me.Puv.Visible = False
        '
        'lblvap
        '
        Me.lblvap.Location = New System.Drawing.Point(360, 3)
        Me.lblvap.Margin = New System.Windows.Forms.Padding(2)
        Me.lblvap.Name = "lblvap"
        Me.lblvap.ReadOnly = True
        Me.lblvap.Size = New System.Drawing.Size(69, 24)
        Me.lblvap.TabIndex = 77
        Me.lblvap.Text = "0.00001"
        Me.lblvap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbluap
        '
        Me.lbluap.Location = New System.Drawing.Point(207, 3)
        Me.lbluap.Margin = New System.Windows.Forms.Padding(2)
        Me.lbluap.Name = "lbluap"
        Me.lbluap.ReadOnly = True
        Me.lbluap.Size = New System.Drawing.Size(69, 24)
        Me.lbluap.TabIndex = 76
        Me.lbluap.Text = "0.00001"
        Me.lbluap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pendice15
        '
        Me.Pendice15.AutoSize = True
        Me.Pendice15.BackColor = System.Drawing.Color.Transparent
        Me.Pendice15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pendice15.Location = New System.Drawing.Point(171, 17)
        Me.Pendice15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Pendice15.Name = "Pendice15"
        Me.Pendice15.Size = New System.Drawing.Size(32, 9)
        Me.Pendice15.TabIndex = 75
        Me.Pendice15.Text = "SDO,10"
        Me.Pendice15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pendice15.Visible = False
        '
        'Pendice16
        '
        Me.Pendice16.AutoSize = True
        Me.Pendice16.BackColor = System.Drawing.Color.Transparent
        Me.Pendice16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pendice16.Location = New System.Drawing.Point(324, 17)
        Me.Pendice16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Pendice16.Name = "Pendice16"
        Me.Pendice16.Size = New System.Drawing.Size(32, 9)
        Me.Pendice16.TabIndex = 74
        Me.Pendice16.Text = "SDO,10"
        Me.Pendice16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Pendice16.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(306, 6)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 18)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "v'"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(151, 5)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 18)
        Me.Label25.TabIndex = 70
        Me.Label25.Text = "u'"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBPlanck
        '
        Me.GBPlanck.Controls.Add(Me.PanelTCsim)
        Me.GBPlanck.Controls.Add(Me.PanelTC)
        Me.GBPlanck.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBPlanck.Location = New System.Drawing.Point(4, 91)
        Me.GBPlanck.Margin = New System.Windows.Forms.Padding(2)
        Me.GBPlanck.Name = "GBPlanck"
        Me.GBPlanck.Padding = New System.Windows.Forms.Padding(2)
        Me.GBPlanck.Size = New System.Drawing.Size(251, 54)
        Me.GBPlanck.TabIndex = 105
        Me.GBPlanck.TabStop = False
        Me.GBPlanck.Text = "Correlated colour temperature"
        Me.GBPlanck.Visible = False
        '
        'PanelTCsim
        '
        Me.PanelTCsim.BackColor = System.Drawing.SystemColors.Control
        Me.PanelTCsim.Controls.Add(Me.Label34)
        Me.PanelTCsim.Controls.Add(Me.PictureBox1)
        Me.PanelTCsim.Location = New System.Drawing.Point(5, 19)
        Me.PanelTCsim.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelTCsim.Name = "PanelTCsim"
        Me.PanelTCsim.Size = New System.Drawing.Size(229, 29)
        Me.PanelTCsim.TabIndex = 132
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(29, 5)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(203, 18)
        Me.Label34.TabIndex = 75
        Me.Label34.Text = "Colour temperature undefined"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.CVC.My.Resources.Resources.W95MBX03
        Me.PictureBox1.Location = New System.Drawing.Point(6, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'PanelTC
        '
        Me.PanelTC.BackColor = System.Drawing.SystemColors.Control
        Me.PanelTC.Controls.Add(Me.lblTC)
        Me.PanelTC.Controls.Add(Me.Label32)
        Me.PanelTC.Location = New System.Drawing.Point(5, 18)
        Me.PanelTC.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelTC.Name = "PanelTC"
        Me.PanelTC.Size = New System.Drawing.Size(201, 32)
        Me.PanelTC.TabIndex = 51
        '
        'lblTC
        '
        Me.lblTC.Location = New System.Drawing.Point(45, 6)
        Me.lblTC.Margin = New System.Windows.Forms.Padding(2)
        Me.lblTC.Name = "lblTC"
        Me.lblTC.ReadOnly = True
        Me.lblTC.Size = New System.Drawing.Size(84, 24)
        Me.lblTC.TabIndex = 55
        Me.lblTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(14, 6)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(31, 16)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Tcp"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'POSA
        '
        Me.POSA.BackColor = System.Drawing.SystemColors.Control
        Me.POSA.Controls.Add(Me.lbljOSA)
        Me.POSA.Controls.Add(Me.lblgOSA)
        Me.POSA.Controls.Add(Me.lblLOSA)
        Me.POSA.Controls.Add(Me.Label4)
        Me.POSA.Controls.Add(Me.Label6)
        Me.POSA.Controls.Add(Me.Label12)
        Me.POSA.Location = New System.Drawing.Point(579, 197)
        Me.POSA.Margin = New System.Windows.Forms.Padding(2)
        Me.POSA.Name = "POSA"
        Me.POSA.Size = New System.Drawing.Size(328, 40)
        Me.POSA.TabIndex = 78
        Me.POSA.Visible = False
        '
        'lbljOSA
        '
        Me.lbljOSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljOSA.Location = New System.Drawing.Point(231, 5)
        Me.lbljOSA.Margin = New System.Windows.Forms.Padding(2)
        Me.lbljOSA.Name = "lbljOSA"
        Me.lbljOSA.ReadOnly = True
        Me.lbljOSA.Size = New System.Drawing.Size(69, 24)
        Me.lbljOSA.TabIndex = 57
        Me.lbljOSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblgOSA
        '
        Me.lblgOSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgOSA.Location = New System.Drawing.Point(129, 5)
        Me.lblgOSA.Margin = New System.Windows.Forms.Padding(2)
        Me.lblgOSA.Name = "lblgOSA"
        Me.lblgOSA.ReadOnly = True
        Me.lblgOSA.Size = New System.Drawing.Size(69, 24)
        Me.lblgOSA.TabIndex = 56
        Me.lblgOSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOSA
        '
        Me.lblLOSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSA.Location = New System.Drawing.Point(32, 6)
        Me.lblLOSA.Margin = New System.Windows.Forms.Padding(2)
        Me.lblLOSA.Name = "lblLOSA"
        Me.lblLOSA.ReadOnly = True
        Me.lblLOSA.Size = New System.Drawing.Size(69, 24)
        Me.lblLOSA.TabIndex = 55
        Me.lblLOSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 18)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "L"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(216, 12)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 18)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "j"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(109, 12)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 18)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "g"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PDIN
        '
        Me.PDIN.BackColor = System.Drawing.SystemColors.Control
        Me.PDIN.Controls.Add(Me.lblSaettigung)
        Me.PDIN.Controls.Add(Me.lblFarbton)
        Me.PDIN.Controls.Add(Me.lblDunkelstufe)
        Me.PDIN.Controls.Add(Me.Label5)
        Me.PDIN.Controls.Add(Me.Label11)
        Me.PDIN.Controls.Add(Me.Label21)
        Me.PDIN.Location = New System.Drawing.Point(579, 197)
        Me.PDIN.Margin = New System.Windows.Forms.Padding(2)
        Me.PDIN.Name = "PDIN"
        Me.PDIN.Size = New System.Drawing.Size(328, 40)
        Me.PDIN.TabIndex = 131
        Me.PDIN.Visible = False
        '
        'lblSaettigung
        '
        Me.lblSaettigung.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaettigung.Location = New System.Drawing.Point(231, 6)
        Me.lblSaettigung.Margin = New System.Windows.Forms.Padding(2)
        Me.lblSaettigung.Name = "lblSaettigung"
        Me.lblSaettigung.ReadOnly = True
        Me.lblSaettigung.Size = New System.Drawing.Size(69, 24)
        Me.lblSaettigung.TabIndex = 57
        Me.lblSaettigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFarbton
        '
        Me.lblFarbton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarbton.Location = New System.Drawing.Point(129, 6)
        Me.lblFarbton.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFarbton.Name = "lblFarbton"
        Me.lblFarbton.ReadOnly = True
        Me.lblFarbton.Size = New System.Drawing.Size(69, 24)
        Me.lblFarbton.TabIndex = 56
        Me.lblFarbton.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDunkelstufe
        '
        Me.lblDunkelstufe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDunkelstufe.Location = New System.Drawing.Point(32, 6)
        Me.lblDunkelstufe.Margin = New System.Windows.Forms.Padding(2)
        Me.lblDunkelstufe.Name = "lblDunkelstufe"
        Me.lblDunkelstufe.ReadOnly = True
        Me.lblDunkelstufe.Size = New System.Drawing.Size(69, 24)
        Me.lblDunkelstufe.TabIndex = 55
        Me.lblDunkelstufe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 18)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "D"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(211, 9)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 18)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "S"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(109, 9)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 18)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "T"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PMUNSELL
        '
        Me.PMUNSELL.BackColor = System.Drawing.SystemColors.Control
        Me.PMUNSELL.Controls.Add(Me.lblPatch)
        Me.PMUNSELL.Controls.Add(Me.Label23)
        Me.PMUNSELL.Location = New System.Drawing.Point(579, 197)
        Me.PMUNSELL.Margin = New System.Windows.Forms.Padding(2)
        Me.PMUNSELL.Name = "PMUNSELL"
        Me.PMUNSELL.Size = New System.Drawing.Size(328, 40)
        Me.PMUNSELL.TabIndex = 80
        Me.PMUNSELL.Visible = False
        '
        'lblPatch
        '
        Me.lblPatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblPatch.Location = New System.Drawing.Point(142, 5)
        Me.lblPatch.Margin = New System.Windows.Forms.Padding(2)
        Me.lblPatch.Name = "lblPatch"
        Me.lblPatch.ReadOnly = True
        Me.lblPatch.Size = New System.Drawing.Size(171, 24)
        Me.lblPatch.TabIndex = 55
        Me.lblPatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 6)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(133, 18)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Hue/Value/Chroma"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGrigio
        '
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(210, 5)
        Me.LabelGrigio.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(39, 22)
        Me.LabelGrigio.TabIndex = 15
        Me.LabelGrigio.Text = "33"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(81, 5)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 18)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(84, 28)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(840, 18)
        Me.ScrollBarGrigio.TabIndex = 13
        Me.ScrollBarGrigio.Value = 33
        '
        'PanelNero
        '
        Me.PanelNero.Controls.Add(Me.PictureBoxColore3)
        Me.PanelNero.Location = New System.Drawing.Point(92, 307)
        Me.PanelNero.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelNero.Name = "PanelNero"
        Me.PanelNero.Size = New System.Drawing.Size(280, 280)
        Me.PanelNero.TabIndex = 12
        '
        'PictureBoxColore3
        '
        Me.PictureBoxColore3.Location = New System.Drawing.Point(40, 40)
        Me.PictureBoxColore3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBoxColore3.Name = "PictureBoxColore3"
        Me.PictureBoxColore3.Size = New System.Drawing.Size(200, 200)
        Me.PictureBoxColore3.TabIndex = 0
        Me.PictureBoxColore3.TabStop = False
        '
        'PanelGrigio
        '
        Me.PanelGrigio.Controls.Add(Me.PictureBoxColore2)
        Me.PanelGrigio.Location = New System.Drawing.Point(372, 307)
        Me.PanelGrigio.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelGrigio.Name = "PanelGrigio"
        Me.PanelGrigio.Size = New System.Drawing.Size(280, 280)
        Me.PanelGrigio.TabIndex = 11
        '
        'PictureBoxColore2
        '
        Me.PictureBoxColore2.Location = New System.Drawing.Point(40, 40)
        Me.PictureBoxColore2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBoxColore2.Name = "PictureBoxColore2"
        Me.PictureBoxColore2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBoxColore2.TabIndex = 0
        Me.PictureBoxColore2.TabStop = False
        '
        'PanelBianco
        '
        Me.PanelBianco.Controls.Add(Me.PictureBoxColore1)
        Me.PanelBianco.Location = New System.Drawing.Point(652, 307)
        Me.PanelBianco.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelBianco.Name = "PanelBianco"
        Me.PanelBianco.Size = New System.Drawing.Size(280, 280)
        Me.PanelBianco.TabIndex = 16
        '
        'PictureBoxColore1
        '
        Me.PictureBoxColore1.Location = New System.Drawing.Point(40, 40)
        Me.PictureBoxColore1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBoxColore1.Name = "PictureBoxColore1"
        Me.PictureBoxColore1.Size = New System.Drawing.Size(200, 200)
        Me.PictureBoxColore1.TabIndex = 0
        Me.PictureBoxColore1.TabStop = False
        '
        'PanelBarra
        '
        Me.PanelBarra.Controls.Add(Me.LabelGrigio)
        Me.PanelBarra.Controls.Add(Me.Label15)
        Me.PanelBarra.Controls.Add(Me.ScrollBarGrigio)
        Me.PanelBarra.Location = New System.Drawing.Point(8, 253)
        Me.PanelBarra.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelBarra.Name = "PanelBarra"
        Me.PanelBarra.Size = New System.Drawing.Size(995, 50)
        Me.PanelBarra.TabIndex = 17
        '
        'ButtonDiagrammi
        '
        Me.ButtonDiagrammi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDiagrammi.Location = New System.Drawing.Point(875, 23)
        Me.ButtonDiagrammi.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonDiagrammi.Name = "ButtonDiagrammi"
        Me.ButtonDiagrammi.Size = New System.Drawing.Size(128, 48)
        Me.ButtonDiagrammi.TabIndex = 128
        Me.ButtonDiagrammi.Text = "Show Diagrams"
        Me.ButtonDiagrammi.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(955, 593)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 130
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'lblFC
        '
        Me.lblFC.AutoSize = True
        Me.lblFC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFC.Location = New System.Drawing.Point(26, 2)
        Me.lblFC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFC.Name = "lblFC"
        Me.lblFC.Size = New System.Drawing.Size(199, 18)
        Me.lblFC.TabIndex = 73
        Me.lblFC.Text = "Colour reproduced simulated"
        Me.lblFC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFC.Visible = False
        '
        'lblFS
        '
        Me.lblFS.AutoSize = True
        Me.lblFS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFS.Location = New System.Drawing.Point(251, 2)
        Me.lblFS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFS.Name = "lblFS"
        Me.lblFS.Size = New System.Drawing.Size(182, 18)
        Me.lblFS.TabIndex = 74
        Me.lblFS.Text = "Surround colour simulated"
        Me.lblFS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFS.Visible = False
        '
        'PanelLabels
        '
        Me.PanelLabels.Controls.Add(Me.SimC)
        Me.PanelLabels.Controls.Add(Me.SimS)
        Me.PanelLabels.Controls.Add(Me.lblFC)
        Me.PanelLabels.Controls.Add(Me.lblFS)
        Me.PanelLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelLabels.Location = New System.Drawing.Point(92, 597)
        Me.PanelLabels.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLabels.Name = "PanelLabels"
        Me.PanelLabels.Size = New System.Drawing.Size(457, 26)
        Me.PanelLabels.TabIndex = 76
        '
        'SimC
        '
        Me.SimC.Image = Global.CVC.My.Resources.Resources.W95MBX03
        Me.SimC.Location = New System.Drawing.Point(4, 2)
        Me.SimC.Margin = New System.Windows.Forms.Padding(2)
        Me.SimC.Name = "SimC"
        Me.SimC.Size = New System.Drawing.Size(18, 19)
        Me.SimC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimC.TabIndex = 72
        Me.SimC.TabStop = False
        Me.SimC.Visible = False
        '
        'SimS
        '
        Me.SimS.Image = Global.CVC.My.Resources.Resources.W95MBX03
        Me.SimS.Location = New System.Drawing.Point(229, 2)
        Me.SimS.Margin = New System.Windows.Forms.Padding(2)
        Me.SimS.Name = "SimS"
        Me.SimS.Size = New System.Drawing.Size(18, 19)
        Me.SimS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimS.TabIndex = 75
        Me.SimS.TabStop = False
        Me.SimS.Visible = False
        '
        'ButtonMRGB
        '
        Me.ButtonMRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMRGB.Location = New System.Drawing.Point(875, 75)
        Me.ButtonMRGB.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonMRGB.Name = "ButtonMRGB"
        Me.ButtonMRGB.Size = New System.Drawing.Size(128, 48)
        Me.ButtonMRGB.TabIndex = 127
        Me.ButtonMRGB.Text = "RGB Monitor Specification"
        Me.ButtonMRGB.UseVisualStyleBackColor = True
        '
        'ButtonWTI
        '
        Me.ButtonWTI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWTI.Location = New System.Drawing.Point(875, 127)
        Me.ButtonWTI.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonWTI.Name = "ButtonWTI"
        Me.ButtonWTI.Size = New System.Drawing.Size(128, 48)
        Me.ButtonWTI.TabIndex = 126
        Me.ButtonWTI.Text = "Show Whiteness and Tint Index"
        Me.ButtonWTI.UseVisualStyleBackColor = True
        Me.ButtonWTI.Visible = False
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(887, 593)
        Me.ButtonSave.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(64, 48)
        Me.ButtonSave.TabIndex = 129
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'PKM
        '
        Me.PKM.BackColor = System.Drawing.SystemColors.Control
        Me.PKM.Controls.Add(Me.lblI2Conc)
        Me.PKM.Controls.Add(Me.lblI1Conc)
        Me.PKM.Controls.Add(Me.lblI1Name)
        Me.PKM.Controls.Add(Me.lblI2Name)
        Me.PKM.Location = New System.Drawing.Point(579, 197)
        Me.PKM.Margin = New System.Windows.Forms.Padding(2)
        Me.PKM.Name = "PKM"
        Me.PKM.Size = New System.Drawing.Size(355, 40)
        Me.PKM.TabIndex = 102
        Me.PKM.Visible = False
        '
        'lblI2Conc
        '
        Me.lblI2Conc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Conc.Location = New System.Drawing.Point(278, 7)
        Me.lblI2Conc.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI2Conc.Name = "lblI2Conc"
        Me.lblI2Conc.ReadOnly = True
        Me.lblI2Conc.Size = New System.Drawing.Size(69, 24)
        Me.lblI2Conc.TabIndex = 56
        Me.lblI2Conc.Text = "two"
        Me.lblI2Conc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Conc
        '
        Me.lblI1Conc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Conc.Location = New System.Drawing.Point(96, 7)
        Me.lblI1Conc.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI1Conc.Name = "lblI1Conc"
        Me.lblI1Conc.ReadOnly = True
        Me.lblI1Conc.Size = New System.Drawing.Size(69, 24)
        Me.lblI1Conc.TabIndex = 55
        Me.lblI1Conc.Text = "one"
        Me.lblI1Conc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Name
        '
        Me.lblI1Name.AutoSize = True
        Me.lblI1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Name.Location = New System.Drawing.Point(9, 10)
        Me.lblI1Name.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI1Name.Name = "lblI1Name"
        Me.lblI1Name.Size = New System.Drawing.Size(83, 18)
        Me.lblI1Name.TabIndex = 15
        Me.lblI1Name.Text = "Ink1Ink1xxx"
        Me.lblI1Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2Name
        '
        Me.lblI2Name.AutoSize = True
        Me.lblI2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Name.Location = New System.Drawing.Point(191, 10)
        Me.lblI2Name.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI2Name.Name = "lblI2Name"
        Me.lblI2Name.Size = New System.Drawing.Size(83, 18)
        Me.lblI2Name.TabIndex = 16
        Me.lblI2Name.Text = "Ink2Ink2xxx"
        Me.lblI2Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBLight
        '
        Me.GBLight.Controls.Add(Me.Panel2)
        Me.GBLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLight.Location = New System.Drawing.Point(8, 189)
        Me.GBLight.Margin = New System.Windows.Forms.Padding(2)
        Me.GBLight.Name = "GBLight"
        Me.GBLight.Padding = New System.Windows.Forms.Padding(2)
        Me.GBLight.Size = New System.Drawing.Size(271, 60)
        Me.GBLight.TabIndex = 104
        Me.GBLight.TabStop = False
        Me.GBLight.Text = "Illuminant"
        Me.GBLight.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.pendice17)
        Me.Panel2.Controls.Add(Me.lblyN)
        Me.Panel2.Controls.Add(Me.pendice18)
        Me.Panel2.Controls.Add(Me.lblxls)
        Me.Panel2.Controls.Add(Me.lblyls)
        Me.Panel2.Controls.Add(Me.lblxN)
        Me.Panel2.Location = New System.Drawing.Point(4, 17)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(263, 32)
        Me.Panel2.TabIndex = 52
        '
        'pendice17
        '
        Me.pendice17.AutoSize = True
        Me.pendice17.BackColor = System.Drawing.Color.Transparent
        Me.pendice17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice17.Location = New System.Drawing.Point(13, 19)
        Me.pendice17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice17.Name = "pendice17"
        Me.pendice17.Size = New System.Drawing.Size(32, 9)
        Me.pendice17.TabIndex = 50
        Me.pendice17.Text = "SDO,10"
        Me.pendice17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice17.Visible = False
        '
        'lblyN
        '
        Me.lblyN.Location = New System.Drawing.Point(185, 6)
        Me.lblyN.Margin = New System.Windows.Forms.Padding(2)
        Me.lblyN.Name = "lblyN"
        Me.lblyN.ReadOnly = True
        Me.lblyN.Size = New System.Drawing.Size(69, 24)
        Me.lblyN.TabIndex = 56
        Me.lblyN.Text = "0.00001"
        Me.lblyN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice18
        '
        Me.pendice18.AutoSize = True
        Me.pendice18.BackColor = System.Drawing.Color.Transparent
        Me.pendice18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice18.Location = New System.Drawing.Point(149, 19)
        Me.pendice18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice18.Name = "pendice18"
        Me.pendice18.Size = New System.Drawing.Size(32, 9)
        Me.pendice18.TabIndex = 58
        Me.pendice18.Text = "SDO,10"
        Me.pendice18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice18.Visible = False
        '
        'lblxls
        '
        Me.lblxls.AutoSize = True
        Me.lblxls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxls.Location = New System.Drawing.Point(2, 8)
        Me.lblxls.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblxls.Name = "lblxls"
        Me.lblxls.Size = New System.Drawing.Size(15, 18)
        Me.lblxls.TabIndex = 15
        Me.lblxls.Text = "x"
        Me.lblxls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyls
        '
        Me.lblyls.AutoSize = True
        Me.lblyls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyls.Location = New System.Drawing.Point(137, 7)
        Me.lblyls.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblyls.Name = "lblyls"
        Me.lblyls.Size = New System.Drawing.Size(15, 18)
        Me.lblyls.TabIndex = 57
        Me.lblyls.Text = "y"
        Me.lblyls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxN
        '
        Me.lblxN.Location = New System.Drawing.Point(49, 6)
        Me.lblxN.Margin = New System.Windows.Forms.Padding(2)
        Me.lblxN.Name = "lblxN"
        Me.lblxN.ReadOnly = True
        Me.lblxN.Size = New System.Drawing.Size(69, 24)
        Me.lblxN.TabIndex = 55
        Me.lblxN.Text = "0.00001"
        Me.lblxN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PCMY
        '
        Me.PCMY.BackColor = System.Drawing.SystemColors.Control
        Me.PCMY.Controls.Add(Me.lblYellow)
        Me.PCMY.Controls.Add(Me.lblMagenta)
        Me.PCMY.Controls.Add(Me.lblCyan)
        Me.PCMY.Controls.Add(Me.Label16)
        Me.PCMY.Controls.Add(Me.Label17)
        Me.PCMY.Controls.Add(Me.Label20)
        Me.PCMY.Location = New System.Drawing.Point(579, 197)
        Me.PCMY.Margin = New System.Windows.Forms.Padding(2)
        Me.PCMY.Name = "PCMY"
        Me.PCMY.Size = New System.Drawing.Size(328, 40)
        Me.PCMY.TabIndex = 131
        Me.PCMY.Visible = False
        '
        'lblYellow
        '
        Me.lblYellow.BackColor = System.Drawing.Color.Yellow
        Me.lblYellow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYellow.Location = New System.Drawing.Point(231, 6)
        Me.lblYellow.Margin = New System.Windows.Forms.Padding(2)
        Me.lblYellow.Name = "lblYellow"
        Me.lblYellow.ReadOnly = True
        Me.lblYellow.Size = New System.Drawing.Size(69, 24)
        Me.lblYellow.TabIndex = 57
        Me.lblYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMagenta
        '
        Me.lblMagenta.BackColor = System.Drawing.Color.Magenta
        Me.lblMagenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMagenta.Location = New System.Drawing.Point(129, 6)
        Me.lblMagenta.Margin = New System.Windows.Forms.Padding(2)
        Me.lblMagenta.Name = "lblMagenta"
        Me.lblMagenta.ReadOnly = True
        Me.lblMagenta.Size = New System.Drawing.Size(69, 24)
        Me.lblMagenta.TabIndex = 56
        Me.lblMagenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCyan
        '
        Me.lblCyan.BackColor = System.Drawing.Color.Cyan
        Me.lblCyan.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCyan.Location = New System.Drawing.Point(32, 7)
        Me.lblCyan.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCyan.Name = "lblCyan"
        Me.lblCyan.ReadOnly = True
        Me.lblCyan.Size = New System.Drawing.Size(69, 24)
        Me.lblCyan.TabIndex = 55
        Me.lblCyan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(12, 12)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 18)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "C"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(211, 12)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 18)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Y"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(109, 12)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 18)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "M"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNCS
        '
        Me.PNCS.BackColor = System.Drawing.SystemColors.Control
        Me.PNCS.Controls.Add(Me.lblcNCS)
        Me.PNCS.Controls.Add(Me.lblsNCS)
        Me.PNCS.Controls.Add(Me.lblHNCS)
        Me.PNCS.Controls.Add(Me.Label35)
        Me.PNCS.Controls.Add(Me.Label36)
        Me.PNCS.Controls.Add(Me.Label37)
        Me.PNCS.Location = New System.Drawing.Point(579, 197)
        Me.PNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.PNCS.Name = "PNCS"
        Me.PNCS.Size = New System.Drawing.Size(328, 40)
        Me.PNCS.TabIndex = 132
        Me.PNCS.Visible = False
        '
        'lblcNCS
        '
        Me.lblcNCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcNCS.Location = New System.Drawing.Point(231, 4)
        Me.lblcNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblcNCS.Name = "lblcNCS"
        Me.lblcNCS.ReadOnly = True
        Me.lblcNCS.Size = New System.Drawing.Size(69, 24)
        Me.lblcNCS.TabIndex = 57
        Me.lblcNCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblsNCS
        '
        Me.lblsNCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsNCS.Location = New System.Drawing.Point(129, 4)
        Me.lblsNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblsNCS.Name = "lblsNCS"
        Me.lblsNCS.ReadOnly = True
        Me.lblsNCS.Size = New System.Drawing.Size(69, 24)
        Me.lblsNCS.TabIndex = 56
        Me.lblsNCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHNCS
        '
        Me.lblHNCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHNCS.Location = New System.Drawing.Point(33, 4)
        Me.lblHNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblHNCS.Name = "lblHNCS"
        Me.lblHNCS.ReadOnly = True
        Me.lblHNCS.Size = New System.Drawing.Size(69, 24)
        Me.lblHNCS.TabIndex = 55
        Me.lblHNCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label35.Location = New System.Drawing.Point(7, 7)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 19)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "F"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(211, 7)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 18)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "c"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(110, 7)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 18)
        Me.Label37.TabIndex = 16
        Me.Label37.Text = "s"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblyplanck)
        Me.Panel1.Controls.Add(Me.pendiceinut2)
        Me.Panel1.Controls.Add(Me.lblxplanck)
        Me.Panel1.Controls.Add(Me.pendiceinut1)
        Me.Panel1.Controls.Add(Me.lblxplPL)
        Me.Panel1.Controls.Add(Me.lblyplPL)
        Me.Panel1.Location = New System.Drawing.Point(955, 377)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(131, 72)
        Me.Panel1.TabIndex = 133
        Me.Panel1.Visible = False
        '
        'lblyplanck
        '
        Me.lblyplanck.Location = New System.Drawing.Point(52, 43)
        Me.lblyplanck.Margin = New System.Windows.Forms.Padding(2)
        Me.lblyplanck.Name = "lblyplanck"
        Me.lblyplanck.ReadOnly = True
        Me.lblyplanck.Size = New System.Drawing.Size(69, 21)
        Me.lblyplanck.TabIndex = 64
        Me.lblyplanck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblyplanck.Visible = False
        '
        'pendiceinut2
        '
        Me.pendiceinut2.AutoSize = True
        Me.pendiceinut2.BackColor = System.Drawing.Color.Transparent
        Me.pendiceinut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceinut2.Location = New System.Drawing.Point(40, 62)
        Me.pendiceinut2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendiceinut2.Name = "pendiceinut2"
        Me.pendiceinut2.Size = New System.Drawing.Size(13, 9)
        Me.pendiceinut2.TabIndex = 66
        Me.pendiceinut2.Text = "10"
        Me.pendiceinut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendiceinut2.Visible = False
        '
        'lblxplanck
        '
        Me.lblxplanck.Location = New System.Drawing.Point(52, 12)
        Me.lblxplanck.Margin = New System.Windows.Forms.Padding(2)
        Me.lblxplanck.Name = "lblxplanck"
        Me.lblxplanck.ReadOnly = True
        Me.lblxplanck.Size = New System.Drawing.Size(69, 21)
        Me.lblxplanck.TabIndex = 63
        Me.lblxplanck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblxplanck.Visible = False
        '
        'pendiceinut1
        '
        Me.pendiceinut1.AutoSize = True
        Me.pendiceinut1.BackColor = System.Drawing.Color.Transparent
        Me.pendiceinut1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceinut1.Location = New System.Drawing.Point(40, 33)
        Me.pendiceinut1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendiceinut1.Name = "pendiceinut1"
        Me.pendiceinut1.Size = New System.Drawing.Size(13, 9)
        Me.pendiceinut1.TabIndex = 62
        Me.pendiceinut1.Text = "10"
        Me.pendiceinut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendiceinut1.Visible = False
        '
        'lblxplPL
        '
        Me.lblxplPL.AutoSize = True
        Me.lblxplPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxplPL.Location = New System.Drawing.Point(29, 15)
        Me.lblxplPL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblxplPL.Name = "lblxplPL"
        Me.lblxplPL.Size = New System.Drawing.Size(15, 18)
        Me.lblxplPL.TabIndex = 61
        Me.lblxplPL.Text = "x"
        Me.lblxplPL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblxplPL.Visible = False
        '
        'lblyplPL
        '
        Me.lblyplPL.AutoSize = True
        Me.lblyplPL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyplPL.Location = New System.Drawing.Point(29, 46)
        Me.lblyplPL.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblyplPL.Name = "lblyplPL"
        Me.lblyplPL.Size = New System.Drawing.Size(15, 18)
        Me.lblyplPL.TabIndex = 65
        Me.lblyplPL.Text = "y"
        Me.lblyplPL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblyplPL.Visible = False
        '
        'POSTW
        '
        Me.POSTW.BackColor = System.Drawing.SystemColors.Control
        Me.POSTW.Controls.Add(Me.lblPatchName)
        Me.POSTW.Controls.Add(Me.lblHue)
        Me.POSTW.Controls.Add(Me.Label26)
        Me.POSTW.Controls.Add(Me.Label27)
        Me.POSTW.Location = New System.Drawing.Point(581, 198)
        Me.POSTW.Margin = New System.Windows.Forms.Padding(2)
        Me.POSTW.Name = "POSTW"
        Me.POSTW.Size = New System.Drawing.Size(328, 40)
        Me.POSTW.TabIndex = 139
        Me.POSTW.Visible = False
        '
        'lblPatchName
        '
        Me.lblPatchName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatchName.Location = New System.Drawing.Point(183, 6)
        Me.lblPatchName.Margin = New System.Windows.Forms.Padding(2)
        Me.lblPatchName.Name = "lblPatchName"
        Me.lblPatchName.ReadOnly = True
        Me.lblPatchName.Size = New System.Drawing.Size(69, 24)
        Me.lblPatchName.TabIndex = 56
        Me.lblPatchName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHue
        '
        Me.lblHue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHue.Location = New System.Drawing.Point(51, 6)
        Me.lblHue.Margin = New System.Windows.Forms.Padding(2)
        Me.lblHue.Name = "lblHue"
        Me.lblHue.ReadOnly = True
        Me.lblHue.Size = New System.Drawing.Size(69, 24)
        Me.lblHue.TabIndex = 55
        Me.lblHue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 9)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 18)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Hue"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(131, 9)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 18)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Name"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PKMS4
        '
        Me.PKMS4.BackColor = System.Drawing.SystemColors.Control
        Me.PKMS4.Controls.Add(Me.lblI4Conc4)
        Me.PKMS4.Controls.Add(Me.lblI3Conc4)
        Me.PKMS4.Controls.Add(Me.lblI4Name4)
        Me.PKMS4.Controls.Add(Me.lblI3Name4)
        Me.PKMS4.Controls.Add(Me.lblI2Conc4)
        Me.PKMS4.Controls.Add(Me.lblI1Conc4)
        Me.PKMS4.Controls.Add(Me.lblI1Name4)
        Me.PKMS4.Controls.Add(Me.lblI2Name4)
        Me.PKMS4.Location = New System.Drawing.Point(579, 188)
        Me.PKMS4.Margin = New System.Windows.Forms.Padding(2)
        Me.PKMS4.Name = "PKMS4"
        Me.PKMS4.Size = New System.Drawing.Size(355, 66)
        Me.PKMS4.TabIndex = 140
        Me.PKMS4.Visible = False
        '
        'lblI4Conc4
        '
        Me.lblI4Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI4Conc4.Location = New System.Drawing.Point(278, 38)
        Me.lblI4Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI4Conc4.Name = "lblI4Conc4"
        Me.lblI4Conc4.ReadOnly = True
        Me.lblI4Conc4.Size = New System.Drawing.Size(69, 24)
        Me.lblI4Conc4.TabIndex = 60
        Me.lblI4Conc4.Text = "four"
        Me.lblI4Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI3Conc4
        '
        Me.lblI3Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI3Conc4.Location = New System.Drawing.Point(96, 38)
        Me.lblI3Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI3Conc4.Name = "lblI3Conc4"
        Me.lblI3Conc4.ReadOnly = True
        Me.lblI3Conc4.Size = New System.Drawing.Size(69, 24)
        Me.lblI3Conc4.TabIndex = 59
        Me.lblI3Conc4.Text = "three"
        Me.lblI3Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI4Name4
        '
        Me.lblI4Name4.AutoSize = True
        Me.lblI4Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI4Name4.Location = New System.Drawing.Point(191, 41)
        Me.lblI4Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI4Name4.Name = "lblI4Name4"
        Me.lblI4Name4.Size = New System.Drawing.Size(83, 18)
        Me.lblI4Name4.TabIndex = 58
        Me.lblI4Name4.Text = "Ink4Ink4xxx"
        Me.lblI4Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI3Name4
        '
        Me.lblI3Name4.AutoSize = True
        Me.lblI3Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI3Name4.Location = New System.Drawing.Point(9, 41)
        Me.lblI3Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI3Name4.Name = "lblI3Name4"
        Me.lblI3Name4.Size = New System.Drawing.Size(83, 18)
        Me.lblI3Name4.TabIndex = 57
        Me.lblI3Name4.Text = "Ink3Ink3xxx"
        Me.lblI3Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2Conc4
        '
        Me.lblI2Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Conc4.Location = New System.Drawing.Point(278, 7)
        Me.lblI2Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI2Conc4.Name = "lblI2Conc4"
        Me.lblI2Conc4.ReadOnly = True
        Me.lblI2Conc4.Size = New System.Drawing.Size(69, 24)
        Me.lblI2Conc4.TabIndex = 56
        Me.lblI2Conc4.Text = "two"
        Me.lblI2Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Conc4
        '
        Me.lblI1Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Conc4.Location = New System.Drawing.Point(96, 7)
        Me.lblI1Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI1Conc4.Name = "lblI1Conc4"
        Me.lblI1Conc4.ReadOnly = True
        Me.lblI1Conc4.Size = New System.Drawing.Size(69, 24)
        Me.lblI1Conc4.TabIndex = 55
        Me.lblI1Conc4.Text = "one"
        Me.lblI1Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Name4
        '
        Me.lblI1Name4.AutoSize = True
        Me.lblI1Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Name4.Location = New System.Drawing.Point(9, 10)
        Me.lblI1Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI1Name4.Name = "lblI1Name4"
        Me.lblI1Name4.Size = New System.Drawing.Size(83, 18)
        Me.lblI1Name4.TabIndex = 15
        Me.lblI1Name4.Text = "Ink1Ink1xxx"
        Me.lblI1Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2Name4
        '
        Me.lblI2Name4.AutoSize = True
        Me.lblI2Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Name4.Location = New System.Drawing.Point(191, 10)
        Me.lblI2Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI2Name4.Name = "lblI2Name4"
        Me.lblI2Name4.Size = New System.Drawing.Size(83, 18)
        Me.lblI2Name4.TabIndex = 16
        Me.lblI2Name4.Text = "Ink2Ink2xxx"
        Me.lblI2Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1014, 652)
        Me.Controls.Add(Me.GBValori)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PMUNSELL)
        Me.Controls.Add(Me.PDIN)
        Me.Controls.Add(Me.POSA)
        Me.Controls.Add(Me.PCMY)
        Me.Controls.Add(Me.GBLight)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonWTI)
        Me.Controls.Add(Me.ButtonMRGB)
        Me.Controls.Add(Me.PanelLabels)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonDiagrammi)
        Me.Controls.Add(Me.PanelBarra)
        Me.Controls.Add(Me.PanelBianco)
        Me.Controls.Add(Me.PanelGrigio)
        Me.Controls.Add(Me.PanelNero)
        Me.Controls.Add(Me.PKMS4)
        Me.Controls.Add(Me.PKM)
        Me.Controls.Add(Me.PNCS)
        Me.Controls.Add(Me.POSTW)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "frmColor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colour"
        Me.GBValori.ResumeLayout(False)
        Me.PLMS.ResumeLayout(False)
        Me.PLMS.PerformLayout()
        Me.PLAB.ResumeLayout(False)
        Me.PLAB.PerformLayout()
        Me.PXYZ.ResumeLayout(False)
        Me.PXYZ.PerformLayout()
        Me.Puv.ResumeLayout(False)
        Me.Puv.PerformLayout()
        Me.GBPlanck.ResumeLayout(False)
        Me.PanelTCsim.ResumeLayout(False)
        Me.PanelTCsim.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTC.ResumeLayout(False)
        Me.PanelTC.PerformLayout()
        Me.POSA.ResumeLayout(False)
        Me.POSA.PerformLayout()
        Me.PDIN.ResumeLayout(False)
        Me.PDIN.PerformLayout()
        Me.PMUNSELL.ResumeLayout(False)
        Me.PMUNSELL.PerformLayout()
        Me.PanelNero.ResumeLayout(False)
        CType(Me.PictureBoxColore3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGrigio.ResumeLayout(False)
        CType(Me.PictureBoxColore2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBianco.ResumeLayout(False)
        CType(Me.PictureBoxColore1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBarra.ResumeLayout(False)
        Me.PanelBarra.PerformLayout()
        Me.PanelLabels.ResumeLayout(False)
        Me.PanelLabels.PerformLayout()
        CType(Me.SimC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PKM.ResumeLayout(False)
        Me.PKM.PerformLayout()
        Me.GBLight.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PCMY.ResumeLayout(False)
        Me.PCMY.PerformLayout()
        Me.PNCS.ResumeLayout(False)
        Me.PNCS.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.POSTW.ResumeLayout(False)
        Me.POSTW.PerformLayout()
        Me.PKMS4.ResumeLayout(False)
        Me.PKMS4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
