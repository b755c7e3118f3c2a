Partial Class frmCIEGraphics
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue Ŕ richiesta da Progettazione Windows Form
    'Puň essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBoxLum = New System.Windows.Forms.GroupBox()
        Me.LabelLst = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PBBarY = New System.Windows.Forms.PictureBox()
        Me.PBBarLst = New System.Windows.Forms.PictureBox()
        Me.PBARCMY = New System.Windows.Forms.Panel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.PBBarCyan = New System.Windows.Forms.PictureBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PBBarMagenta = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PBBarYellow = New System.Windows.Forms.PictureBox()
        Me.PBARMUNSELL = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PBBarV = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PBARDIN = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PBBarD = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PBAROSA = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PBBarLOSA = New System.Windows.Forms.PictureBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lbla1 = New System.Windows.Forms.Label()
        Me.lbla2 = New System.Windows.Forms.Label()
        Me.lbla3 = New System.Windows.Forms.Label()
        Me.lbla4 = New System.Windows.Forms.Label()
        Me.lbla5 = New System.Windows.Forms.Label()
        Me.lbla6 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.ButtonSaveCD = New System.Windows.Forms.Button()
        Me.ButtonSaveLAB = New System.Windows.Forms.Button()
        Me.ButtonSaveLUV = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.SimG = New System.Windows.Forms.PictureBox()
        Me.PBLuv = New System.Windows.Forms.PictureBox()
        Me.PBCD = New System.Windows.Forms.PictureBox()
        Me.PBLab = New System.Windows.Forms.PictureBox()
        Me.GBValori = New System.Windows.Forms.GroupBox()
        Me.PKM = New System.Windows.Forms.Panel()
        Me.lblI2Conc = New System.Windows.Forms.TextBox()
        Me.lblI1Conc = New System.Windows.Forms.TextBox()
        Me.lblI1Name = New System.Windows.Forms.Label()
        Me.lblI2Name = New System.Windows.Forms.Label()
        Me.PNCS = New System.Windows.Forms.Panel()
        Me.lblcNCS = New System.Windows.Forms.TextBox()
        Me.lblsNCS = New System.Windows.Forms.TextBox()
        Me.lblHNCS = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.POSTW = New System.Windows.Forms.Panel()
        Me.lblPatchName = New System.Windows.Forms.TextBox()
        Me.lblHue = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PLAB = New System.Windows.Forms.Panel()
        Me.pendice22 = New System.Windows.Forms.Label()
        Me.pendice18 = New System.Windows.Forms.Label()
        Me.lblCuvstar = New System.Windows.Forms.TextBox()
        Me.lblhuv = New System.Windows.Forms.TextBox()
        Me.lblvstar = New System.Windows.Forms.TextBox()
        Me.lblustar = New System.Windows.Forms.TextBox()
        Me.lblCabstar = New System.Windows.Forms.TextBox()
        Me.lblhab = New System.Windows.Forms.TextBox()
        Me.lblbstar = New System.Windows.Forms.TextBox()
        Me.lblastar = New System.Windows.Forms.TextBox()
        Me.lblLstar = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pendice21 = New System.Windows.Forms.Label()
        Me.pendice20 = New System.Windows.Forms.Label()
        Me.pendice19 = New System.Windows.Forms.Label()
        Me.pendice17 = New System.Windows.Forms.Label()
        Me.pendice16 = New System.Windows.Forms.Label()
        Me.pendice15 = New System.Windows.Forms.Label()
        Me.pendice14 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PXYZ = New System.Windows.Forms.Panel()
        Me.lblZt = New System.Windows.Forms.TextBox()
        Me.pendice9 = New System.Windows.Forms.Label()
        Me.lblych = New System.Windows.Forms.TextBox()
        Me.lblxch = New System.Windows.Forms.TextBox()
        Me.lblXt = New System.Windows.Forms.TextBox()
        Me.lblYBig = New System.Windows.Forms.TextBox()
        Me.pendice11 = New System.Windows.Forms.Label()
        Me.LblZl = New System.Windows.Forms.Label()
        Me.pendice10 = New System.Windows.Forms.Label()
        Me.pendice8 = New System.Windows.Forms.Label()
        Me.lblXl = New System.Windows.Forms.Label()
        Me.lblxpl = New System.Windows.Forms.Label()
        Me.lblypl = New System.Windows.Forms.Label()
        Me.pendice7 = New System.Windows.Forms.Label()
        Me.lblYl = New System.Windows.Forms.Label()
        Me.Puv = New System.Windows.Forms.Panel()
        Me.lblvap = New System.Windows.Forms.TextBox()
        Me.lbluap = New System.Windows.Forms.TextBox()
        Me.pendice12 = New System.Windows.Forms.Label()
        Me.pendice13 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PDIN = New System.Windows.Forms.Panel()
        Me.lblSaettigung = New System.Windows.Forms.TextBox()
        Me.lblFarbton = New System.Windows.Forms.TextBox()
        Me.lblDunkelstufe = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.POSA = New System.Windows.Forms.Panel()
        Me.lbljOSA = New System.Windows.Forms.TextBox()
        Me.lblgOSA = New System.Windows.Forms.TextBox()
        Me.lblLOSA = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PCMY = New System.Windows.Forms.Panel()
        Me.lblYellow = New System.Windows.Forms.TextBox()
        Me.lblMagenta = New System.Windows.Forms.TextBox()
        Me.lblCyan = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.PMUNSELL = New System.Windows.Forms.Panel()
        Me.lblPatch = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.PKMS4 = New System.Windows.Forms.Panel()
        Me.lblI4Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI3Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI4Name4 = New System.Windows.Forms.Label()
        Me.lblI3Name4 = New System.Windows.Forms.Label()
        Me.lblI2Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI1Conc4 = New System.Windows.Forms.TextBox()
        Me.lblI1Name4 = New System.Windows.Forms.Label()
        Me.lblI2Name4 = New System.Windows.Forms.Label()
        Me.GroupBoxLum.SuspendLayout()
        CType(Me.PBBarY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBarLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBARCMY.SuspendLayout()
        CType(Me.PBBarCyan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBarMagenta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBarYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBARMUNSELL.SuspendLayout()
        CType(Me.PBBarV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBARDIN.SuspendLayout()
        CType(Me.PBBarD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBAROSA.SuspendLayout()
        CType(Me.PBBarLOSA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLuv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBValori.SuspendLayout()
        Me.PKM.SuspendLayout()
        Me.PNCS.SuspendLayout()
        Me.POSTW.SuspendLayout()
        Me.PLAB.SuspendLayout()
        Me.PXYZ.SuspendLayout()
        Me.Puv.SuspendLayout()
        Me.PDIN.SuspendLayout()
        Me.POSA.SuspendLayout()
        Me.PCMY.SuspendLayout()
        Me.PMUNSELL.SuspendLayout()
        Me.PKMS4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(908, 738)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(267, 48)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "(Background: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y=33%, Illuminant chromaticity)"
        '
        'GroupBoxLum
        '
        Me.GroupBoxLum.Controls.Add(Me.LabelLst)
        Me.GroupBoxLum.Controls.Add(Me.Label8)
        Me.GroupBoxLum.Controls.Add(Me.Label7)
        Me.GroupBoxLum.Controls.Add(Me.Label6)
        Me.GroupBoxLum.Controls.Add(Me.Label5)
        Me.GroupBoxLum.Controls.Add(Me.Label4)
        Me.GroupBoxLum.Controls.Add(Me.Label1)
        Me.GroupBoxLum.Controls.Add(Me.Label3)
        Me.GroupBoxLum.Controls.Add(Me.Label2)
        Me.GroupBoxLum.Controls.Add(Me.Label17)
        Me.GroupBoxLum.Controls.Add(Me.Label18)
        Me.GroupBoxLum.Controls.Add(Me.Label19)
        Me.GroupBoxLum.Controls.Add(Me.Label9)
        Me.GroupBoxLum.Controls.Add(Me.PBBarY)
        Me.GroupBoxLum.Controls.Add(Me.PBBarLst)
        Me.GroupBoxLum.Controls.Add(Me.PBARCMY)
        Me.GroupBoxLum.Controls.Add(Me.PBARMUNSELL)
        Me.GroupBoxLum.Controls.Add(Me.PBARDIN)
        Me.GroupBoxLum.Controls.Add(Me.PBAROSA)
        Me.GroupBoxLum.Location = New System.Drawing.Point(982, 5)
        Me.GroupBoxLum.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.GroupBoxLum.Name = "GroupBoxLum"
        Me.GroupBoxLum.Padding = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.GroupBoxLum.Size = New System.Drawing.Size(269, 722)
        Me.GroupBoxLum.TabIndex = 77
        Me.GroupBoxLum.TabStop = False
        '
        'LabelLst
        '
        Me.LabelLst.AutoSize = True
        Me.LabelLst.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLst.Location = New System.Drawing.Point(102, 20)
        Me.LabelLst.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LabelLst.Name = "LabelLst"
        Me.LabelLst.Size = New System.Drawing.Size(27, 24)
        Me.LabelLst.TabIndex = 28
        Me.LabelLst.Text = "L*"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(56, 290)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 30)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "60"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(56, 225)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 30)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "70"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(56, 165)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 30)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "80"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(56, 420)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 30)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "40"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(56, 488)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 30)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "30"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(56, 620)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 30)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(56, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 30)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "90"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(56, 554)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 30)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "20"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(56, 686)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 26)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(56, 355)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 30)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "50"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.Color.Green
        Me.Label19.Location = New System.Drawing.Point(48, 38)
        Me.Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 30)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "100"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 20)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 24)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Y"
        '
        'PBBarY
        '
        Me.PBBarY.BackColor = System.Drawing.Color.Black
        Me.PBBarY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarY.Location = New System.Drawing.Point(10, 49)
        Me.PBBarY.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarY.Name = "PBBarY"
        Me.PBBarY.Size = New System.Drawing.Size(30, 647)
        Me.PBBarY.TabIndex = 8
        Me.PBBarY.TabStop = False
        '
        'PBBarLst
        '
        Me.PBBarLst.BackColor = System.Drawing.Color.Black
        Me.PBBarLst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarLst.Location = New System.Drawing.Point(108, 49)
        Me.PBBarLst.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarLst.Name = "PBBarLst"
        Me.PBBarLst.Size = New System.Drawing.Size(30, 647)
        Me.PBBarLst.TabIndex = 27
        Me.PBBarLst.TabStop = False
        '
        'PBARCMY
        '
        Me.PBARCMY.Controls.Add(Me.Label73)
        Me.PBARCMY.Controls.Add(Me.PBBarCyan)
        Me.PBARCMY.Controls.Add(Me.Label72)
        Me.PBARCMY.Controls.Add(Me.PBBarMagenta)
        Me.PBARCMY.Controls.Add(Me.Label71)
        Me.PBARCMY.Controls.Add(Me.PBBarYellow)
        Me.PBARCMY.Location = New System.Drawing.Point(160, 20)
        Me.PBARCMY.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBARCMY.Name = "PBARCMY"
        Me.PBARCMY.Size = New System.Drawing.Size(101, 692)
        Me.PBARCMY.TabIndex = 103
        Me.PBARCMY.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(8, 1)
        Me.Label73.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 24)
        Me.Label73.TabIndex = 45
        Me.Label73.Text = "C"
        '
        'PBBarCyan
        '
        Me.PBBarCyan.BackColor = System.Drawing.Color.Black
        Me.PBBarCyan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarCyan.Location = New System.Drawing.Point(2, 28)
        Me.PBBarCyan.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarCyan.Name = "PBBarCyan"
        Me.PBBarCyan.Size = New System.Drawing.Size(30, 648)
        Me.PBBarCyan.TabIndex = 44
        Me.PBBarCyan.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(38, 1)
        Me.Label72.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(26, 24)
        Me.Label72.TabIndex = 43
        Me.Label72.Text = "M"
        '
        'PBBarMagenta
        '
        Me.PBBarMagenta.BackColor = System.Drawing.Color.Black
        Me.PBBarMagenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarMagenta.Location = New System.Drawing.Point(34, 28)
        Me.PBBarMagenta.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarMagenta.Name = "PBBarMagenta"
        Me.PBBarMagenta.Size = New System.Drawing.Size(30, 648)
        Me.PBBarMagenta.TabIndex = 42
        Me.PBBarMagenta.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(70, 1)
        Me.Label71.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 24)
        Me.Label71.TabIndex = 41
        Me.Label71.Text = "Y"
        '
        'PBBarYellow
        '
        Me.PBBarYellow.BackColor = System.Drawing.Color.Black
        Me.PBBarYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarYellow.Location = New System.Drawing.Point(65, 28)
        Me.PBBarYellow.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarYellow.Name = "PBBarYellow"
        Me.PBBarYellow.Size = New System.Drawing.Size(30, 648)
        Me.PBBarYellow.TabIndex = 40
        Me.PBBarYellow.TabStop = False
        '
        'PBARMUNSELL
        '
        Me.PBARMUNSELL.Controls.Add(Me.Label41)
        Me.PBARMUNSELL.Controls.Add(Me.PBBarV)
        Me.PBARMUNSELL.Controls.Add(Me.Label42)
        Me.PBARMUNSELL.Controls.Add(Me.Label43)
        Me.PBARMUNSELL.Controls.Add(Me.Label44)
        Me.PBARMUNSELL.Controls.Add(Me.Label45)
        Me.PBARMUNSELL.Controls.Add(Me.Label46)
        Me.PBARMUNSELL.Controls.Add(Me.Label47)
        Me.PBARMUNSELL.Controls.Add(Me.Label48)
        Me.PBARMUNSELL.Controls.Add(Me.Label49)
        Me.PBARMUNSELL.Controls.Add(Me.Label50)
        Me.PBARMUNSELL.Controls.Add(Me.Label51)
        Me.PBARMUNSELL.Controls.Add(Me.Label52)
        Me.PBARMUNSELL.Location = New System.Drawing.Point(161, 20)
        Me.PBARMUNSELL.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBARMUNSELL.Name = "PBARMUNSELL"
        Me.PBARMUNSELL.Size = New System.Drawing.Size(101, 692)
        Me.PBARMUNSELL.TabIndex = 96
        Me.PBARMUNSELL.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(61, 0)
        Me.Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 24)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "V"
        '
        'PBBarV
        '
        Me.PBBarV.BackColor = System.Drawing.Color.Black
        Me.PBBarV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarV.Location = New System.Drawing.Point(65, 28)
        Me.PBBarV.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarV.Name = "PBBarV"
        Me.PBBarV.Size = New System.Drawing.Size(30, 648)
        Me.PBBarV.TabIndex = 40
        Me.PBBarV.TabStop = False
        '
        'Label42
        '
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(26, 270)
        Me.Label42.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 30)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "6"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(26, 205)
        Me.Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 30)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "7"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(26, 145)
        Me.Label44.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(30, 30)
        Me.Label44.TabIndex = 37
        Me.Label44.Text = "8"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(26, 400)
        Me.Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 30)
        Me.Label45.TabIndex = 36
        Me.Label45.Text = "4"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(26, 468)
        Me.Label46.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 30)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "3"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(26, 600)
        Me.Label47.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 30)
        Me.Label47.TabIndex = 34
        Me.Label47.Text = "1"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(26, 80)
        Me.Label48.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 30)
        Me.Label48.TabIndex = 33
        Me.Label48.Text = "9"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(26, 534)
        Me.Label49.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 30)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "2"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(26, 662)
        Me.Label50.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 30)
        Me.Label50.TabIndex = 31
        Me.Label50.Text = "0"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(26, 335)
        Me.Label51.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 30)
        Me.Label51.TabIndex = 30
        Me.Label51.Text = "5"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(6, 21)
        Me.Label52.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(50, 25)
        Me.Label52.TabIndex = 29
        Me.Label52.Text = "10"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBARDIN
        '
        Me.PBARDIN.Controls.Add(Me.Label26)
        Me.PBARDIN.Controls.Add(Me.PBBarD)
        Me.PBARDIN.Controls.Add(Me.Label27)
        Me.PBARDIN.Controls.Add(Me.Label28)
        Me.PBARDIN.Controls.Add(Me.Label31)
        Me.PBARDIN.Controls.Add(Me.Label32)
        Me.PBARDIN.Controls.Add(Me.Label33)
        Me.PBARDIN.Controls.Add(Me.Label34)
        Me.PBARDIN.Controls.Add(Me.Label35)
        Me.PBARDIN.Controls.Add(Me.Label36)
        Me.PBARDIN.Controls.Add(Me.Label37)
        Me.PBARDIN.Controls.Add(Me.Label38)
        Me.PBARDIN.Controls.Add(Me.Label39)
        Me.PBARDIN.Location = New System.Drawing.Point(160, 20)
        Me.PBARDIN.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBARDIN.Name = "PBARDIN"
        Me.PBARDIN.Size = New System.Drawing.Size(101, 692)
        Me.PBARDIN.TabIndex = 94
        Me.PBARDIN.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(61, 0)
        Me.Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 24)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "D"
        '
        'PBBarD
        '
        Me.PBBarD.BackColor = System.Drawing.Color.Black
        Me.PBBarD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarD.Location = New System.Drawing.Point(65, 28)
        Me.PBBarD.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarD.Name = "PBBarD"
        Me.PBBarD.Size = New System.Drawing.Size(30, 648)
        Me.PBBarD.TabIndex = 40
        Me.PBBarD.TabStop = False
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(25, 270)
        Me.Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 30)
        Me.Label27.TabIndex = 39
        Me.Label27.Text = "4"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(25, 205)
        Me.Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 30)
        Me.Label28.TabIndex = 38
        Me.Label28.Text = "3"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(25, 145)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 30)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(25, 396)
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 30)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "6"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(25, 468)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(30, 30)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "7"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(25, 600)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 30)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "9"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(26, 80)
        Me.Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 30)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "1"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(25, 534)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 30)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "8"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(18, 665)
        Me.Label37.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 30)
        Me.Label37.TabIndex = 31
        Me.Label37.Text = "10"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(25, 335)
        Me.Label38.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 30)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "5"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(25, 19)
        Me.Label39.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 30)
        Me.Label39.TabIndex = 29
        Me.Label39.Text = "0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBAROSA
        '
        Me.PBAROSA.Controls.Add(Me.Label56)
        Me.PBAROSA.Controls.Add(Me.PBBarLOSA)
        Me.PBAROSA.Controls.Add(Me.Label57)
        Me.PBAROSA.Controls.Add(Me.Label58)
        Me.PBAROSA.Controls.Add(Me.Label59)
        Me.PBAROSA.Controls.Add(Me.Label60)
        Me.PBAROSA.Controls.Add(Me.Label61)
        Me.PBAROSA.Controls.Add(Me.Label62)
        Me.PBAROSA.Controls.Add(Me.Label63)
        Me.PBAROSA.Controls.Add(Me.Label64)
        Me.PBAROSA.Controls.Add(Me.Label65)
        Me.PBAROSA.Controls.Add(Me.Label66)
        Me.PBAROSA.Controls.Add(Me.Label67)
        Me.PBAROSA.Location = New System.Drawing.Point(160, 20)
        Me.PBAROSA.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBAROSA.Name = "PBAROSA"
        Me.PBAROSA.Size = New System.Drawing.Size(101, 692)
        Me.PBAROSA.TabIndex = 98
        Me.PBAROSA.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(61, 0)
        Me.Label56.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 24)
        Me.Label56.TabIndex = 41
        Me.Label56.Text = "L"
        '
        'PBBarLOSA
        '
        Me.PBBarLOSA.BackColor = System.Drawing.Color.Black
        Me.PBBarLOSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarLOSA.Location = New System.Drawing.Point(65, 28)
        Me.PBBarLOSA.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBBarLOSA.Name = "PBBarLOSA"
        Me.PBBarLOSA.Size = New System.Drawing.Size(30, 648)
        Me.PBBarLOSA.TabIndex = 40
        Me.PBBarLOSA.TabStop = False
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(26, 270)
        Me.Label57.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 30)
        Me.Label57.TabIndex = 39
        Me.Label57.Text = "4"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(26, 205)
        Me.Label58.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 30)
        Me.Label58.TabIndex = 38
        Me.Label58.Text = "6"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(26, 145)
        Me.Label59.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 30)
        Me.Label59.TabIndex = 37
        Me.Label59.Text = "8"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(25, 395)
        Me.Label60.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 30)
        Me.Label60.TabIndex = 36
        Me.Label60.Text = "0"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(25, 468)
        Me.Label61.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 30)
        Me.Label61.TabIndex = 35
        Me.Label61.Text = "-2"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(25, 600)
        Me.Label62.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(30, 30)
        Me.Label62.TabIndex = 34
        Me.Label62.Text = "-6"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(26, 80)
        Me.Label63.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 30)
        Me.Label63.TabIndex = 33
        Me.Label63.Text = "10"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(25, 534)
        Me.Label64.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 30)
        Me.Label64.TabIndex = 32
        Me.Label64.Text = "-4"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(18, 665)
        Me.Label65.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(38, 26)
        Me.Label65.TabIndex = 31
        Me.Label65.Text = "-8"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.ForeColor = System.Drawing.Color.Blue
        Me.Label66.Location = New System.Drawing.Point(26, 335)
        Me.Label66.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 30)
        Me.Label66.TabIndex = 30
        Me.Label66.Text = "2"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        Me.Label67.Location = New System.Drawing.Point(18, 21)
        Me.Label67.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(50, 25)
        Me.Label67.TabIndex = 29
        Me.Label67.Text = "12"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbla1
        '
        Me.lbla1.AutoSize = True
        Me.lbla1.BackColor = System.Drawing.Color.Transparent
        Me.lbla1.Location = New System.Drawing.Point(358, 368)
        Me.lbla1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbla1.Name = "lbla1"
        Me.lbla1.Size = New System.Drawing.Size(20, 24)
        Me.lbla1.TabIndex = 80
        Me.lbla1.Text = "x"
        '
        'lbla2
        '
        Me.lbla2.AutoSize = True
        Me.lbla2.BackColor = System.Drawing.Color.Transparent
        Me.lbla2.Location = New System.Drawing.Point(22, 31)
        Me.lbla2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbla2.Name = "lbla2"
        Me.lbla2.Size = New System.Drawing.Size(19, 24)
        Me.lbla2.TabIndex = 81
        Me.lbla2.Text = "y"
        '
        'lbla3
        '
        Me.lbla3.AutoSize = True
        Me.lbla3.BackColor = System.Drawing.Color.Transparent
        Me.lbla3.Location = New System.Drawing.Point(358, 636)
        Me.lbla3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbla3.Name = "lbla3"
        Me.lbla3.Size = New System.Drawing.Size(27, 24)
        Me.lbla3.TabIndex = 82
        Me.lbla3.Text = "a*"
        Me.lbla3.Visible = False
        '
        'lbla4
        '
        Me.lbla4.AutoSize = True
        Me.lbla4.BackColor = System.Drawing.Color.Transparent
        Me.lbla4.Location = New System.Drawing.Point(154, 418)
        Me.lbla4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbla4.Name = "lbla4"
        Me.lbla4.Size = New System.Drawing.Size(28, 24)
        Me.lbla4.TabIndex = 83
        Me.lbla4.Text = "b*"
        Me.lbla4.Visible = False
        '
        'lbla5
        '
        Me.lbla5.AutoSize = True
        Me.lbla5.BackColor = System.Drawing.Color.Transparent
        Me.lbla5.Location = New System.Drawing.Point(754, 636)
        Me.lbla5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbla5.Name = "lbla5"
        Me.lbla5.Size = New System.Drawing.Size(28, 24)
        Me.lbla5.TabIndex = 84
        Me.lbla5.Text = "u*"
        Me.lbla5.Visible = False
        '
        'lbla6
        '
        Me.lbla6.AutoSize = True
        Me.lbla6.BackColor = System.Drawing.Color.Transparent
        Me.lbla6.Location = New System.Drawing.Point(549, 418)
        Me.lbla6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbla6.Name = "lbla6"
        Me.lbla6.Size = New System.Drawing.Size(26, 24)
        Me.lbla6.TabIndex = 85
        Me.lbla6.Text = "v*"
        Me.lbla6.Visible = False
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.BackColor = System.Drawing.Color.Transparent
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(36, 46)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(19, 13)
        Me.pendice1.TabIndex = 86
        Me.pendice1.Text = "10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.Transparent
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(372, 382)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(19, 13)
        Me.pendice2.TabIndex = 87
        Me.pendice2.Text = "10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.BackColor = System.Drawing.Color.Transparent
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(175, 434)
        Me.pendice3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(19, 13)
        Me.pendice3.TabIndex = 88
        Me.pendice3.Text = "10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.BackColor = System.Drawing.Color.Transparent
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.Location = New System.Drawing.Point(379, 654)
        Me.pendice4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(19, 13)
        Me.pendice4.TabIndex = 89
        Me.pendice4.Text = "10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.BackColor = System.Drawing.Color.Transparent
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.Location = New System.Drawing.Point(570, 435)
        Me.pendice5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(19, 13)
        Me.pendice5.TabIndex = 90
        Me.pendice5.Text = "10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.BackColor = System.Drawing.Color.Transparent
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.Location = New System.Drawing.Point(775, 654)
        Me.pendice6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(19, 13)
        Me.pendice6.TabIndex = 91
        Me.pendice6.Text = "10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'ButtonSaveCD
        '
        Me.ButtonSaveCD.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCD.Location = New System.Drawing.Point(321, 21)
        Me.ButtonSaveCD.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonSaveCD.Name = "ButtonSaveCD"
        Me.ButtonSaveCD.Size = New System.Drawing.Size(75, 30)
        Me.ButtonSaveCD.TabIndex = 97
        Me.ButtonSaveCD.Text = "SAVE"
        Me.ButtonSaveCD.UseVisualStyleBackColor = False
        '
        'ButtonSaveLAB
        '
        Me.ButtonSaveLAB.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveLAB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveLAB.Location = New System.Drawing.Point(324, 418)
        Me.ButtonSaveLAB.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonSaveLAB.Name = "ButtonSaveLAB"
        Me.ButtonSaveLAB.Size = New System.Drawing.Size(75, 30)
        Me.ButtonSaveLAB.TabIndex = 98
        Me.ButtonSaveLAB.Text = "SAVE"
        Me.ButtonSaveLAB.UseVisualStyleBackColor = False
        Me.ButtonSaveLAB.Visible = False
        '
        'ButtonSaveLUV
        '
        Me.ButtonSaveLUV.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveLUV.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveLUV.Location = New System.Drawing.Point(721, 418)
        Me.ButtonSaveLUV.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonSaveLUV.Name = "ButtonSaveLUV"
        Me.ButtonSaveLUV.Size = New System.Drawing.Size(75, 30)
        Me.ButtonSaveLUV.TabIndex = 99
        Me.ButtonSaveLUV.Text = "SAVE"
        Me.ButtonSaveLUV.UseVisualStyleBackColor = False
        Me.ButtonSaveLUV.Visible = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(1184, 738)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(68, 62)
        Me.ButtonOK.TabIndex = 103
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'SimG
        '
        Me.SimG.Image = My.Resources.Resources.W95MBX03
        Me.SimG.Location = New System.Drawing.Point(862, 738)
        Me.SimG.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.SimG.Name = "SimG"
        Me.SimG.Size = New System.Drawing.Size(35, 38)
        Me.SimG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimG.TabIndex = 71
        Me.SimG.TabStop = False
        Me.SimG.Visible = False
        '
        'PBLuv
        '
        Me.PBLuv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBLuv.Location = New System.Drawing.Point(414, 412)
        Me.PBLuv.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBLuv.Name = "PBLuv"
        Me.PBLuv.Size = New System.Drawing.Size(386, 386)
        Me.PBLuv.TabIndex = 78
        Me.PBLuv.TabStop = False
        '
        'PBCD
        '
        Me.PBCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBCD.Location = New System.Drawing.Point(14, 15)
        Me.PBCD.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBCD.Name = "PBCD"
        Me.PBCD.Size = New System.Drawing.Size(386, 386)
        Me.PBCD.TabIndex = 75
        Me.PBCD.TabStop = False
        '
        'PBLab
        '
        Me.PBLab.BackColor = System.Drawing.SystemColors.Control
        Me.PBLab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBLab.Location = New System.Drawing.Point(16, 412)
        Me.PBLab.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PBLab.Name = "PBLab"
        Me.PBLab.Size = New System.Drawing.Size(386, 386)
        Me.PBLab.TabIndex = 76
        Me.PBLab.TabStop = False
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.PKM)
        Me.GBValori.Controls.Add(Me.PNCS)
        Me.GBValori.Controls.Add(Me.POSTW)
        Me.GBValori.Controls.Add(Me.PLAB)
        Me.GBValori.Controls.Add(Me.PXYZ)
        Me.GBValori.Controls.Add(Me.Puv)
        Me.GBValori.Controls.Add(Me.PDIN)
        Me.GBValori.Controls.Add(Me.POSA)
        Me.GBValori.Controls.Add(Me.PCMY)
        Me.GBValori.Controls.Add(Me.PMUNSELL)
        Me.GBValori.Controls.Add(Me.PKMS4)
        Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBValori.Location = New System.Drawing.Point(414, 5)
        Me.GBValori.Margin = New System.Windows.Forms.Padding(2)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Padding = New System.Windows.Forms.Padding(2)
        Me.GBValori.Size = New System.Drawing.Size(561, 398)
        Me.GBValori.TabIndex = 104
        Me.GBValori.TabStop = False
        '
        'PKM
        '
        Me.PKM.BackColor = System.Drawing.SystemColors.Control
        Me.PKM.Controls.Add(Me.lblI2Conc)
        Me.PKM.Controls.Add(Me.lblI1Conc)
        Me.PKM.Controls.Add(Me.lblI1Name)
        Me.PKM.Controls.Add(Me.lblI2Name)
        Me.PKM.Location = New System.Drawing.Point(6, 308)
        Me.PKM.Margin = New System.Windows.Forms.Padding(2)
        Me.PKM.Name = "PKM"
        Me.PKM.Size = New System.Drawing.Size(444, 50)
        Me.PKM.TabIndex = 139
        Me.PKM.Visible = False
        '
        'lblI2Conc
        '
        Me.lblI2Conc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Conc.Location = New System.Drawing.Point(348, 9)
        Me.lblI2Conc.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI2Conc.Name = "lblI2Conc"
        Me.lblI2Conc.ReadOnly = True
        Me.lblI2Conc.Size = New System.Drawing.Size(85, 28)
        Me.lblI2Conc.TabIndex = 56
        Me.lblI2Conc.Text = "two"
        Me.lblI2Conc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Conc
        '
        Me.lblI1Conc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Conc.Location = New System.Drawing.Point(120, 9)
        Me.lblI1Conc.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI1Conc.Name = "lblI1Conc"
        Me.lblI1Conc.ReadOnly = True
        Me.lblI1Conc.Size = New System.Drawing.Size(85, 28)
        Me.lblI1Conc.TabIndex = 55
        Me.lblI1Conc.Text = "one"
        Me.lblI1Conc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Name
        '
        Me.lblI1Name.AutoSize = True
        Me.lblI1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Name.Location = New System.Drawing.Point(11, 12)
        Me.lblI1Name.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI1Name.Name = "lblI1Name"
        Me.lblI1Name.Size = New System.Drawing.Size(108, 24)
        Me.lblI1Name.TabIndex = 15
        Me.lblI1Name.Text = "Ink1Ink1xxx"
        Me.lblI1Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2Name
        '
        Me.lblI2Name.AutoSize = True
        Me.lblI2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Name.Location = New System.Drawing.Point(239, 12)
        Me.lblI2Name.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI2Name.Name = "lblI2Name"
        Me.lblI2Name.Size = New System.Drawing.Size(108, 24)
        Me.lblI2Name.TabIndex = 16
        Me.lblI2Name.Text = "Ink2Ink2xxx"
        Me.lblI2Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PNCS
        '
        Me.PNCS.BackColor = System.Drawing.SystemColors.Control
        Me.PNCS.Controls.Add(Me.lblcNCS)
        Me.PNCS.Controls.Add(Me.lblsNCS)
        Me.PNCS.Controls.Add(Me.lblHNCS)
        Me.PNCS.Controls.Add(Me.Label55)
        Me.PNCS.Controls.Add(Me.Label68)
        Me.PNCS.Controls.Add(Me.Label69)
        Me.PNCS.Location = New System.Drawing.Point(6, 308)
        Me.PNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.PNCS.Name = "PNCS"
        Me.PNCS.Size = New System.Drawing.Size(410, 50)
        Me.PNCS.TabIndex = 138
        Me.PNCS.Visible = False
        '
        'lblcNCS
        '
        Me.lblcNCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcNCS.Location = New System.Drawing.Point(289, 5)
        Me.lblcNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblcNCS.Name = "lblcNCS"
        Me.lblcNCS.ReadOnly = True
        Me.lblcNCS.Size = New System.Drawing.Size(85, 28)
        Me.lblcNCS.TabIndex = 57
        Me.lblcNCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblsNCS
        '
        Me.lblsNCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsNCS.Location = New System.Drawing.Point(161, 5)
        Me.lblsNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblsNCS.Name = "lblsNCS"
        Me.lblsNCS.ReadOnly = True
        Me.lblsNCS.Size = New System.Drawing.Size(85, 28)
        Me.lblsNCS.TabIndex = 56
        Me.lblsNCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHNCS
        '
        Me.lblHNCS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHNCS.Location = New System.Drawing.Point(40, 5)
        Me.lblHNCS.Margin = New System.Windows.Forms.Padding(2)
        Me.lblHNCS.Name = "lblHNCS"
        Me.lblHNCS.ReadOnly = True
        Me.lblHNCS.Size = New System.Drawing.Size(85, 28)
        Me.lblHNCS.TabIndex = 55
        Me.lblHNCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Symbol", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label55.Location = New System.Drawing.Point(9, 9)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 23)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "F"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(264, 9)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 24)
        Me.Label68.TabIndex = 17
        Me.Label68.Text = "c"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(136, 9)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(19, 24)
        Me.Label69.TabIndex = 16
        Me.Label69.Text = "s"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'POSTW
        '
        Me.POSTW.BackColor = System.Drawing.SystemColors.Control
        Me.POSTW.Controls.Add(Me.lblPatchName)
        Me.POSTW.Controls.Add(Me.lblHue)
        Me.POSTW.Controls.Add(Me.Label12)
        Me.POSTW.Controls.Add(Me.Label16)
        Me.POSTW.Location = New System.Drawing.Point(10, 308)
        Me.POSTW.Margin = New System.Windows.Forms.Padding(2)
        Me.POSTW.Name = "POSTW"
        Me.POSTW.Size = New System.Drawing.Size(410, 50)
        Me.POSTW.TabIndex = 138
        Me.POSTW.Visible = False
        '
        'lblPatchName
        '
        Me.lblPatchName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatchName.Location = New System.Drawing.Point(229, 8)
        Me.lblPatchName.Margin = New System.Windows.Forms.Padding(2)
        Me.lblPatchName.Name = "lblPatchName"
        Me.lblPatchName.ReadOnly = True
        Me.lblPatchName.Size = New System.Drawing.Size(85, 28)
        Me.lblPatchName.TabIndex = 56
        Me.lblPatchName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHue
        '
        Me.lblHue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHue.Location = New System.Drawing.Point(64, 8)
        Me.lblHue.Margin = New System.Windows.Forms.Padding(2)
        Me.lblHue.Name = "lblHue"
        Me.lblHue.ReadOnly = True
        Me.lblHue.Size = New System.Drawing.Size(85, 28)
        Me.lblHue.TabIndex = 55
        Me.lblHue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 11)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 24)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Hue"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(164, 11)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 24)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Name"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PLAB
        '
        Me.PLAB.BackColor = System.Drawing.SystemColors.Control
        Me.PLAB.Controls.Add(Me.pendice22)
        Me.PLAB.Controls.Add(Me.pendice18)
        Me.PLAB.Controls.Add(Me.lblCuvstar)
        Me.PLAB.Controls.Add(Me.lblhuv)
        Me.PLAB.Controls.Add(Me.lblvstar)
        Me.PLAB.Controls.Add(Me.lblustar)
        Me.PLAB.Controls.Add(Me.lblCabstar)
        Me.PLAB.Controls.Add(Me.lblhab)
        Me.PLAB.Controls.Add(Me.lblbstar)
        Me.PLAB.Controls.Add(Me.lblastar)
        Me.PLAB.Controls.Add(Me.lblLstar)
        Me.PLAB.Controls.Add(Me.Label10)
        Me.PLAB.Controls.Add(Me.Label11)
        Me.PLAB.Controls.Add(Me.Label13)
        Me.PLAB.Controls.Add(Me.Label14)
        Me.PLAB.Controls.Add(Me.pendice21)
        Me.PLAB.Controls.Add(Me.pendice20)
        Me.PLAB.Controls.Add(Me.pendice19)
        Me.PLAB.Controls.Add(Me.pendice17)
        Me.PLAB.Controls.Add(Me.pendice16)
        Me.PLAB.Controls.Add(Me.pendice15)
        Me.PLAB.Controls.Add(Me.pendice14)
        Me.PLAB.Controls.Add(Me.Label24)
        Me.PLAB.Controls.Add(Me.Label25)
        Me.PLAB.Controls.Add(Me.Label29)
        Me.PLAB.Controls.Add(Me.Label30)
        Me.PLAB.Controls.Add(Me.Label40)
        Me.PLAB.Location = New System.Drawing.Point(5, 151)
        Me.PLAB.Margin = New System.Windows.Forms.Padding(2)
        Me.PLAB.Name = "PLAB"
        Me.PLAB.Size = New System.Drawing.Size(550, 151)
        Me.PLAB.TabIndex = 52
        Me.PLAB.Visible = False
        '
        'pendice22
        '
        Me.pendice22.AutoSize = True
        Me.pendice22.BackColor = System.Drawing.Color.Transparent
        Me.pendice22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice22.Location = New System.Drawing.Point(399, 128)
        Me.pendice22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice22.Name = "pendice22"
        Me.pendice22.Size = New System.Drawing.Size(45, 13)
        Me.pendice22.TabIndex = 49
        Me.pendice22.Text = "SDO,10"
        Me.pendice22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice22.Visible = False
        '
        'pendice18
        '
        Me.pendice18.AutoSize = True
        Me.pendice18.BackColor = System.Drawing.Color.Transparent
        Me.pendice18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice18.Location = New System.Drawing.Point(399, 62)
        Me.pendice18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice18.Name = "pendice18"
        Me.pendice18.Size = New System.Drawing.Size(45, 13)
        Me.pendice18.TabIndex = 45
        Me.pendice18.Text = "SDO,10"
        Me.pendice18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice18.Visible = False
        '
        'lblCuvstar
        '
        Me.lblCuvstar.Location = New System.Drawing.Point(444, 114)
        Me.lblCuvstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCuvstar.Name = "lblCuvstar"
        Me.lblCuvstar.ReadOnly = True
        Me.lblCuvstar.Size = New System.Drawing.Size(85, 28)
        Me.lblCuvstar.TabIndex = 95
        Me.lblCuvstar.Text = "0.00001"
        Me.lblCuvstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblhuv
        '
        Me.lblhuv.Location = New System.Drawing.Point(251, 114)
        Me.lblhuv.Margin = New System.Windows.Forms.Padding(2)
        Me.lblhuv.Name = "lblhuv"
        Me.lblhuv.ReadOnly = True
        Me.lblhuv.Size = New System.Drawing.Size(85, 28)
        Me.lblhuv.TabIndex = 94
        Me.lblhuv.Text = "0.00001"
        Me.lblhuv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblvstar
        '
        Me.lblvstar.Location = New System.Drawing.Point(444, 79)
        Me.lblvstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblvstar.Name = "lblvstar"
        Me.lblvstar.ReadOnly = True
        Me.lblvstar.Size = New System.Drawing.Size(85, 28)
        Me.lblvstar.TabIndex = 93
        Me.lblvstar.Text = "0.00001"
        Me.lblvstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblustar
        '
        Me.lblustar.Location = New System.Drawing.Point(251, 79)
        Me.lblustar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblustar.Name = "lblustar"
        Me.lblustar.ReadOnly = True
        Me.lblustar.Size = New System.Drawing.Size(85, 28)
        Me.lblustar.TabIndex = 92
        Me.lblustar.Text = "0.00001"
        Me.lblustar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCabstar
        '
        Me.lblCabstar.Location = New System.Drawing.Point(444, 40)
        Me.lblCabstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCabstar.Name = "lblCabstar"
        Me.lblCabstar.ReadOnly = True
        Me.lblCabstar.Size = New System.Drawing.Size(85, 28)
        Me.lblCabstar.TabIndex = 91
        Me.lblCabstar.Text = "0.00001"
        Me.lblCabstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblhab
        '
        Me.lblhab.Location = New System.Drawing.Point(251, 44)
        Me.lblhab.Margin = New System.Windows.Forms.Padding(2)
        Me.lblhab.Name = "lblhab"
        Me.lblhab.ReadOnly = True
        Me.lblhab.Size = New System.Drawing.Size(85, 28)
        Me.lblhab.TabIndex = 90
        Me.lblhab.Text = "0.00001"
        Me.lblhab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblbstar
        '
        Me.lblbstar.Location = New System.Drawing.Point(444, 5)
        Me.lblbstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblbstar.Name = "lblbstar"
        Me.lblbstar.ReadOnly = True
        Me.lblbstar.Size = New System.Drawing.Size(85, 28)
        Me.lblbstar.TabIndex = 89
        Me.lblbstar.Text = "0.00001"
        Me.lblbstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblastar
        '
        Me.lblastar.Location = New System.Drawing.Point(251, 9)
        Me.lblastar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblastar.Name = "lblastar"
        Me.lblastar.ReadOnly = True
        Me.lblastar.Size = New System.Drawing.Size(85, 28)
        Me.lblastar.TabIndex = 88
        Me.lblastar.Text = "0.00001"
        Me.lblastar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLstar
        '
        Me.lblLstar.Location = New System.Drawing.Point(66, 9)
        Me.lblLstar.Margin = New System.Windows.Forms.Padding(2)
        Me.lblLstar.Name = "lblLstar"
        Me.lblLstar.ReadOnly = True
        Me.lblLstar.Size = New System.Drawing.Size(85, 28)
        Me.lblLstar.TabIndex = 87
        Me.lblLstar.Text = "0.00001"
        Me.lblLstar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(354, 118)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 24)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Cuv*"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(168, 118)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 24)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "huv"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(354, 48)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 24)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Cab*"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(166, 48)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 24)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "hab"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pendice21
        '
        Me.pendice21.AutoSize = True
        Me.pendice21.BackColor = System.Drawing.Color.Transparent
        Me.pendice21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice21.Location = New System.Drawing.Point(206, 128)
        Me.pendice21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice21.Name = "pendice21"
        Me.pendice21.Size = New System.Drawing.Size(45, 13)
        Me.pendice21.TabIndex = 48
        Me.pendice21.Text = "SDO,10"
        Me.pendice21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice21.Visible = False
        '
        'pendice20
        '
        Me.pendice20.AutoSize = True
        Me.pendice20.BackColor = System.Drawing.Color.Transparent
        Me.pendice20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice20.Location = New System.Drawing.Point(399, 92)
        Me.pendice20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice20.Name = "pendice20"
        Me.pendice20.Size = New System.Drawing.Size(45, 13)
        Me.pendice20.TabIndex = 47
        Me.pendice20.Text = "SDO,10"
        Me.pendice20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice20.Visible = False
        '
        'pendice19
        '
        Me.pendice19.AutoSize = True
        Me.pendice19.BackColor = System.Drawing.Color.Transparent
        Me.pendice19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice19.Location = New System.Drawing.Point(206, 92)
        Me.pendice19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice19.Name = "pendice19"
        Me.pendice19.Size = New System.Drawing.Size(45, 13)
        Me.pendice19.TabIndex = 46
        Me.pendice19.Text = "SDO,10"
        Me.pendice19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice19.Visible = False
        '
        'pendice17
        '
        Me.pendice17.AutoSize = True
        Me.pendice17.BackColor = System.Drawing.Color.Transparent
        Me.pendice17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice17.Location = New System.Drawing.Point(206, 62)
        Me.pendice17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice17.Name = "pendice17"
        Me.pendice17.Size = New System.Drawing.Size(45, 13)
        Me.pendice17.TabIndex = 44
        Me.pendice17.Text = "SDO,10"
        Me.pendice17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice17.Visible = False
        '
        'pendice16
        '
        Me.pendice16.AutoSize = True
        Me.pendice16.BackColor = System.Drawing.Color.Transparent
        Me.pendice16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice16.Location = New System.Drawing.Point(399, 28)
        Me.pendice16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice16.Name = "pendice16"
        Me.pendice16.Size = New System.Drawing.Size(45, 13)
        Me.pendice16.TabIndex = 43
        Me.pendice16.Text = "SDO,10"
        Me.pendice16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice16.Visible = False
        '
        'pendice15
        '
        Me.pendice15.AutoSize = True
        Me.pendice15.BackColor = System.Drawing.Color.Transparent
        Me.pendice15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice15.Location = New System.Drawing.Point(206, 28)
        Me.pendice15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice15.Name = "pendice15"
        Me.pendice15.Size = New System.Drawing.Size(45, 13)
        Me.pendice15.TabIndex = 42
        Me.pendice15.Text = "SDO,10"
        Me.pendice15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice15.Visible = False
        '
        'pendice14
        '
        Me.pendice14.AutoSize = True
        Me.pendice14.BackColor = System.Drawing.Color.Transparent
        Me.pendice14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice14.Location = New System.Drawing.Point(21, 28)
        Me.pendice14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice14.Name = "pendice14"
        Me.pendice14.Size = New System.Drawing.Size(45, 13)
        Me.pendice14.TabIndex = 41
        Me.pendice14.Text = "SDO,10"
        Me.pendice14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice14.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(178, 12)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 24)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "a*"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(378, 12)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 24)
        Me.Label25.TabIndex = 14
        Me.Label25.Text = "b*"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(374, 82)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(26, 24)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "v*"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(179, 82)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 24)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "u*"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(2, 12)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 24)
        Me.Label40.TabIndex = 12
        Me.Label40.Text = "L*"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PXYZ
        '
        Me.PXYZ.BackColor = System.Drawing.SystemColors.Control
        Me.PXYZ.Controls.Add(Me.lblZt)
        Me.PXYZ.Controls.Add(Me.pendice9)
        Me.PXYZ.Controls.Add(Me.lblych)
        Me.PXYZ.Controls.Add(Me.lblxch)
        Me.PXYZ.Controls.Add(Me.lblXt)
        Me.PXYZ.Controls.Add(Me.lblYBig)
        Me.PXYZ.Controls.Add(Me.pendice11)
        Me.PXYZ.Controls.Add(Me.LblZl)
        Me.PXYZ.Controls.Add(Me.pendice10)
        Me.PXYZ.Controls.Add(Me.pendice8)
        Me.PXYZ.Controls.Add(Me.lblXl)
        Me.PXYZ.Controls.Add(Me.lblxpl)
        Me.PXYZ.Controls.Add(Me.lblypl)
        Me.PXYZ.Controls.Add(Me.pendice7)
        Me.PXYZ.Controls.Add(Me.lblYl)
        Me.PXYZ.Location = New System.Drawing.Point(6, 20)
        Me.PXYZ.Margin = New System.Windows.Forms.Padding(2)
        Me.PXYZ.Name = "PXYZ"
        Me.PXYZ.Size = New System.Drawing.Size(550, 81)
        Me.PXYZ.TabIndex = 50
        '
        'lblZt
        '
        Me.lblZt.Location = New System.Drawing.Point(442, 5)
        Me.lblZt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblZt.Name = "lblZt"
        Me.lblZt.ReadOnly = True
        Me.lblZt.Size = New System.Drawing.Size(85, 28)
        Me.lblZt.TabIndex = 57
        Me.lblZt.Text = "0.00001"
        Me.lblZt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice9
        '
        Me.pendice9.AutoSize = True
        Me.pendice9.BackColor = System.Drawing.Color.Transparent
        Me.pendice9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice9.Location = New System.Drawing.Point(398, 28)
        Me.pendice9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice9.Name = "pendice9"
        Me.pendice9.Size = New System.Drawing.Size(45, 13)
        Me.pendice9.TabIndex = 52
        Me.pendice9.Text = "SDO,10"
        Me.pendice9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice9.Visible = False
        '
        'lblych
        '
        Me.lblych.Location = New System.Drawing.Point(442, 44)
        Me.lblych.Margin = New System.Windows.Forms.Padding(2)
        Me.lblych.Name = "lblych"
        Me.lblych.ReadOnly = True
        Me.lblych.Size = New System.Drawing.Size(85, 28)
        Me.lblych.TabIndex = 59
        Me.lblych.Text = "0.00001"
        Me.lblych.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxch
        '
        Me.lblxch.Location = New System.Drawing.Point(250, 44)
        Me.lblxch.Margin = New System.Windows.Forms.Padding(2)
        Me.lblxch.Name = "lblxch"
        Me.lblxch.ReadOnly = True
        Me.lblxch.Size = New System.Drawing.Size(85, 28)
        Me.lblxch.TabIndex = 58
        Me.lblxch.Text = "0.00001"
        Me.lblxch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblXt
        '
        Me.lblXt.Location = New System.Drawing.Point(250, 9)
        Me.lblXt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblXt.Name = "lblXt"
        Me.lblXt.ReadOnly = True
        Me.lblXt.Size = New System.Drawing.Size(85, 28)
        Me.lblXt.TabIndex = 56
        Me.lblXt.Text = "0.00001"
        Me.lblXt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYBig
        '
        Me.lblYBig.Location = New System.Drawing.Point(65, 9)
        Me.lblYBig.Margin = New System.Windows.Forms.Padding(2)
        Me.lblYBig.Name = "lblYBig"
        Me.lblYBig.ReadOnly = True
        Me.lblYBig.Size = New System.Drawing.Size(85, 28)
        Me.lblYBig.TabIndex = 55
        Me.lblYBig.Text = "0.00001"
        Me.lblYBig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice11
        '
        Me.pendice11.AutoSize = True
        Me.pendice11.BackColor = System.Drawing.Color.Transparent
        Me.pendice11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice11.Location = New System.Drawing.Point(398, 62)
        Me.pendice11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice11.Name = "pendice11"
        Me.pendice11.Size = New System.Drawing.Size(45, 13)
        Me.pendice11.TabIndex = 54
        Me.pendice11.Text = "SDO,10"
        Me.pendice11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice11.Visible = False
        '
        'LblZl
        '
        Me.LblZl.AutoSize = True
        Me.LblZl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblZl.Location = New System.Drawing.Point(378, 12)
        Me.LblZl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblZl.Name = "LblZl"
        Me.LblZl.Size = New System.Drawing.Size(22, 24)
        Me.LblZl.TabIndex = 17
        Me.LblZl.Text = "Z"
        Me.LblZl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice10
        '
        Me.pendice10.AutoSize = True
        Me.pendice10.BackColor = System.Drawing.Color.Transparent
        Me.pendice10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice10.Location = New System.Drawing.Point(205, 62)
        Me.pendice10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice10.Name = "pendice10"
        Me.pendice10.Size = New System.Drawing.Size(45, 13)
        Me.pendice10.TabIndex = 53
        Me.pendice10.Text = "SDO,10"
        Me.pendice10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice10.Visible = False
        '
        'pendice8
        '
        Me.pendice8.AutoSize = True
        Me.pendice8.BackColor = System.Drawing.Color.Transparent
        Me.pendice8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice8.Location = New System.Drawing.Point(205, 26)
        Me.pendice8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice8.Name = "pendice8"
        Me.pendice8.Size = New System.Drawing.Size(45, 13)
        Me.pendice8.TabIndex = 51
        Me.pendice8.Text = "SDO,10"
        Me.pendice8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice8.Visible = False
        '
        'lblXl
        '
        Me.lblXl.AutoSize = True
        Me.lblXl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXl.Location = New System.Drawing.Point(182, 12)
        Me.lblXl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblXl.Name = "lblXl"
        Me.lblXl.Size = New System.Drawing.Size(24, 24)
        Me.lblXl.TabIndex = 16
        Me.lblXl.Text = "X"
        Me.lblXl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxpl
        '
        Me.lblxpl.AutoSize = True
        Me.lblxpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxpl.Location = New System.Drawing.Point(185, 48)
        Me.lblxpl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblxpl.Name = "lblxpl"
        Me.lblxpl.Size = New System.Drawing.Size(20, 24)
        Me.lblxpl.TabIndex = 21
        Me.lblxpl.Text = "x"
        Me.lblxpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblypl
        '
        Me.lblypl.AutoSize = True
        Me.lblypl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblypl.Location = New System.Drawing.Point(380, 48)
        Me.lblypl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblypl.Name = "lblypl"
        Me.lblypl.Size = New System.Drawing.Size(19, 24)
        Me.lblypl.TabIndex = 22
        Me.lblypl.Text = "y"
        Me.lblypl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice7
        '
        Me.pendice7.AutoSize = True
        Me.pendice7.BackColor = System.Drawing.Color.Transparent
        Me.pendice7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice7.Location = New System.Drawing.Point(20, 28)
        Me.pendice7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice7.Name = "pendice7"
        Me.pendice7.Size = New System.Drawing.Size(45, 13)
        Me.pendice7.TabIndex = 50
        Me.pendice7.Text = "SDO,10"
        Me.pendice7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice7.Visible = False
        '
        'lblYl
        '
        Me.lblYl.AutoSize = True
        Me.lblYl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYl.Location = New System.Drawing.Point(4, 12)
        Me.lblYl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblYl.Name = "lblYl"
        Me.lblYl.Size = New System.Drawing.Size(22, 24)
        Me.lblYl.TabIndex = 15
        Me.lblYl.Text = "Y"
        Me.lblYl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Puv
        '
        Me.Puv.BackColor = System.Drawing.SystemColors.Control
        Me.Puv.Controls.Add(Me.lblvap)
        Me.Puv.Controls.Add(Me.lbluap)
        Me.Puv.Controls.Add(Me.pendice12)
        Me.Puv.Controls.Add(Me.pendice13)
        Me.Puv.Controls.Add(Me.Label53)
        Me.Puv.Controls.Add(Me.Label54)
        Me.Puv.Location = New System.Drawing.Point(6, 106)
        Me.Puv.Margin = New System.Windows.Forms.Padding(2)
        Me.Puv.Name = "Puv"
        Me.Puv.Size = New System.Drawing.Size(550, 40)
        Me.Puv.TabIndex = 51
        Me.Puv.Visible = False
        '
        'lblvap
        '
        Me.lblvap.Location = New System.Drawing.Point(442, 2)
        Me.lblvap.Margin = New System.Windows.Forms.Padding(2)
        Me.lblvap.Name = "lblvap"
        Me.lblvap.ReadOnly = True
        Me.lblvap.Size = New System.Drawing.Size(85, 28)
        Me.lblvap.TabIndex = 77
        Me.lblvap.Text = "0.00001"
        Me.lblvap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbluap
        '
        Me.lbluap.Location = New System.Drawing.Point(250, 2)
        Me.lbluap.Margin = New System.Windows.Forms.Padding(2)
        Me.lbluap.Name = "lbluap"
        Me.lbluap.ReadOnly = True
        Me.lbluap.Size = New System.Drawing.Size(85, 28)
        Me.lbluap.TabIndex = 76
        Me.lbluap.Text = "0.00001"
        Me.lbluap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice12
        '
        Me.pendice12.AutoSize = True
        Me.pendice12.BackColor = System.Drawing.Color.Transparent
        Me.pendice12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice12.Location = New System.Drawing.Point(205, 21)
        Me.pendice12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice12.Name = "pendice12"
        Me.pendice12.Size = New System.Drawing.Size(45, 13)
        Me.pendice12.TabIndex = 75
        Me.pendice12.Text = "SDO,10"
        Me.pendice12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice12.Visible = False
        '
        'pendice13
        '
        Me.pendice13.AutoSize = True
        Me.pendice13.BackColor = System.Drawing.Color.Transparent
        Me.pendice13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice13.Location = New System.Drawing.Point(398, 21)
        Me.pendice13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice13.Name = "pendice13"
        Me.pendice13.Size = New System.Drawing.Size(45, 13)
        Me.pendice13.TabIndex = 74
        Me.pendice13.Text = "SDO,10"
        Me.pendice13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice13.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(380, 8)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(23, 24)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "v'"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(185, 6)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 24)
        Me.Label54.TabIndex = 70
        Me.Label54.Text = "u'"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PDIN
        '
        Me.PDIN.BackColor = System.Drawing.SystemColors.Control
        Me.PDIN.Controls.Add(Me.lblSaettigung)
        Me.PDIN.Controls.Add(Me.lblFarbton)
        Me.PDIN.Controls.Add(Me.lblDunkelstufe)
        Me.PDIN.Controls.Add(Me.Label74)
        Me.PDIN.Controls.Add(Me.Label75)
        Me.PDIN.Controls.Add(Me.Label76)
        Me.PDIN.Location = New System.Drawing.Point(6, 308)
        Me.PDIN.Margin = New System.Windows.Forms.Padding(2)
        Me.PDIN.Name = "PDIN"
        Me.PDIN.Size = New System.Drawing.Size(410, 50)
        Me.PDIN.TabIndex = 137
        Me.PDIN.Visible = False
        '
        'lblSaettigung
        '
        Me.lblSaettigung.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaettigung.Location = New System.Drawing.Point(289, 8)
        Me.lblSaettigung.Margin = New System.Windows.Forms.Padding(2)
        Me.lblSaettigung.Name = "lblSaettigung"
        Me.lblSaettigung.ReadOnly = True
        Me.lblSaettigung.Size = New System.Drawing.Size(85, 28)
        Me.lblSaettigung.TabIndex = 57
        Me.lblSaettigung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFarbton
        '
        Me.lblFarbton.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarbton.Location = New System.Drawing.Point(161, 8)
        Me.lblFarbton.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFarbton.Name = "lblFarbton"
        Me.lblFarbton.ReadOnly = True
        Me.lblFarbton.Size = New System.Drawing.Size(85, 28)
        Me.lblFarbton.TabIndex = 56
        Me.lblFarbton.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDunkelstufe
        '
        Me.lblDunkelstufe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDunkelstufe.Location = New System.Drawing.Point(40, 8)
        Me.lblDunkelstufe.Margin = New System.Windows.Forms.Padding(2)
        Me.lblDunkelstufe.Name = "lblDunkelstufe"
        Me.lblDunkelstufe.ReadOnly = True
        Me.lblDunkelstufe.Size = New System.Drawing.Size(85, 28)
        Me.lblDunkelstufe.TabIndex = 55
        Me.lblDunkelstufe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(15, 11)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 24)
        Me.Label74.TabIndex = 15
        Me.Label74.Text = "D"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(264, 11)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(22, 24)
        Me.Label75.TabIndex = 17
        Me.Label75.Text = "S"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(136, 11)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 24)
        Me.Label76.TabIndex = 16
        Me.Label76.Text = "T"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'POSA
        '
        Me.POSA.BackColor = System.Drawing.SystemColors.Control
        Me.POSA.Controls.Add(Me.lbljOSA)
        Me.POSA.Controls.Add(Me.lblgOSA)
        Me.POSA.Controls.Add(Me.lblLOSA)
        Me.POSA.Controls.Add(Me.Label77)
        Me.POSA.Controls.Add(Me.Label78)
        Me.POSA.Controls.Add(Me.Label79)
        Me.POSA.Location = New System.Drawing.Point(6, 308)
        Me.POSA.Margin = New System.Windows.Forms.Padding(2)
        Me.POSA.Name = "POSA"
        Me.POSA.Size = New System.Drawing.Size(410, 50)
        Me.POSA.TabIndex = 133
        Me.POSA.Visible = False
        '
        'lbljOSA
        '
        Me.lbljOSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbljOSA.Location = New System.Drawing.Point(289, 6)
        Me.lbljOSA.Margin = New System.Windows.Forms.Padding(2)
        Me.lbljOSA.Name = "lbljOSA"
        Me.lbljOSA.ReadOnly = True
        Me.lbljOSA.Size = New System.Drawing.Size(85, 28)
        Me.lbljOSA.TabIndex = 57
        Me.lbljOSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblgOSA
        '
        Me.lblgOSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgOSA.Location = New System.Drawing.Point(161, 6)
        Me.lblgOSA.Margin = New System.Windows.Forms.Padding(2)
        Me.lblgOSA.Name = "lblgOSA"
        Me.lblgOSA.ReadOnly = True
        Me.lblgOSA.Size = New System.Drawing.Size(85, 28)
        Me.lblgOSA.TabIndex = 56
        Me.lblgOSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLOSA
        '
        Me.lblLOSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLOSA.Location = New System.Drawing.Point(40, 8)
        Me.lblLOSA.Margin = New System.Windows.Forms.Padding(2)
        Me.lblLOSA.Name = "lblLOSA"
        Me.lblLOSA.ReadOnly = True
        Me.lblLOSA.Size = New System.Drawing.Size(85, 28)
        Me.lblLOSA.TabIndex = 55
        Me.lblLOSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(15, 15)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(20, 24)
        Me.Label77.TabIndex = 15
        Me.Label77.Text = "L"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(270, 15)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(14, 24)
        Me.Label78.TabIndex = 17
        Me.Label78.Text = "j"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(136, 15)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(21, 24)
        Me.Label79.TabIndex = 16
        Me.Label79.Text = "g"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCMY
        '
        Me.PCMY.BackColor = System.Drawing.SystemColors.Control
        Me.PCMY.Controls.Add(Me.lblYellow)
        Me.PCMY.Controls.Add(Me.lblMagenta)
        Me.PCMY.Controls.Add(Me.lblCyan)
        Me.PCMY.Controls.Add(Me.Label80)
        Me.PCMY.Controls.Add(Me.Label81)
        Me.PCMY.Controls.Add(Me.Label82)
        Me.PCMY.Location = New System.Drawing.Point(6, 308)
        Me.PCMY.Margin = New System.Windows.Forms.Padding(2)
        Me.PCMY.Name = "PCMY"
        Me.PCMY.Size = New System.Drawing.Size(410, 50)
        Me.PCMY.TabIndex = 136
        Me.PCMY.Visible = False
        '
        'lblYellow
        '
        Me.lblYellow.BackColor = System.Drawing.Color.Yellow
        Me.lblYellow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYellow.Location = New System.Drawing.Point(289, 8)
        Me.lblYellow.Margin = New System.Windows.Forms.Padding(2)
        Me.lblYellow.Name = "lblYellow"
        Me.lblYellow.ReadOnly = True
        Me.lblYellow.Size = New System.Drawing.Size(85, 28)
        Me.lblYellow.TabIndex = 57
        Me.lblYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMagenta
        '
        Me.lblMagenta.BackColor = System.Drawing.Color.Magenta
        Me.lblMagenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMagenta.Location = New System.Drawing.Point(161, 8)
        Me.lblMagenta.Margin = New System.Windows.Forms.Padding(2)
        Me.lblMagenta.Name = "lblMagenta"
        Me.lblMagenta.ReadOnly = True
        Me.lblMagenta.Size = New System.Drawing.Size(85, 28)
        Me.lblMagenta.TabIndex = 56
        Me.lblMagenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCyan
        '
        Me.lblCyan.BackColor = System.Drawing.Color.Cyan
        Me.lblCyan.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCyan.Location = New System.Drawing.Point(40, 9)
        Me.lblCyan.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCyan.Name = "lblCyan"
        Me.lblCyan.ReadOnly = True
        Me.lblCyan.Size = New System.Drawing.Size(85, 28)
        Me.lblCyan.TabIndex = 55
        Me.lblCyan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(15, 15)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(23, 24)
        Me.Label80.TabIndex = 15
        Me.Label80.Text = "C"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(264, 15)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(22, 24)
        Me.Label81.TabIndex = 17
        Me.Label81.Text = "Y"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(136, 15)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(26, 24)
        Me.Label82.TabIndex = 16
        Me.Label82.Text = "M"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PMUNSELL
        '
        Me.PMUNSELL.BackColor = System.Drawing.SystemColors.Control
        Me.PMUNSELL.Controls.Add(Me.lblPatch)
        Me.PMUNSELL.Controls.Add(Me.Label70)
        Me.PMUNSELL.Location = New System.Drawing.Point(6, 308)
        Me.PMUNSELL.Margin = New System.Windows.Forms.Padding(2)
        Me.PMUNSELL.Name = "PMUNSELL"
        Me.PMUNSELL.Size = New System.Drawing.Size(410, 50)
        Me.PMUNSELL.TabIndex = 134
        Me.PMUNSELL.Visible = False
        '
        'lblPatch
        '
        Me.lblPatch.Location = New System.Drawing.Point(178, 6)
        Me.lblPatch.Margin = New System.Windows.Forms.Padding(2)
        Me.lblPatch.Name = "lblPatch"
        Me.lblPatch.ReadOnly = True
        Me.lblPatch.Size = New System.Drawing.Size(213, 28)
        Me.lblPatch.TabIndex = 55
        Me.lblPatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(6, 8)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(172, 24)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "Hue/Value/Chroma"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.PKMS4.Location = New System.Drawing.Point(6, 308)
        Me.PKMS4.Margin = New System.Windows.Forms.Padding(2)
        Me.PKMS4.Name = "PKMS4"
        Me.PKMS4.Size = New System.Drawing.Size(444, 82)
        Me.PKMS4.TabIndex = 141
        Me.PKMS4.Visible = False
        '
        'lblI4Conc4
        '
        Me.lblI4Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI4Conc4.Location = New System.Drawing.Point(348, 48)
        Me.lblI4Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI4Conc4.Name = "lblI4Conc4"
        Me.lblI4Conc4.ReadOnly = True
        Me.lblI4Conc4.Size = New System.Drawing.Size(85, 28)
        Me.lblI4Conc4.TabIndex = 60
        Me.lblI4Conc4.Text = "four"
        Me.lblI4Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI3Conc4
        '
        Me.lblI3Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI3Conc4.Location = New System.Drawing.Point(120, 48)
        Me.lblI3Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI3Conc4.Name = "lblI3Conc4"
        Me.lblI3Conc4.ReadOnly = True
        Me.lblI3Conc4.Size = New System.Drawing.Size(85, 28)
        Me.lblI3Conc4.TabIndex = 59
        Me.lblI3Conc4.Text = "three"
        Me.lblI3Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI4Name4
        '
        Me.lblI4Name4.AutoSize = True
        Me.lblI4Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI4Name4.Location = New System.Drawing.Point(239, 51)
        Me.lblI4Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI4Name4.Name = "lblI4Name4"
        Me.lblI4Name4.Size = New System.Drawing.Size(108, 24)
        Me.lblI4Name4.TabIndex = 58
        Me.lblI4Name4.Text = "Ink4Ink4xxx"
        Me.lblI4Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI3Name4
        '
        Me.lblI3Name4.AutoSize = True
        Me.lblI3Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI3Name4.Location = New System.Drawing.Point(11, 51)
        Me.lblI3Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI3Name4.Name = "lblI3Name4"
        Me.lblI3Name4.Size = New System.Drawing.Size(108, 24)
        Me.lblI3Name4.TabIndex = 57
        Me.lblI3Name4.Text = "Ink3Ink3xxx"
        Me.lblI3Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2Conc4
        '
        Me.lblI2Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Conc4.Location = New System.Drawing.Point(348, 9)
        Me.lblI2Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI2Conc4.Name = "lblI2Conc4"
        Me.lblI2Conc4.ReadOnly = True
        Me.lblI2Conc4.Size = New System.Drawing.Size(85, 28)
        Me.lblI2Conc4.TabIndex = 56
        Me.lblI2Conc4.Text = "two"
        Me.lblI2Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Conc4
        '
        Me.lblI1Conc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Conc4.Location = New System.Drawing.Point(120, 9)
        Me.lblI1Conc4.Margin = New System.Windows.Forms.Padding(2)
        Me.lblI1Conc4.Name = "lblI1Conc4"
        Me.lblI1Conc4.ReadOnly = True
        Me.lblI1Conc4.Size = New System.Drawing.Size(85, 28)
        Me.lblI1Conc4.TabIndex = 55
        Me.lblI1Conc4.Text = "one"
        Me.lblI1Conc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblI1Name4
        '
        Me.lblI1Name4.AutoSize = True
        Me.lblI1Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI1Name4.Location = New System.Drawing.Point(11, 12)
        Me.lblI1Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI1Name4.Name = "lblI1Name4"
        Me.lblI1Name4.Size = New System.Drawing.Size(108, 24)
        Me.lblI1Name4.TabIndex = 15
        Me.lblI1Name4.Text = "Ink1Ink1xxx"
        Me.lblI1Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblI2Name4
        '
        Me.lblI2Name4.AutoSize = True
        Me.lblI2Name4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblI2Name4.Location = New System.Drawing.Point(239, 12)
        Me.lblI2Name4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblI2Name4.Name = "lblI2Name4"
        Me.lblI2Name4.Size = New System.Drawing.Size(108, 24)
        Me.lblI2Name4.TabIndex = 16
        Me.lblI2Name4.Text = "Ink2Ink2xxx"
        Me.lblI2Name4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCIEGraphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1268, 815)
        Me.Controls.Add(Me.GBValori)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonSaveLUV)
        Me.Controls.Add(Me.SimG)
        Me.Controls.Add(Me.ButtonSaveLAB)
        Me.Controls.Add(Me.ButtonSaveCD)
        Me.Controls.Add(Me.pendice6)
        Me.Controls.Add(Me.pendice5)
        Me.Controls.Add(Me.pendice4)
        Me.Controls.Add(Me.pendice3)
        Me.Controls.Add(Me.pendice2)
        Me.Controls.Add(Me.pendice1)
        Me.Controls.Add(Me.lbla6)
        Me.Controls.Add(Me.lbla5)
        Me.Controls.Add(Me.lbla4)
        Me.Controls.Add(Me.lbla3)
        Me.Controls.Add(Me.lbla2)
        Me.Controls.Add(Me.lbla1)
        Me.Controls.Add(Me.GroupBoxLum)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PBLuv)
        Me.Controls.Add(Me.PBLab)
        Me.Controls.Add(Me.PBCD)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.MaximizeBox = False
        Me.Name = "frmCIEGraphics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CIE graphics"
        Me.GroupBoxLum.ResumeLayout(False)
        Me.GroupBoxLum.PerformLayout()
        CType(Me.PBBarY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBarLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBARCMY.ResumeLayout(False)
        Me.PBARCMY.PerformLayout()
        CType(Me.PBBarCyan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBarMagenta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBarYellow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBARMUNSELL.ResumeLayout(False)
        Me.PBARMUNSELL.PerformLayout()
        CType(Me.PBBarV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBARDIN.ResumeLayout(False)
        Me.PBARDIN.PerformLayout()
        CType(Me.PBBarD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBAROSA.ResumeLayout(False)
        Me.PBAROSA.PerformLayout()
        CType(Me.PBBarLOSA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLuv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBValori.ResumeLayout(False)
        Me.PKM.ResumeLayout(False)
        Me.PKM.PerformLayout()
        Me.PNCS.ResumeLayout(False)
        Me.PNCS.PerformLayout()
        Me.POSTW.ResumeLayout(False)
        Me.POSTW.PerformLayout()
        Me.PLAB.ResumeLayout(False)
        Me.PLAB.PerformLayout()
        Me.PXYZ.ResumeLayout(False)
        Me.PXYZ.PerformLayout()
        Me.Puv.ResumeLayout(False)
        Me.Puv.PerformLayout()
        Me.PDIN.ResumeLayout(False)
        Me.PDIN.PerformLayout()
        Me.POSA.ResumeLayout(False)
        Me.POSA.PerformLayout()
        Me.PCMY.ResumeLayout(False)
        Me.PCMY.PerformLayout()
        Me.PMUNSELL.ResumeLayout(False)
        Me.PMUNSELL.PerformLayout()
        Me.PKMS4.ResumeLayout(False)
        Me.PKMS4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
