Partial Class frmDE
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GBValori = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblCIE76 = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblDEE = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblCIEDE00 = New System.Windows.Forms.TextBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.lblCIEDE00kC = New System.Windows.Forms.Label()
        Me.lblCIEDE00kL = New System.Windows.Forms.Label()
        Me.lblCIEDE00kH = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblCIE94 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblCIE94kL = New System.Windows.Forms.Label()
        Me.lblCIE94kH = New System.Windows.Forms.Label()
        Me.lblCIE94kC = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblCMC = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.lblCMCl = New System.Windows.Forms.Label()
        Me.lblCMCc = New System.Windows.Forms.Label()
        Me.PBSt = New System.Windows.Forms.PictureBox()
        Me.PBBc = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PLAB = New System.Windows.Forms.Panel()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.lblCabstarSt = New System.Windows.Forms.Label()
        Me.lblHabSt = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblbstarSt = New System.Windows.Forms.Label()
        Me.lblastarSt = New System.Windows.Forms.Label()
        Me.lblLstarSt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pendice9 = New System.Windows.Forms.Label()
        Me.pendice8 = New System.Windows.Forms.Label()
        Me.pendice7 = New System.Windows.Forms.Label()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.pendice10 = New System.Windows.Forms.Label()
        Me.lblYl = New System.Windows.Forms.Label()
        Me.lblychSt = New System.Windows.Forms.Label()
        Me.lblxchSt = New System.Windows.Forms.Label()
        Me.lblZtSt = New System.Windows.Forms.Label()
        Me.lblXtSt = New System.Windows.Forms.Label()
        Me.lblYbigSt = New System.Windows.Forms.Label()
        Me.lblxpl = New System.Windows.Forms.Label()
        Me.LblZl = New System.Windows.Forms.Label()
        Me.lblXl = New System.Windows.Forms.Label()
        Me.lblypl = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pendice12 = New System.Windows.Forms.Label()
        Me.pendice15 = New System.Windows.Forms.Label()
        Me.pendice14 = New System.Windows.Forms.Label()
        Me.pendice13 = New System.Windows.Forms.Label()
        Me.pendice11 = New System.Windows.Forms.Label()
        Me.lblCabstarBc = New System.Windows.Forms.Label()
        Me.lblHabBc = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblbstarBc = New System.Windows.Forms.Label()
        Me.lblastarBc = New System.Windows.Forms.Label()
        Me.lblLstarBc = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pendice19 = New System.Windows.Forms.Label()
        Me.pendice18 = New System.Windows.Forms.Label()
        Me.pendice16 = New System.Windows.Forms.Label()
        Me.pendice20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblychBc = New System.Windows.Forms.Label()
        Me.lblxchBc = New System.Windows.Forms.Label()
        Me.lblZtBc = New System.Windows.Forms.Label()
        Me.lblXtBc = New System.Windows.Forms.Label()
        Me.lblYbigBc = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pendice17 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pendice25 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblychD = New System.Windows.Forms.Label()
        Me.lblxchD = New System.Windows.Forms.Label()
        Me.lblZtD = New System.Windows.Forms.Label()
        Me.lblXtD = New System.Windows.Forms.Label()
        Me.lblYbigD = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.pendice24 = New System.Windows.Forms.Label()
        Me.pendice23 = New System.Windows.Forms.Label()
        Me.pendice22 = New System.Windows.Forms.Label()
        Me.pendice21 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblCabstarD = New System.Windows.Forms.Label()
        Me.lblHabD = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblbstarD = New System.Windows.Forms.Label()
        Me.lblastarD = New System.Windows.Forms.Label()
        Me.lblLstarD = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SimCSt = New System.Windows.Forms.PictureBox()
        Me.lblFCSt = New System.Windows.Forms.Label()
        Me.SimCBc = New System.Windows.Forms.PictureBox()
        Me.lblFCBc = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GBLight = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pendice31 = New System.Windows.Forms.Label()
        Me.lblyN = New System.Windows.Forms.TextBox()
        Me.pendice32 = New System.Windows.Forms.Label()
        Me.lblyls = New System.Windows.Forms.Label()
        Me.lblxN = New System.Windows.Forms.TextBox()
        Me.lblxls = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.PanelGrigio = New System.Windows.Forms.Panel()
        Me.PanelLabels = New System.Windows.Forms.Panel()
        Me.SimS = New System.Windows.Forms.PictureBox()
        Me.lblFS = New System.Windows.Forms.Label()
        Me.PanelBarra = New System.Windows.Forms.Panel()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.GBBackground = New System.Windows.Forms.GroupBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.LabelSeparation = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.SBSeparation = New System.Windows.Forms.HScrollBar()
        Me.RBVis = New System.Windows.Forms.RadioButton()
        Me.RBNonvis = New System.Windows.Forms.RadioButton()
        Me.PanelSeparation = New System.Windows.Forms.Panel()
        Me.GBValori.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PBSt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PLAB.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.SimCSt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimCBc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBLight.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelGrigio.SuspendLayout()
        Me.PanelLabels.SuspendLayout()
        CType(Me.SimS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBarra.SuspendLayout()
        Me.GBBackground.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.Panel10)
        Me.GBValori.Controls.Add(Me.Panel9)
        Me.GBValori.Controls.Add(Me.Panel8)
        Me.GBValori.Controls.Add(Me.Panel7)
        Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBValori.Location = New System.Drawing.Point(501, 253)
        Me.GBValori.Margin = New System.Windows.Forms.Padding(4)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Padding = New System.Windows.Forms.Padding(4)
        Me.GBValori.Size = New System.Drawing.Size(505, 225)
        Me.GBValori.TabIndex = 6
        Me.GBValori.TabStop = False
        Me.GBValori.Text = "ΔE"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.Controls.Add(Me.lblCIE76)
        Me.Panel10.Controls.Add(Me.lbl1)
        Me.Panel10.Controls.Add(Me.lblDEE)
        Me.Panel10.Controls.Add(Me.Label16)
        Me.Panel10.Location = New System.Drawing.Point(8, 25)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(302, 40)
        Me.Panel10.TabIndex = 59
        '
        'lblCIE76
        '
        Me.lblCIE76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCIE76.Location = New System.Drawing.Point(76, 6)
        Me.lblCIE76.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCIE76.Name = "lblCIE76"
        Me.lblCIE76.ReadOnly = True
        Me.lblCIE76.Size = New System.Drawing.Size(69, 24)
        Me.lblCIE76.TabIndex = 60
        Me.lblCIE76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(9, 9)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(52, 18)
        Me.lbl1.TabIndex = 29
        Me.lbl1.Text = "CIE 76"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDEE
        '
        Me.lblDEE.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDEE.ForeColor = System.Drawing.Color.Green
        Me.lblDEE.Location = New System.Drawing.Point(215, 6)
        Me.lblDEE.Margin = New System.Windows.Forms.Padding(4)
        Me.lblDEE.Name = "lblDEE"
        Me.lblDEE.ReadOnly = True
        Me.lblDEE.Size = New System.Drawing.Size(69, 24)
        Me.lblDEE.TabIndex = 7
        Me.lblDEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblDEE.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(168, 9)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 18)
        Me.Label16.TabIndex = 82
        Me.Label16.Text = "DEE"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Controls.Add(Me.Label34)
        Me.Panel9.Controls.Add(Me.Label35)
        Me.Panel9.Controls.Add(Me.Label40)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.lblCIEDE00)
        Me.Panel9.Controls.Add(Me.lbl5)
        Me.Panel9.Controls.Add(Me.lblCIEDE00kC)
        Me.Panel9.Controls.Add(Me.lblCIEDE00kL)
        Me.Panel9.Controls.Add(Me.lblCIEDE00kH)
        Me.Panel9.Location = New System.Drawing.Point(8, 173)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(484, 44)
        Me.Panel9.TabIndex = 62
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(390, 28)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(12, 12)
        Me.Label32.TabIndex = 65
        Me.Label32.Text = "H"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(278, 28)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(12, 12)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "C"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(171, 27)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 12)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "L"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(369, 10)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 18)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "k"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(261, 10)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 18)
        Me.Label40.TabIndex = 60
        Me.Label40.Text = "k"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(153, 10)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 18)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "k"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIEDE00
        '
        Me.lblCIEDE00.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCIEDE00.Location = New System.Drawing.Point(76, 10)
        Me.lblCIEDE00.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCIEDE00.Name = "lblCIEDE00"
        Me.lblCIEDE00.ReadOnly = True
        Me.lblCIEDE00.Size = New System.Drawing.Size(69, 24)
        Me.lblCIEDE00.TabIndex = 103
        Me.lblCIEDE00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(3, 11)
        Me.lbl5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(69, 18)
        Me.lbl5.TabIndex = 33
        Me.lbl5.Text = "CIEDE00"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIEDE00kC
        '
        Me.lblCIEDE00kC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCIEDE00kC.Location = New System.Drawing.Point(292, 10)
        Me.lblCIEDE00kC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCIEDE00kC.Name = "lblCIEDE00kC"
        Me.lblCIEDE00kC.Size = New System.Drawing.Size(69, 24)
        Me.lblCIEDE00kC.TabIndex = 68
        Me.lblCIEDE00kC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIEDE00kL
        '
        Me.lblCIEDE00kL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCIEDE00kL.Location = New System.Drawing.Point(184, 10)
        Me.lblCIEDE00kL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCIEDE00kL.Name = "lblCIEDE00kL"
        Me.lblCIEDE00kL.Size = New System.Drawing.Size(69, 24)
        Me.lblCIEDE00kL.TabIndex = 75
        Me.lblCIEDE00kL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIEDE00kH
        '
        Me.lblCIEDE00kH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCIEDE00kH.Location = New System.Drawing.Point(404, 10)
        Me.lblCIEDE00kH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCIEDE00kH.Name = "lblCIEDE00kH"
        Me.lblCIEDE00kH.Size = New System.Drawing.Size(69, 24)
        Me.lblCIEDE00kH.TabIndex = 76
        Me.lblCIEDE00kH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.Label22)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.lblCIE94)
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.lbl2)
        Me.Panel8.Controls.Add(Me.lblCIE94kL)
        Me.Panel8.Controls.Add(Me.lblCIE94kH)
        Me.Panel8.Controls.Add(Me.lblCIE94kC)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Location = New System.Drawing.Point(8, 121)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(484, 44)
        Me.Panel8.TabIndex = 61
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(278, 29)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 12)
        Me.Label22.TabIndex = 70
        Me.Label22.Text = "C"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(369, 11)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 18)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "k"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(261, 11)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 18)
        Me.Label29.TabIndex = 66
        Me.Label29.Text = "k"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIE94
        '
        Me.lblCIE94.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCIE94.Location = New System.Drawing.Point(76, 10)
        Me.lblCIE94.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCIE94.Name = "lblCIE94"
        Me.lblCIE94.ReadOnly = True
        Me.lblCIE94.Size = New System.Drawing.Size(69, 24)
        Me.lblCIE94.TabIndex = 102
        Me.lblCIE94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(171, 29)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 12)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "L"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(153, 11)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 18)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "k"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(9, 11)
        Me.lbl2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(52, 18)
        Me.lbl2.TabIndex = 30
        Me.lbl2.Text = "CIE 94"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIE94kL
        '
        Me.lblCIE94kL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCIE94kL.Location = New System.Drawing.Point(184, 8)
        Me.lblCIE94kL.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCIE94kL.Name = "lblCIE94kL"
        Me.lblCIE94kL.Size = New System.Drawing.Size(69, 24)
        Me.lblCIE94kL.TabIndex = 73
        Me.lblCIE94kL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIE94kH
        '
        Me.lblCIE94kH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCIE94kH.Location = New System.Drawing.Point(404, 8)
        Me.lblCIE94kH.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCIE94kH.Name = "lblCIE94kH"
        Me.lblCIE94kH.Size = New System.Drawing.Size(69, 24)
        Me.lblCIE94kH.TabIndex = 67
        Me.lblCIE94kH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCIE94kC
        '
        Me.lblCIE94kC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCIE94kC.Location = New System.Drawing.Point(292, 8)
        Me.lblCIE94kC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCIE94kC.Name = "lblCIE94kC"
        Me.lblCIE94kC.Size = New System.Drawing.Size(69, 24)
        Me.lblCIE94kC.TabIndex = 74
        Me.lblCIE94kC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(390, 29)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(12, 12)
        Me.Label19.TabIndex = 71
        Me.Label19.Text = "H"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.Controls.Add(Me.lblCMC)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Lbl4)
        Me.Panel7.Controls.Add(Me.lblCMCl)
        Me.Panel7.Controls.Add(Me.lblCMCc)
        Me.Panel7.Location = New System.Drawing.Point(8, 73)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(484, 40)
        Me.Panel7.TabIndex = 60
        '
        'lblCMC
        '
        Me.lblCMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCMC.Location = New System.Drawing.Point(76, 8)
        Me.lblCMC.Margin = New System.Windows.Forms.Padding(4)
        Me.lblCMC.Name = "lblCMC"
        Me.lblCMC.ReadOnly = True
        Me.lblCMC.Size = New System.Drawing.Size(69, 24)
        Me.lblCMC.TabIndex = 101
        Me.lblCMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(153, 9)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(11, 18)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "l"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(261, 9)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 18)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "c"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.Location = New System.Drawing.Point(9, 9)
        Me.Lbl4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(43, 18)
        Me.Lbl4.TabIndex = 32
        Me.Lbl4.Text = "CMC"
        Me.Lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCMCl
        '
        Me.lblCMCl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCMCl.Location = New System.Drawing.Point(184, 6)
        Me.lblCMCl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCMCl.Name = "lblCMCl"
        Me.lblCMCl.Size = New System.Drawing.Size(69, 24)
        Me.lblCMCl.TabIndex = 40
        Me.lblCMCl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCMCc
        '
        Me.lblCMCc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCMCc.Location = New System.Drawing.Point(292, 6)
        Me.lblCMCc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCMCc.Name = "lblCMCc"
        Me.lblCMCc.Size = New System.Drawing.Size(69, 24)
        Me.lblCMCc.TabIndex = 41
        Me.lblCMCc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBSt
        '
        Me.PBSt.Location = New System.Drawing.Point(54, 317)
        Me.PBSt.Margin = New System.Windows.Forms.Padding(4)
        Me.PBSt.Name = "PBSt"
        Me.PBSt.Size = New System.Drawing.Size(180, 180)
        Me.PBSt.TabIndex = 21
        Me.PBSt.TabStop = False
        '
        'PBBc
        '
        Me.PBBc.Location = New System.Drawing.Point(232, 317)
        Me.PBBc.Margin = New System.Windows.Forms.Padding(4)
        Me.PBBc.Name = "PBBc"
        Me.PBBc.Size = New System.Drawing.Size(180, 180)
        Me.PBBc.TabIndex = 22
        Me.PBBc.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label1.Location = New System.Drawing.Point(54, 255)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 30)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Standard"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(234, 255)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 30)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Batch"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PLAB)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(364, 232)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Standard"
        '
        'PLAB
        '
        Me.PLAB.BackColor = System.Drawing.SystemColors.Control
        Me.PLAB.Controls.Add(Me.pendice3)
        Me.PLAB.Controls.Add(Me.pendice5)
        Me.PLAB.Controls.Add(Me.pendice4)
        Me.PLAB.Controls.Add(Me.pendice2)
        Me.PLAB.Controls.Add(Me.pendice1)
        Me.PLAB.Controls.Add(Me.lblCabstarSt)
        Me.PLAB.Controls.Add(Me.lblHabSt)
        Me.PLAB.Controls.Add(Me.Label13)
        Me.PLAB.Controls.Add(Me.Label14)
        Me.PLAB.Controls.Add(Me.lblbstarSt)
        Me.PLAB.Controls.Add(Me.lblastarSt)
        Me.PLAB.Controls.Add(Me.lblLstarSt)
        Me.PLAB.Controls.Add(Me.Label3)
        Me.PLAB.Controls.Add(Me.Label4)
        Me.PLAB.Controls.Add(Me.Label5)
        Me.PLAB.Location = New System.Drawing.Point(4, 129)
        Me.PLAB.Margin = New System.Windows.Forms.Padding(4)
        Me.PLAB.Name = "PLAB"
        Me.PLAB.Size = New System.Drawing.Size(354, 92)
        Me.PLAB.TabIndex = 56
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.BackColor = System.Drawing.Color.Transparent
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(251, 30)
        Me.pendice3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(32, 9)
        Me.pendice3.TabIndex = 43
        Me.pendice3.Text = "SDO,10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.BackColor = System.Drawing.Color.Transparent
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.Location = New System.Drawing.Point(251, 70)
        Me.pendice5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(32, 9)
        Me.pendice5.TabIndex = 45
        Me.pendice5.Text = "SDO,10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.BackColor = System.Drawing.Color.Transparent
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.Location = New System.Drawing.Point(92, 68)
        Me.pendice4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(32, 9)
        Me.pendice4.TabIndex = 44
        Me.pendice4.Text = "SDO,10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.Transparent
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(132, 30)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.pendice1.Location = New System.Drawing.Point(14, 30)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(32, 9)
        Me.pendice1.TabIndex = 41
        Me.pendice1.Text = "SDO,10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'lblCabstarSt
        '
        Me.lblCabstarSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCabstarSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblCabstarSt.Location = New System.Drawing.Point(281, 50)
        Me.lblCabstarSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCabstarSt.Name = "lblCabstarSt"
        Me.lblCabstarSt.Size = New System.Drawing.Size(69, 21)
        Me.lblCabstarSt.TabIndex = 36
        Me.lblCabstarSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHabSt
        '
        Me.lblHabSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHabSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblHabSt.Location = New System.Drawing.Point(122, 50)
        Me.lblHabSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHabSt.Name = "lblHabSt"
        Me.lblHabSt.Size = New System.Drawing.Size(69, 21)
        Me.lblHabSt.TabIndex = 35
        Me.lblHabSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(216, 50)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.Label14.Location = New System.Drawing.Point(62, 50)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 18)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "hab"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblbstarSt
        '
        Me.lblbstarSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbstarSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblbstarSt.Location = New System.Drawing.Point(281, 10)
        Me.lblbstarSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblbstarSt.Name = "lblbstarSt"
        Me.lblbstarSt.Size = New System.Drawing.Size(69, 21)
        Me.lblbstarSt.TabIndex = 25
        Me.lblbstarSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblastarSt
        '
        Me.lblastarSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblastarSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblastarSt.Location = New System.Drawing.Point(162, 10)
        Me.lblastarSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblastarSt.Name = "lblastarSt"
        Me.lblastarSt.Size = New System.Drawing.Size(69, 21)
        Me.lblastarSt.TabIndex = 24
        Me.lblastarSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLstarSt
        '
        Me.lblLstarSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLstarSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblLstarSt.Location = New System.Drawing.Point(44, 10)
        Me.lblLstarSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLstarSt.Name = "lblLstarSt"
        Me.lblLstarSt.Size = New System.Drawing.Size(69, 21)
        Me.lblLstarSt.TabIndex = 23
        Me.lblLstarSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 10)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 18)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "b*"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(122, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 18)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "a*"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 10)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 18)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "L*"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.pendice9)
        Me.Panel1.Controls.Add(Me.pendice8)
        Me.Panel1.Controls.Add(Me.pendice7)
        Me.Panel1.Controls.Add(Me.pendice6)
        Me.Panel1.Controls.Add(Me.pendice10)
        Me.Panel1.Controls.Add(Me.lblYl)
        Me.Panel1.Controls.Add(Me.lblychSt)
        Me.Panel1.Controls.Add(Me.lblxchSt)
        Me.Panel1.Controls.Add(Me.lblZtSt)
        Me.Panel1.Controls.Add(Me.lblXtSt)
        Me.Panel1.Controls.Add(Me.lblYbigSt)
        Me.Panel1.Controls.Add(Me.lblxpl)
        Me.Panel1.Controls.Add(Me.LblZl)
        Me.Panel1.Controls.Add(Me.lblXl)
        Me.Panel1.Controls.Add(Me.lblypl)
        Me.Panel1.Location = New System.Drawing.Point(4, 31)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(354, 90)
        Me.Panel1.TabIndex = 55
        '
        'pendice9
        '
        Me.pendice9.AutoSize = True
        Me.pendice9.BackColor = System.Drawing.Color.Transparent
        Me.pendice9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice9.Location = New System.Drawing.Point(132, 70)
        Me.pendice9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice9.Name = "pendice9"
        Me.pendice9.Size = New System.Drawing.Size(32, 9)
        Me.pendice9.TabIndex = 53
        Me.pendice9.Text = "SDO,10"
        Me.pendice9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice9.Visible = False
        '
        'pendice8
        '
        Me.pendice8.AutoSize = True
        Me.pendice8.BackColor = System.Drawing.Color.Transparent
        Me.pendice8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice8.Location = New System.Drawing.Point(251, 30)
        Me.pendice8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice8.Name = "pendice8"
        Me.pendice8.Size = New System.Drawing.Size(32, 9)
        Me.pendice8.TabIndex = 52
        Me.pendice8.Text = "SDO,10"
        Me.pendice8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice8.Visible = False
        '
        'pendice7
        '
        Me.pendice7.AutoSize = True
        Me.pendice7.BackColor = System.Drawing.Color.Transparent
        Me.pendice7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice7.Location = New System.Drawing.Point(132, 30)
        Me.pendice7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice7.Name = "pendice7"
        Me.pendice7.Size = New System.Drawing.Size(32, 9)
        Me.pendice7.TabIndex = 51
        Me.pendice7.Text = "SDO,10"
        Me.pendice7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice7.Visible = False
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.BackColor = System.Drawing.Color.Transparent
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.Location = New System.Drawing.Point(14, 30)
        Me.pendice6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(32, 9)
        Me.pendice6.TabIndex = 50
        Me.pendice6.Text = "SDO,10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'pendice10
        '
        Me.pendice10.AutoSize = True
        Me.pendice10.BackColor = System.Drawing.Color.Transparent
        Me.pendice10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice10.Location = New System.Drawing.Point(251, 70)
        Me.pendice10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice10.Name = "pendice10"
        Me.pendice10.Size = New System.Drawing.Size(32, 9)
        Me.pendice10.TabIndex = 54
        Me.pendice10.Text = "SDO,10"
        Me.pendice10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice10.Visible = False
        '
        'lblYl
        '
        Me.lblYl.AutoSize = True
        Me.lblYl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYl.Location = New System.Drawing.Point(4, 10)
        Me.lblYl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblYl.Name = "lblYl"
        Me.lblYl.Size = New System.Drawing.Size(17, 18)
        Me.lblYl.TabIndex = 15
        Me.lblYl.Text = "Y"
        Me.lblYl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblychSt
        '
        Me.lblychSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblychSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblychSt.Location = New System.Drawing.Point(281, 50)
        Me.lblychSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblychSt.Name = "lblychSt"
        Me.lblychSt.Size = New System.Drawing.Size(69, 21)
        Me.lblychSt.TabIndex = 32
        Me.lblychSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxchSt
        '
        Me.lblxchSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblxchSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblxchSt.Location = New System.Drawing.Point(162, 50)
        Me.lblxchSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxchSt.Name = "lblxchSt"
        Me.lblxchSt.Size = New System.Drawing.Size(69, 21)
        Me.lblxchSt.TabIndex = 31
        Me.lblxchSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZtSt
        '
        Me.lblZtSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZtSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblZtSt.Location = New System.Drawing.Point(281, 10)
        Me.lblZtSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZtSt.Name = "lblZtSt"
        Me.lblZtSt.Size = New System.Drawing.Size(69, 21)
        Me.lblZtSt.TabIndex = 30
        Me.lblZtSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXtSt
        '
        Me.lblXtSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblXtSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblXtSt.Location = New System.Drawing.Point(162, 10)
        Me.lblXtSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblXtSt.Name = "lblXtSt"
        Me.lblXtSt.Size = New System.Drawing.Size(69, 21)
        Me.lblXtSt.TabIndex = 29
        Me.lblXtSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYbigSt
        '
        Me.lblYbigSt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYbigSt.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.lblYbigSt.Location = New System.Drawing.Point(44, 10)
        Me.lblYbigSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblYbigSt.Name = "lblYbigSt"
        Me.lblYbigSt.Size = New System.Drawing.Size(69, 21)
        Me.lblYbigSt.TabIndex = 28
        Me.lblYbigSt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxpl
        '
        Me.lblxpl.AutoSize = True
        Me.lblxpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxpl.Location = New System.Drawing.Point(122, 50)
        Me.lblxpl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxpl.Name = "lblxpl"
        Me.lblxpl.Size = New System.Drawing.Size(15, 18)
        Me.lblxpl.TabIndex = 21
        Me.lblxpl.Text = "x"
        Me.lblxpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblZl
        '
        Me.LblZl.AutoSize = True
        Me.LblZl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblZl.Location = New System.Drawing.Point(241, 10)
        Me.LblZl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblZl.Name = "LblZl"
        Me.LblZl.Size = New System.Drawing.Size(17, 18)
        Me.LblZl.TabIndex = 17
        Me.LblZl.Text = "Z"
        Me.LblZl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXl
        '
        Me.lblXl.AutoSize = True
        Me.lblXl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXl.Location = New System.Drawing.Point(122, 10)
        Me.lblXl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblXl.Name = "lblXl"
        Me.lblXl.Size = New System.Drawing.Size(18, 18)
        Me.lblXl.TabIndex = 16
        Me.lblXl.Text = "X"
        Me.lblXl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblypl
        '
        Me.lblypl.AutoSize = True
        Me.lblypl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblypl.Location = New System.Drawing.Point(241, 50)
        Me.lblypl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblypl.Name = "lblypl"
        Me.lblypl.Size = New System.Drawing.Size(15, 18)
        Me.lblypl.TabIndex = 22
        Me.lblypl.Text = "y"
        Me.lblypl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(378, 13)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(364, 232)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Batch"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.pendice12)
        Me.Panel2.Controls.Add(Me.pendice15)
        Me.Panel2.Controls.Add(Me.pendice14)
        Me.Panel2.Controls.Add(Me.pendice13)
        Me.Panel2.Controls.Add(Me.pendice11)
        Me.Panel2.Controls.Add(Me.lblCabstarBc)
        Me.Panel2.Controls.Add(Me.lblHabBc)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lblbstarBc)
        Me.Panel2.Controls.Add(Me.lblastarBc)
        Me.Panel2.Controls.Add(Me.lblLstarBc)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(4, 129)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(354, 92)
        Me.Panel2.TabIndex = 56
        '
        'pendice12
        '
        Me.pendice12.AutoSize = True
        Me.pendice12.BackColor = System.Drawing.Color.Transparent
        Me.pendice12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice12.Location = New System.Drawing.Point(132, 30)
        Me.pendice12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice12.Name = "pendice12"
        Me.pendice12.Size = New System.Drawing.Size(32, 9)
        Me.pendice12.TabIndex = 42
        Me.pendice12.Text = "SDO,10"
        Me.pendice12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice12.Visible = False
        '
        'pendice15
        '
        Me.pendice15.AutoSize = True
        Me.pendice15.BackColor = System.Drawing.Color.Transparent
        Me.pendice15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice15.Location = New System.Drawing.Point(251, 70)
        Me.pendice15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice15.Name = "pendice15"
        Me.pendice15.Size = New System.Drawing.Size(32, 9)
        Me.pendice15.TabIndex = 45
        Me.pendice15.Text = "SDO,10"
        Me.pendice15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice15.Visible = False
        '
        'pendice14
        '
        Me.pendice14.AutoSize = True
        Me.pendice14.BackColor = System.Drawing.Color.Transparent
        Me.pendice14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice14.Location = New System.Drawing.Point(92, 70)
        Me.pendice14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice14.Name = "pendice14"
        Me.pendice14.Size = New System.Drawing.Size(32, 9)
        Me.pendice14.TabIndex = 44
        Me.pendice14.Text = "SDO,10"
        Me.pendice14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice14.Visible = False
        '
        'pendice13
        '
        Me.pendice13.AutoSize = True
        Me.pendice13.BackColor = System.Drawing.Color.Transparent
        Me.pendice13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice13.Location = New System.Drawing.Point(251, 30)
        Me.pendice13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice13.Name = "pendice13"
        Me.pendice13.Size = New System.Drawing.Size(32, 9)
        Me.pendice13.TabIndex = 43
        Me.pendice13.Text = "SDO,10"
        Me.pendice13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice13.Visible = False
        '
        'pendice11
        '
        Me.pendice11.AutoSize = True
        Me.pendice11.BackColor = System.Drawing.Color.Transparent
        Me.pendice11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice11.Location = New System.Drawing.Point(14, 30)
        Me.pendice11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice11.Name = "pendice11"
        Me.pendice11.Size = New System.Drawing.Size(32, 9)
        Me.pendice11.TabIndex = 41
        Me.pendice11.Text = "SDO,10"
        Me.pendice11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice11.Visible = False
        '
        'lblCabstarBc
        '
        Me.lblCabstarBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCabstarBc.ForeColor = System.Drawing.Color.Red
        Me.lblCabstarBc.Location = New System.Drawing.Point(281, 50)
        Me.lblCabstarBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCabstarBc.Name = "lblCabstarBc"
        Me.lblCabstarBc.Size = New System.Drawing.Size(69, 21)
        Me.lblCabstarBc.TabIndex = 36
        Me.lblCabstarBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHabBc
        '
        Me.lblHabBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHabBc.ForeColor = System.Drawing.Color.Red
        Me.lblHabBc.Location = New System.Drawing.Point(122, 50)
        Me.lblHabBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHabBc.Name = "lblHabBc"
        Me.lblHabBc.Size = New System.Drawing.Size(69, 21)
        Me.lblHabBc.TabIndex = 35
        Me.lblHabBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(216, 50)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 18)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Cab*"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(62, 51)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "hab"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblbstarBc
        '
        Me.lblbstarBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbstarBc.ForeColor = System.Drawing.Color.Red
        Me.lblbstarBc.Location = New System.Drawing.Point(281, 10)
        Me.lblbstarBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblbstarBc.Name = "lblbstarBc"
        Me.lblbstarBc.Size = New System.Drawing.Size(69, 21)
        Me.lblbstarBc.TabIndex = 25
        Me.lblbstarBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblastarBc
        '
        Me.lblastarBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblastarBc.ForeColor = System.Drawing.Color.Red
        Me.lblastarBc.Location = New System.Drawing.Point(162, 10)
        Me.lblastarBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblastarBc.Name = "lblastarBc"
        Me.lblastarBc.Size = New System.Drawing.Size(69, 21)
        Me.lblastarBc.TabIndex = 24
        Me.lblastarBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLstarBc
        '
        Me.lblLstarBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLstarBc.ForeColor = System.Drawing.Color.Red
        Me.lblLstarBc.Location = New System.Drawing.Point(44, 10)
        Me.lblLstarBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLstarBc.Name = "lblLstarBc"
        Me.lblLstarBc.Size = New System.Drawing.Size(69, 21)
        Me.lblLstarBc.TabIndex = 23
        Me.lblLstarBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(241, 10)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 18)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "b*"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(122, 10)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 18)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "a*"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 10)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 18)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "L*"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.pendice19)
        Me.Panel3.Controls.Add(Me.pendice18)
        Me.Panel3.Controls.Add(Me.pendice16)
        Me.Panel3.Controls.Add(Me.pendice20)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.lblychBc)
        Me.Panel3.Controls.Add(Me.lblxchBc)
        Me.Panel3.Controls.Add(Me.lblZtBc)
        Me.Panel3.Controls.Add(Me.lblXtBc)
        Me.Panel3.Controls.Add(Me.lblYbigBc)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.pendice17)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Location = New System.Drawing.Point(4, 31)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(354, 90)
        Me.Panel3.TabIndex = 55
        '
        'pendice19
        '
        Me.pendice19.AutoSize = True
        Me.pendice19.BackColor = System.Drawing.Color.Transparent
        Me.pendice19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice19.Location = New System.Drawing.Point(132, 70)
        Me.pendice19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice19.Name = "pendice19"
        Me.pendice19.Size = New System.Drawing.Size(32, 9)
        Me.pendice19.TabIndex = 53
        Me.pendice19.Text = "SDO,10"
        Me.pendice19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice19.Visible = False
        '
        'pendice18
        '
        Me.pendice18.AutoSize = True
        Me.pendice18.BackColor = System.Drawing.Color.Transparent
        Me.pendice18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice18.Location = New System.Drawing.Point(251, 30)
        Me.pendice18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice18.Name = "pendice18"
        Me.pendice18.Size = New System.Drawing.Size(32, 9)
        Me.pendice18.TabIndex = 52
        Me.pendice18.Text = "SDO,10"
        Me.pendice18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice18.Visible = False
        '
        'pendice16
        '
        Me.pendice16.AutoSize = True
        Me.pendice16.BackColor = System.Drawing.Color.Transparent
        Me.pendice16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice16.Location = New System.Drawing.Point(14, 30)
        Me.pendice16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice16.Name = "pendice16"
        Me.pendice16.Size = New System.Drawing.Size(32, 9)
        Me.pendice16.TabIndex = 50
        Me.pendice16.Text = "SDO,10"
        Me.pendice16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice16.Visible = False
        '
        'pendice20
        '
        Me.pendice20.AutoSize = True
        Me.pendice20.BackColor = System.Drawing.Color.Transparent
        Me.pendice20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice20.Location = New System.Drawing.Point(251, 70)
        Me.pendice20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice20.Name = "pendice20"
        Me.pendice20.Size = New System.Drawing.Size(32, 9)
        Me.pendice20.TabIndex = 54
        Me.pendice20.Text = "SDO,10"
        Me.pendice20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice20.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(4, 10)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 18)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Y"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblychBc
        '
        Me.lblychBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblychBc.ForeColor = System.Drawing.Color.Red
        Me.lblychBc.Location = New System.Drawing.Point(281, 50)
        Me.lblychBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblychBc.Name = "lblychBc"
        Me.lblychBc.Size = New System.Drawing.Size(69, 21)
        Me.lblychBc.TabIndex = 32
        Me.lblychBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxchBc
        '
        Me.lblxchBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblxchBc.ForeColor = System.Drawing.Color.Red
        Me.lblxchBc.Location = New System.Drawing.Point(162, 50)
        Me.lblxchBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxchBc.Name = "lblxchBc"
        Me.lblxchBc.Size = New System.Drawing.Size(69, 21)
        Me.lblxchBc.TabIndex = 31
        Me.lblxchBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZtBc
        '
        Me.lblZtBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZtBc.ForeColor = System.Drawing.Color.Red
        Me.lblZtBc.Location = New System.Drawing.Point(281, 10)
        Me.lblZtBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZtBc.Name = "lblZtBc"
        Me.lblZtBc.Size = New System.Drawing.Size(69, 21)
        Me.lblZtBc.TabIndex = 30
        Me.lblZtBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXtBc
        '
        Me.lblXtBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblXtBc.ForeColor = System.Drawing.Color.Red
        Me.lblXtBc.Location = New System.Drawing.Point(162, 10)
        Me.lblXtBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblXtBc.Name = "lblXtBc"
        Me.lblXtBc.Size = New System.Drawing.Size(69, 21)
        Me.lblXtBc.TabIndex = 29
        Me.lblXtBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYbigBc
        '
        Me.lblYbigBc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYbigBc.ForeColor = System.Drawing.Color.Red
        Me.lblYbigBc.Location = New System.Drawing.Point(44, 10)
        Me.lblYbigBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblYbigBc.Name = "lblYbigBc"
        Me.lblYbigBc.Size = New System.Drawing.Size(69, 21)
        Me.lblYbigBc.TabIndex = 28
        Me.lblYbigBc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(122, 50)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 18)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "x"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(241, 10)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 18)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "Z"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice17
        '
        Me.pendice17.AutoSize = True
        Me.pendice17.BackColor = System.Drawing.Color.Transparent
        Me.pendice17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice17.Location = New System.Drawing.Point(132, 30)
        Me.pendice17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice17.Name = "pendice17"
        Me.pendice17.Size = New System.Drawing.Size(32, 9)
        Me.pendice17.TabIndex = 51
        Me.pendice17.Text = "SDO,10"
        Me.pendice17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice17.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(122, 10)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(18, 18)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "X"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(241, 50)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 18)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "y"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(16, 571)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(396, 196)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.pendice25)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.lblychD)
        Me.Panel5.Controls.Add(Me.lblxchD)
        Me.Panel5.Controls.Add(Me.lblZtD)
        Me.Panel5.Controls.Add(Me.lblXtD)
        Me.Panel5.Controls.Add(Me.lblYbigD)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.pendice24)
        Me.Panel5.Controls.Add(Me.pendice23)
        Me.Panel5.Controls.Add(Me.pendice22)
        Me.Panel5.Controls.Add(Me.pendice21)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Location = New System.Drawing.Point(8, 19)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(376, 85)
        Me.Panel5.TabIndex = 55
        '
        'pendice25
        '
        Me.pendice25.BackColor = System.Drawing.Color.Transparent
        Me.pendice25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice25.Location = New System.Drawing.Point(265, 70)
        Me.pendice25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice25.Name = "pendice25"
        Me.pendice25.Size = New System.Drawing.Size(20, 10)
        Me.pendice25.TabIndex = 54
        Me.pendice25.Text = "10"
        Me.pendice25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice25.Visible = False
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 10)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 20)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "ΔY"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblychD
        '
        Me.lblychD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblychD.Location = New System.Drawing.Point(285, 50)
        Me.lblychD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblychD.Name = "lblychD"
        Me.lblychD.Size = New System.Drawing.Size(69, 21)
        Me.lblychD.TabIndex = 32
        Me.lblychD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxchD
        '
        Me.lblxchD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblxchD.Location = New System.Drawing.Point(166, 50)
        Me.lblxchD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxchD.Name = "lblxchD"
        Me.lblxchD.Size = New System.Drawing.Size(69, 21)
        Me.lblxchD.TabIndex = 31
        Me.lblxchD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZtD
        '
        Me.lblZtD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZtD.Location = New System.Drawing.Point(285, 10)
        Me.lblZtD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZtD.Name = "lblZtD"
        Me.lblZtD.Size = New System.Drawing.Size(69, 21)
        Me.lblZtD.TabIndex = 30
        Me.lblZtD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblXtD
        '
        Me.lblXtD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblXtD.Location = New System.Drawing.Point(166, 10)
        Me.lblXtD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblXtD.Name = "lblXtD"
        Me.lblXtD.Size = New System.Drawing.Size(69, 21)
        Me.lblXtD.TabIndex = 29
        Me.lblXtD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYbigD
        '
        Me.lblYbigD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYbigD.Location = New System.Drawing.Point(46, 10)
        Me.lblYbigD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblYbigD.Name = "lblYbigD"
        Me.lblYbigD.Size = New System.Drawing.Size(69, 21)
        Me.lblYbigD.TabIndex = 28
        Me.lblYbigD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(123, 50)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 20)
        Me.Label38.TabIndex = 21
        Me.Label38.Text = "Δx"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(243, 10)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 20)
        Me.Label39.TabIndex = 17
        Me.Label39.Text = "ΔZ"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice24
        '
        Me.pendice24.BackColor = System.Drawing.Color.Transparent
        Me.pendice24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice24.Location = New System.Drawing.Point(145, 70)
        Me.pendice24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice24.Name = "pendice24"
        Me.pendice24.Size = New System.Drawing.Size(20, 10)
        Me.pendice24.TabIndex = 53
        Me.pendice24.Text = "10"
        Me.pendice24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice24.Visible = False
        '
        'pendice23
        '
        Me.pendice23.BackColor = System.Drawing.Color.Transparent
        Me.pendice23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice23.Location = New System.Drawing.Point(263, 30)
        Me.pendice23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice23.Name = "pendice23"
        Me.pendice23.Size = New System.Drawing.Size(20, 10)
        Me.pendice23.TabIndex = 52
        Me.pendice23.Text = "10"
        Me.pendice23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice23.Visible = False
        '
        'pendice22
        '
        Me.pendice22.BackColor = System.Drawing.Color.Transparent
        Me.pendice22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice22.Location = New System.Drawing.Point(145, 30)
        Me.pendice22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice22.Name = "pendice22"
        Me.pendice22.Size = New System.Drawing.Size(20, 10)
        Me.pendice22.TabIndex = 51
        Me.pendice22.Text = "10"
        Me.pendice22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice22.Visible = False
        '
        'pendice21
        '
        Me.pendice21.BackColor = System.Drawing.Color.Transparent
        Me.pendice21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice21.Location = New System.Drawing.Point(26, 30)
        Me.pendice21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice21.Name = "pendice21"
        Me.pendice21.Size = New System.Drawing.Size(20, 10)
        Me.pendice21.TabIndex = 50
        Me.pendice21.Text = "10"
        Me.pendice21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice21.Visible = False
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(123, 10)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(44, 20)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "ΔX"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(243, 50)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(44, 20)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Δy"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCabstarD
        '
        Me.lblCabstarD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCabstarD.Location = New System.Drawing.Point(280, 50)
        Me.lblCabstarD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCabstarD.Name = "lblCabstarD"
        Me.lblCabstarD.Size = New System.Drawing.Size(69, 21)
        Me.lblCabstarD.TabIndex = 36
        Me.lblCabstarD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHabD
        '
        Me.lblHabD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHabD.Location = New System.Drawing.Point(163, 50)
        Me.lblHabD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHabD.Name = "lblHabD"
        Me.lblHabD.Size = New System.Drawing.Size(69, 21)
        Me.lblHabD.TabIndex = 35
        Me.lblHabD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(240, 51)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 20)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "ΔCab*"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(123, 49)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 20)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Δhab"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblbstarD
        '
        Me.lblbstarD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblbstarD.Location = New System.Drawing.Point(280, 10)
        Me.lblbstarD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblbstarD.Name = "lblbstarD"
        Me.lblbstarD.Size = New System.Drawing.Size(69, 21)
        Me.lblbstarD.TabIndex = 25
        Me.lblbstarD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblastarD
        '
        Me.lblastarD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblastarD.Location = New System.Drawing.Point(163, 10)
        Me.lblastarD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblastarD.Name = "lblastarD"
        Me.lblastarD.Size = New System.Drawing.Size(69, 21)
        Me.lblastarD.TabIndex = 24
        Me.lblastarD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLstarD
        '
        Me.lblLstarD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLstarD.Location = New System.Drawing.Point(46, 10)
        Me.lblLstarD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLstarD.Name = "lblLstarD"
        Me.lblLstarD.Size = New System.Drawing.Size(69, 21)
        Me.lblLstarD.TabIndex = 23
        Me.lblLstarD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(240, 10)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Δb*"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(123, 10)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 20)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Δa*"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 23)
        Me.Label21.TabIndex = 37
        '
        'SimCSt
        '
        Me.SimCSt.Image = My.Resources.Resources.W95MBX03
        Me.SimCSt.Location = New System.Drawing.Point(61, 332)
        Me.SimCSt.Margin = New System.Windows.Forms.Padding(4)
        Me.SimCSt.Name = "SimCSt"
        Me.SimCSt.Size = New System.Drawing.Size(28, 30)
        Me.SimCSt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimCSt.TabIndex = 74
        Me.SimCSt.TabStop = False
        Me.SimCSt.Visible = False
        '
        'lblFCSt
        '
        Me.lblFCSt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFCSt.Location = New System.Drawing.Point(93, 329)
        Me.lblFCSt.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFCSt.Name = "lblFCSt"
        Me.lblFCSt.Size = New System.Drawing.Size(133, 44)
        Me.lblFCSt.TabIndex = 75
        Me.lblFCSt.Text = "Colour reproduced simulated"
        Me.lblFCSt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFCSt.Visible = False
        '
        'SimCBc
        '
        Me.SimCBc.Image = My.Resources.Resources.W95MBX03
        Me.SimCBc.Location = New System.Drawing.Point(241, 332)
        Me.SimCBc.Margin = New System.Windows.Forms.Padding(4)
        Me.SimCBc.Name = "SimCBc"
        Me.SimCBc.Size = New System.Drawing.Size(28, 30)
        Me.SimCBc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimCBc.TabIndex = 76
        Me.SimCBc.TabStop = False
        Me.SimCBc.Visible = False
        '
        'lblFCBc
        '
        Me.lblFCBc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFCBc.Location = New System.Drawing.Point(273, 329)
        Me.lblFCBc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFCBc.Name = "lblFCBc"
        Me.lblFCBc.Size = New System.Drawing.Size(133, 44)
        Me.lblFCBc.TabIndex = 77
        Me.lblFCBc.Text = "Colour reproduced simulated"
        Me.lblFCBc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFCBc.Visible = False
        '
        'GBLight
        '
        Me.GBLight.Controls.Add(Me.Panel6)
        Me.GBLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLight.Location = New System.Drawing.Point(750, 13)
        Me.GBLight.Margin = New System.Windows.Forms.Padding(4)
        Me.GBLight.Name = "GBLight"
        Me.GBLight.Padding = New System.Windows.Forms.Padding(4)
        Me.GBLight.Size = New System.Drawing.Size(256, 60)
        Me.GBLight.TabIndex = 105
        Me.GBLight.TabStop = False
        Me.GBLight.Text = "Illuminant"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.Controls.Add(Me.pendice31)
        Me.Panel6.Controls.Add(Me.pendice32)
        Me.Panel6.Controls.Add(Me.lblyls)
        Me.Panel6.Controls.Add(Me.lblxls)
        Me.Panel6.Controls.Add(Me.lblyN)
        Me.Panel6.Controls.Add(Me.lblxN)
        Me.Panel6.Location = New System.Drawing.Point(6, 21)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(246, 34)
        Me.Panel6.TabIndex = 63
        '
        'pendice31
        '
        Me.pendice31.AutoSize = True
        Me.pendice31.BackColor = System.Drawing.Color.Transparent
        Me.pendice31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice31.Location = New System.Drawing.Point(16, 24)
        Me.pendice31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice31.Name = "pendice31"
        Me.pendice31.Size = New System.Drawing.Size(32, 9)
        Me.pendice31.TabIndex = 50
        Me.pendice31.Text = "SDO,10"
        Me.pendice31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice31.Visible = False
        '
        'lblyN
        '
        Me.lblyN.Location = New System.Drawing.Point(172, 3)
        Me.lblyN.Margin = New System.Windows.Forms.Padding(4)
        Me.lblyN.Name = "lblyN"
        Me.lblyN.ReadOnly = True
        Me.lblyN.Size = New System.Drawing.Size(69, 24)
        Me.lblyN.TabIndex = 65
        Me.lblyN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice32
        '
        Me.pendice32.AutoSize = True
        Me.pendice32.BackColor = System.Drawing.Color.Transparent
        Me.pendice32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice32.Location = New System.Drawing.Point(144, 23)
        Me.pendice32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice32.Name = "pendice32"
        Me.pendice32.Size = New System.Drawing.Size(32, 9)
        Me.pendice32.TabIndex = 58
        Me.pendice32.Text = "SDO,10"
        Me.pendice32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice32.Visible = False
        '
        'lblyls
        '
        Me.lblyls.AutoSize = True
        Me.lblyls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyls.Location = New System.Drawing.Point(131, 4)
        Me.lblyls.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblyls.Name = "lblyls"
        Me.lblyls.Size = New System.Drawing.Size(15, 18)
        Me.lblyls.TabIndex = 57
        Me.lblyls.Text = "y"
        Me.lblyls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxN
        '
        Me.lblxN.Location = New System.Drawing.Point(46, 4)
        Me.lblxN.Margin = New System.Windows.Forms.Padding(4)
        Me.lblxN.Name = "lblxN"
        Me.lblxN.ReadOnly = True
        Me.lblxN.Size = New System.Drawing.Size(69, 24)
        Me.lblxN.TabIndex = 64
        Me.lblxN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxls
        '
        Me.lblxls.AutoSize = True
        Me.lblxls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxls.Location = New System.Drawing.Point(3, 4)
        Me.lblxls.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblxls.Name = "lblxls"
        Me.lblxls.Size = New System.Drawing.Size(15, 18)
        Me.lblxls.TabIndex = 15
        Me.lblxls.Text = "x"
        Me.lblxls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(845, 486)
        Me.ButtonSave.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(100, 48)
        Me.ButtonSave.TabIndex = 130
        Me.ButtonSave.Text = "Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(953, 486)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 131
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'PanelGrigio
        '
        Me.PanelGrigio.Controls.Add(Me.PanelLabels)
        Me.PanelGrigio.Location = New System.Drawing.Point(24, 287)
        Me.PanelGrigio.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelGrigio.Name = "PanelGrigio"
        Me.PanelGrigio.Size = New System.Drawing.Size(425, 240)
        Me.PanelGrigio.TabIndex = 132
        '
        'PanelLabels
        '
        Me.PanelLabels.Controls.Add(Me.SimS)
        Me.PanelLabels.Controls.Add(Me.lblFS)
        Me.PanelLabels.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelLabels.Location = New System.Drawing.Point(30, 212)
        Me.PanelLabels.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelLabels.Name = "PanelLabels"
        Me.PanelLabels.Size = New System.Drawing.Size(209, 26)
        Me.PanelLabels.TabIndex = 77
        '
        'SimS
        '
        Me.SimS.Image = My.Resources.Resources.W95MBX03
        Me.SimS.Location = New System.Drawing.Point(6, 2)
        Me.SimS.Margin = New System.Windows.Forms.Padding(2)
        Me.SimS.Name = "SimS"
        Me.SimS.Size = New System.Drawing.Size(18, 19)
        Me.SimS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimS.TabIndex = 75
        Me.SimS.TabStop = False
        Me.SimS.Visible = False
        '
        'lblFS
        '
        Me.lblFS.AutoSize = True
        Me.lblFS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFS.Location = New System.Drawing.Point(28, 2)
        Me.lblFS.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFS.Name = "lblFS"
        Me.lblFS.Size = New System.Drawing.Size(182, 18)
        Me.lblFS.TabIndex = 74
        Me.lblFS.Text = "Surround colour simulated"
        Me.lblFS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFS.Visible = False
        '
        'PanelBarra
        '
        Me.PanelBarra.Controls.Add(Me.LabelGrigio)
        Me.PanelBarra.Controls.Add(Me.Label41)
        Me.PanelBarra.Controls.Add(Me.ScrollBarGrigio)
        Me.PanelBarra.Location = New System.Drawing.Point(6, 107)
        Me.PanelBarra.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelBarra.Name = "PanelBarra"
        Me.PanelBarra.Size = New System.Drawing.Size(242, 54)
        Me.PanelBarra.TabIndex = 133
        '
        'LabelGrigio
        '
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(134, 5)
        Me.LabelGrigio.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(39, 22)
        Me.LabelGrigio.TabIndex = 15
        Me.LabelGrigio.Text = "33"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 5)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(125, 18)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(8, 27)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(229, 18)
        Me.ScrollBarGrigio.TabIndex = 13
        Me.ScrollBarGrigio.Value = 33
        '
        'GBBackground
        '
        Me.GBBackground.Controls.Add(Me.Panel11)
        Me.GBBackground.Controls.Add(Me.RBVis)
        Me.GBBackground.Controls.Add(Me.RBNonvis)
        Me.GBBackground.Controls.Add(Me.PanelBarra)
        Me.GBBackground.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBackground.Location = New System.Drawing.Point(750, 81)
        Me.GBBackground.Margin = New System.Windows.Forms.Padding(4)
        Me.GBBackground.Name = "GBBackground"
        Me.GBBackground.Padding = New System.Windows.Forms.Padding(4)
        Me.GBBackground.Size = New System.Drawing.Size(256, 164)
        Me.GBBackground.TabIndex = 106
        Me.GBBackground.TabStop = False
        Me.GBBackground.Text = "Background"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.LabelSeparation)
        Me.Panel11.Controls.Add(Me.Label43)
        Me.Panel11.Controls.Add(Me.SBSeparation)
        Me.Panel11.Location = New System.Drawing.Point(7, 50)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(242, 54)
        Me.Panel11.TabIndex = 136
        '
        'LabelSeparation
        '
        Me.LabelSeparation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeparation.Location = New System.Drawing.Point(134, 5)
        Me.LabelSeparation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSeparation.Name = "LabelSeparation"
        Me.LabelSeparation.Size = New System.Drawing.Size(39, 22)
        Me.LabelSeparation.TabIndex = 15
        Me.LabelSeparation.Text = "0"
        Me.LabelSeparation.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(5, 5)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(79, 18)
        Me.Label43.TabIndex = 14
        Me.Label43.Text = "Separation"
        '
        'SBSeparation
        '
        Me.SBSeparation.LargeChange = 2
        Me.SBSeparation.Location = New System.Drawing.Point(8, 27)
        Me.SBSeparation.Maximum = 360
        Me.SBSeparation.Name = "SBSeparation"
        Me.SBSeparation.Size = New System.Drawing.Size(229, 18)
        Me.SBSeparation.SmallChange = 2
        Me.SBSeparation.TabIndex = 13
        Me.SBSeparation.Value = 180
        '
        'RBVis
        '
        Me.RBVis.AutoSize = True
        Me.RBVis.Checked = True
        Me.RBVis.Location = New System.Drawing.Point(6, 24)
        Me.RBVis.Name = "RBVis"
        Me.RBVis.Size = New System.Drawing.Size(68, 22)
        Me.RBVis.TabIndex = 134
        Me.RBVis.TabStop = True
        Me.RBVis.Text = "Visible"
        Me.RBVis.UseVisualStyleBackColor = True
        '
        'RBNonvis
        '
        Me.RBNonvis.AutoSize = True
        Me.RBNonvis.Location = New System.Drawing.Point(80, 24)
        Me.RBNonvis.Name = "RBNonvis"
        Me.RBNonvis.Size = New System.Drawing.Size(99, 22)
        Me.RBNonvis.TabIndex = 135
        Me.RBNonvis.Text = "Non-visible"
        Me.RBNonvis.UseVisualStyleBackColor = True
        '
        'PanelSeparation
        '
        Me.PanelSeparation.Location = New System.Drawing.Point(232, 287)
        Me.PanelSeparation.Name = "PanelSeparation"
        Me.PanelSeparation.Size = New System.Drawing.Size(36, 30)
        Me.PanelSeparation.TabIndex = 133
        '
        'frmDE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.lblFCSt)
        Me.Controls.Add(Me.lblFCBc)
        Me.Controls.Add(Me.SimCSt)
        Me.Controls.Add(Me.PanelSeparation)
        Me.Controls.Add(Me.GBBackground)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GBLight)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBValori)
        Me.Controls.Add(Me.SimCBc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PBSt)
        Me.Controls.Add(Me.PBBc)
        Me.Controls.Add(Me.PanelGrigio)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmDE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ΔE"
        Me.GBValori.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PBSt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.PLAB.ResumeLayout(False)
        Me.PLAB.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.SimCSt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimCBc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBLight.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PanelGrigio.ResumeLayout(False)
        Me.PanelLabels.ResumeLayout(False)
        Me.PanelLabels.PerformLayout()
        CType(Me.SimS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBarra.ResumeLayout(False)
        Me.PanelBarra.PerformLayout()
        Me.GBBackground.ResumeLayout(False)
        Me.GBBackground.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
