<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFundGraphics
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBoxLum As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbla5 As System.Windows.Forms.Label
    Friend WithEvents PBBarY As PictureBox

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxLum = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lbla5 = New System.Windows.Forms.Label
        Me.PBBarY = New System.Windows.Forms.PictureBox
        Me.SimG = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.PBCD = New System.Windows.Forms.PictureBox
        Me.PBF = New System.Windows.Forms.PictureBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.lbla1 = New System.Windows.Forms.Label
        Me.lbla2 = New System.Windows.Forms.Label
        Me.lbla3 = New System.Windows.Forms.Label
        Me.lbla4 = New System.Windows.Forms.Label
        Me.GBValori = New System.Windows.Forms.GroupBox
        Me.PLMS = New System.Windows.Forms.Panel
        Me.lblsc = New System.Windows.Forms.TextBox
        Me.lblmc = New System.Windows.Forms.TextBox
        Me.lbllc = New System.Windows.Forms.TextBox
        Me.lblS = New System.Windows.Forms.TextBox
        Me.lblM = New System.Windows.Forms.TextBox
        Me.lblL = New System.Windows.Forms.TextBox
        Me.lblscc = New System.Windows.Forms.Label
        Me.lblmcc = New System.Windows.Forms.Label
        Me.lbllcc = New System.Windows.Forms.Label
        Me.lblSf = New System.Windows.Forms.Label
        Me.lblMf = New System.Windows.Forms.Label
        Me.lblLf = New System.Windows.Forms.Label
        Me.PXYZ = New System.Windows.Forms.Panel
        Me.lblZt = New System.Windows.Forms.TextBox
        Me.pendice3 = New System.Windows.Forms.Label
        Me.lblych = New System.Windows.Forms.TextBox
        Me.lblxch = New System.Windows.Forms.TextBox
        Me.lblXt = New System.Windows.Forms.TextBox
        Me.lblYBig = New System.Windows.Forms.TextBox
        Me.pendice5 = New System.Windows.Forms.Label
        Me.LblZl = New System.Windows.Forms.Label
        Me.pendice4 = New System.Windows.Forms.Label
        Me.pendice2 = New System.Windows.Forms.Label
        Me.lblXl = New System.Windows.Forms.Label
        Me.lblxpl = New System.Windows.Forms.Label
        Me.lblypl = New System.Windows.Forms.Label
        Me.pendice1 = New System.Windows.Forms.Label
        Me.lblYl = New System.Windows.Forms.Label
        Me.ButtonSaveCD = New System.Windows.Forms.Button
        Me.ButtonSaveF = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.pendice13 = New System.Windows.Forms.Label
        Me.pendice12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.pendice9 = New System.Windows.Forms.Label
        Me.pendice8 = New System.Windows.Forms.Label
        Me.pendice6 = New System.Windows.Forms.Label
        Me.pendice10 = New System.Windows.Forms.Label
        Me.pendice7 = New System.Windows.Forms.Label
        Me.pendice11 = New System.Windows.Forms.Label
        Me.pendice14 = New System.Windows.Forms.Label
        Me.pendice15 = New System.Windows.Forms.Label
        Me.lbl1H = New System.Windows.Forms.Label
        Me.lbl1V = New System.Windows.Forms.Label
        Me.lbl0 = New System.Windows.Forms.Label
        Me.GroupBoxLum.SuspendLayout()
        CType(Me.PBBarY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBValori.SuspendLayout()
        Me.PLMS.SuspendLayout()
        Me.PXYZ.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLum
        '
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
        Me.GroupBoxLum.Controls.Add(Me.lbla5)
        Me.GroupBoxLum.Controls.Add(Me.PBBarY)
        Me.GroupBoxLum.Location = New System.Drawing.Point(922, 3)
        Me.GroupBoxLum.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxLum.Name = "GroupBoxLum"
        Me.GroupBoxLum.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxLum.Size = New System.Drawing.Size(85, 420)
        Me.GroupBoxLum.TabIndex = 72
        Me.GroupBoxLum.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(45, 176)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 18)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "60"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(45, 140)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 18)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "70"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(45, 104)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 18)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "80"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(45, 248)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 18)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "40"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(45, 284)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 18)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "30"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(45, 356)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 18)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(45, 68)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 18)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "90"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(45, 320)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 18)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "20"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(49, 393)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 18)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(45, 212)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 18)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "50"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Green
        Me.Label19.Location = New System.Drawing.Point(45, 32)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 18)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "100"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbla5
        '
        Me.lbla5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla5.Location = New System.Drawing.Point(12, 16)
        Me.lbla5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla5.Name = "lbla5"
        Me.lbla5.Size = New System.Drawing.Size(35, 20)
        Me.lbla5.TabIndex = 12
        Me.lbla5.Text = "Y"
        '
        'PBBarY
        '
        Me.PBBarY.BackColor = System.Drawing.Color.Black
        Me.PBBarY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBBarY.Location = New System.Drawing.Point(10, 39)
        Me.PBBarY.Margin = New System.Windows.Forms.Padding(4)
        Me.PBBarY.Name = "PBBarY"
        Me.PBBarY.Size = New System.Drawing.Size(24, 364)
        Me.PBBarY.TabIndex = 8
        Me.PBBarY.TabStop = False
        '
        'SimG
        '
        Me.SimG.Image = My.Resources.Resources.W95MBX03
        Me.SimG.Location = New System.Drawing.Point(138, 17)
        Me.SimG.Margin = New System.Windows.Forms.Padding(4)
        Me.SimG.Name = "SimG"
        Me.SimG.Size = New System.Drawing.Size(28, 30)
        Me.SimG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimG.TabIndex = 71
        Me.SimG.TabStop = False
        Me.SimG.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(174, 19)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(213, 36)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "(Background:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y=33%, Illuminant chromaticity)"
        '
        'PBCD
        '
        Me.PBCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBCD.Location = New System.Drawing.Point(13, 13)
        Me.PBCD.Margin = New System.Windows.Forms.Padding(4)
        Me.PBCD.Name = "PBCD"
        Me.PBCD.Size = New System.Drawing.Size(450, 410)
        Me.PBCD.TabIndex = 75
        Me.PBCD.TabStop = False
        '
        'PBF
        '
        Me.PBF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBF.Location = New System.Drawing.Point(464, 13)
        Me.PBF.Margin = New System.Windows.Forms.Padding(4)
        Me.PBF.Name = "PBF"
        Me.PBF.Size = New System.Drawing.Size(450, 410)
        Me.PBF.TabIndex = 76
        Me.PBF.TabStop = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(959, 488)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 100
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'lbla1
        '
        Me.lbla1.AutoSize = True
        Me.lbla1.BackColor = System.Drawing.Color.Transparent
        Me.lbla1.Location = New System.Drawing.Point(424, 391)
        Me.lbla1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla1.Name = "lbla1"
        Me.lbla1.Size = New System.Drawing.Size(18, 18)
        Me.lbla1.TabIndex = 81
        Me.lbla1.Text = "x'"
        '
        'lbla2
        '
        Me.lbla2.AutoSize = True
        Me.lbla2.BackColor = System.Drawing.Color.Transparent
        Me.lbla2.Location = New System.Drawing.Point(21, 53)
        Me.lbla2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla2.Name = "lbla2"
        Me.lbla2.Size = New System.Drawing.Size(15, 18)
        Me.lbla2.TabIndex = 82
        Me.lbla2.Text = "y"
        '
        'lbla3
        '
        Me.lbla3.AutoSize = True
        Me.lbla3.BackColor = System.Drawing.Color.Transparent
        Me.lbla3.Location = New System.Drawing.Point(792, 388)
        Me.lbla3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla3.Name = "lbla3"
        Me.lbla3.Size = New System.Drawing.Size(11, 18)
        Me.lbla3.TabIndex = 83
        Me.lbla3.Text = "l"
        '
        'lbla4
        '
        Me.lbla4.AutoSize = True
        Me.lbla4.BackColor = System.Drawing.Color.Transparent
        Me.lbla4.Location = New System.Drawing.Point(476, 68)
        Me.lbla4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla4.Name = "lbla4"
        Me.lbla4.Size = New System.Drawing.Size(16, 18)
        Me.lbla4.TabIndex = 84
        Me.lbla4.Text = "s"
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.PLMS)
        Me.GBValori.Controls.Add(Me.PXYZ)
        Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBValori.Location = New System.Drawing.Point(13, 454)
        Me.GBValori.Margin = New System.Windows.Forms.Padding(4)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Padding = New System.Windows.Forms.Padding(4)
        Me.GBValori.Size = New System.Drawing.Size(901, 86)
        Me.GBValori.TabIndex = 85
        Me.GBValori.TabStop = False
        '
        'PLMS
        '
        Me.PLMS.BackColor = System.Drawing.SystemColors.Control
        Me.PLMS.Controls.Add(Me.pendice11)
        Me.PLMS.Controls.Add(Me.pendice7)
        Me.PLMS.Controls.Add(Me.pendice10)
        Me.PLMS.Controls.Add(Me.pendice6)
        Me.PLMS.Controls.Add(Me.pendice8)
        Me.PLMS.Controls.Add(Me.pendice9)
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
        Me.PLMS.Location = New System.Drawing.Point(466, 15)
        Me.PLMS.Margin = New System.Windows.Forms.Padding(2)
        Me.PLMS.Name = "PLMS"
        Me.PLMS.Size = New System.Drawing.Size(416, 67)
        Me.PLMS.TabIndex = 54
        '
        'lblsc
        '
        Me.lblsc.Location = New System.Drawing.Point(323, 35)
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
        Me.lblmc.Location = New System.Drawing.Point(187, 35)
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
        Me.lbllc.Location = New System.Drawing.Point(52, 35)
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
        Me.lblS.Location = New System.Drawing.Point(323, 7)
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
        Me.lblM.Location = New System.Drawing.Point(187, 7)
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
        Me.lblL.Location = New System.Drawing.Point(52, 7)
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
        Me.lblscc.Location = New System.Drawing.Point(286, 37)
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
        Me.lblmcc.Location = New System.Drawing.Point(145, 38)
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
        Me.lbllcc.Location = New System.Drawing.Point(20, 37)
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
        Me.lblSf.Location = New System.Drawing.Point(284, 10)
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
        Me.lblMf.Location = New System.Drawing.Point(145, 10)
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
        Me.lblLf.Location = New System.Drawing.Point(15, 10)
        Me.lblLf.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLf.Name = "lblLf"
        Me.lblLf.Size = New System.Drawing.Size(16, 18)
        Me.lblLf.TabIndex = 39
        Me.lblLf.Text = "L"
        Me.lblLf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PXYZ
        '
        Me.PXYZ.BackColor = System.Drawing.SystemColors.Control
        Me.PXYZ.Controls.Add(Me.lblZt)
        Me.PXYZ.Controls.Add(Me.pendice3)
        Me.PXYZ.Controls.Add(Me.lblych)
        Me.PXYZ.Controls.Add(Me.lblxch)
        Me.PXYZ.Controls.Add(Me.lblXt)
        Me.PXYZ.Controls.Add(Me.lblYBig)
        Me.PXYZ.Controls.Add(Me.pendice5)
        Me.PXYZ.Controls.Add(Me.LblZl)
        Me.PXYZ.Controls.Add(Me.pendice4)
        Me.PXYZ.Controls.Add(Me.pendice2)
        Me.PXYZ.Controls.Add(Me.lblXl)
        Me.PXYZ.Controls.Add(Me.lblxpl)
        Me.PXYZ.Controls.Add(Me.lblypl)
        Me.PXYZ.Controls.Add(Me.pendice1)
        Me.PXYZ.Controls.Add(Me.lblYl)
        Me.PXYZ.Location = New System.Drawing.Point(19, 15)
        Me.PXYZ.Margin = New System.Windows.Forms.Padding(2)
        Me.PXYZ.Name = "PXYZ"
        Me.PXYZ.Size = New System.Drawing.Size(416, 67)
        Me.PXYZ.TabIndex = 51
        '
        'lblZt
        '
        Me.lblZt.Location = New System.Drawing.Point(322, 7)
        Me.lblZt.Margin = New System.Windows.Forms.Padding(2)
        Me.lblZt.Name = "lblZt"
        Me.lblZt.ReadOnly = True
        Me.lblZt.Size = New System.Drawing.Size(69, 24)
        Me.lblZt.TabIndex = 57
        Me.lblZt.Text = "0.00001"
        Me.lblZt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.BackColor = System.Drawing.Color.Transparent
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(298, 22)
        Me.pendice3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(20, 9)
        Me.pendice3.TabIndex = 52
        Me.pendice3.Text = "F,10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'lblych
        '
        Me.lblych.Location = New System.Drawing.Point(322, 35)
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
        Me.lblxch.Location = New System.Drawing.Point(186, 35)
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
        Me.lblXt.Location = New System.Drawing.Point(186, 7)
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
        Me.lblYBig.Location = New System.Drawing.Point(53, 7)
        Me.lblYBig.Margin = New System.Windows.Forms.Padding(2)
        Me.lblYBig.Name = "lblYBig"
        Me.lblYBig.ReadOnly = True
        Me.lblYBig.Size = New System.Drawing.Size(69, 24)
        Me.lblYBig.TabIndex = 55
        Me.lblYBig.Text = "0.00001"
        Me.lblYBig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.BackColor = System.Drawing.Color.Transparent
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.Location = New System.Drawing.Point(298, 50)
        Me.pendice5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(20, 9)
        Me.pendice5.TabIndex = 54
        Me.pendice5.Text = "F,10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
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
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.BackColor = System.Drawing.Color.Transparent
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.Location = New System.Drawing.Point(162, 50)
        Me.pendice4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(20, 9)
        Me.pendice4.TabIndex = 53
        Me.pendice4.Text = "F,10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.Transparent
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(162, 22)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(20, 9)
        Me.pendice2.TabIndex = 51
        Me.pendice2.Text = "F,10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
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
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.BackColor = System.Drawing.Color.Transparent
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(29, 22)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(20, 9)
        Me.pendice1.TabIndex = 50
        Me.pendice1.Text = "F,10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'lblYl
        '
        Me.lblYl.AutoSize = True
        Me.lblYl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYl.Location = New System.Drawing.Point(15, 10)
        Me.lblYl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblYl.Name = "lblYl"
        Me.lblYl.Size = New System.Drawing.Size(17, 18)
        Me.lblYl.TabIndex = 15
        Me.lblYl.Text = "Y"
        Me.lblYl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSaveCD
        '
        Me.ButtonSaveCD.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCD.Location = New System.Drawing.Point(400, 17)
        Me.ButtonSaveCD.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSaveCD.Name = "ButtonSaveCD"
        Me.ButtonSaveCD.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveCD.TabIndex = 98
        Me.ButtonSaveCD.Text = "SAVE"
        Me.ButtonSaveCD.UseVisualStyleBackColor = False
        '
        'ButtonSaveF
        '
        Me.ButtonSaveF.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveF.Location = New System.Drawing.Point(851, 17)
        Me.ButtonSaveF.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSaveF.Name = "ButtonSaveF"
        Me.ButtonSaveF.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveF.TabIndex = 99
        Me.ButtonSaveF.Text = "SAVE"
        Me.ButtonSaveF.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        '
        'pendice13
        '
        Me.pendice13.AutoSize = True
        Me.pendice13.BackColor = System.Drawing.Color.Transparent
        Me.pendice13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice13.Location = New System.Drawing.Point(440, 404)
        Me.pendice13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice13.Name = "pendice13"
        Me.pendice13.Size = New System.Drawing.Size(20, 9)
        Me.pendice13.TabIndex = 101
        Me.pendice13.Text = "F,10"
        Me.pendice13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice13.Visible = False
        '
        'pendice12
        '
        Me.pendice12.AutoSize = True
        Me.pendice12.BackColor = System.Drawing.Color.Transparent
        Me.pendice12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice12.Location = New System.Drawing.Point(35, 67)
        Me.pendice12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice12.Name = "pendice12"
        Me.pendice12.Size = New System.Drawing.Size(20, 9)
        Me.pendice12.TabIndex = 102
        Me.pendice12.Text = "F,10"
        Me.pendice12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(512, 427)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(238, 18)
        Me.Label13.TabIndex = 103
        Me.Label13.Text = "MacLeod-Boynton reference frame"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice9
        '
        Me.pendice9.AutoSize = True
        Me.pendice9.BackColor = System.Drawing.Color.Transparent
        Me.pendice9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice9.Location = New System.Drawing.Point(28, 50)
        Me.pendice9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice9.Name = "pendice9"
        Me.pendice9.Size = New System.Drawing.Size(20, 9)
        Me.pendice9.TabIndex = 89
        Me.pendice9.Text = "F,10"
        Me.pendice9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice9.Visible = False
        '
        'pendice8
        '
        Me.pendice8.AutoSize = True
        Me.pendice8.BackColor = System.Drawing.Color.Transparent
        Me.pendice8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice8.Location = New System.Drawing.Point(299, 22)
        Me.pendice8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice8.Name = "pendice8"
        Me.pendice8.Size = New System.Drawing.Size(20, 9)
        Me.pendice8.TabIndex = 90
        Me.pendice8.Text = "F,10"
        Me.pendice8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice8.Visible = False
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.BackColor = System.Drawing.Color.Transparent
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.Location = New System.Drawing.Point(28, 22)
        Me.pendice6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(20, 9)
        Me.pendice6.TabIndex = 91
        Me.pendice6.Text = "F,10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'pendice10
        '
        Me.pendice10.AutoSize = True
        Me.pendice10.BackColor = System.Drawing.Color.Transparent
        Me.pendice10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice10.Location = New System.Drawing.Point(163, 47)
        Me.pendice10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice10.Name = "pendice10"
        Me.pendice10.Size = New System.Drawing.Size(20, 9)
        Me.pendice10.TabIndex = 92
        Me.pendice10.Text = "F,10"
        Me.pendice10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice10.Visible = False
        '
        'pendice7
        '
        Me.pendice7.AutoSize = True
        Me.pendice7.BackColor = System.Drawing.Color.Transparent
        Me.pendice7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice7.Location = New System.Drawing.Point(163, 22)
        Me.pendice7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice7.Name = "pendice7"
        Me.pendice7.Size = New System.Drawing.Size(20, 9)
        Me.pendice7.TabIndex = 93
        Me.pendice7.Text = "F,10"
        Me.pendice7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice7.Visible = False
        '
        'pendice11
        '
        Me.pendice11.AutoSize = True
        Me.pendice11.BackColor = System.Drawing.Color.Transparent
        Me.pendice11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice11.Location = New System.Drawing.Point(299, 50)
        Me.pendice11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice11.Name = "pendice11"
        Me.pendice11.Size = New System.Drawing.Size(20, 9)
        Me.pendice11.TabIndex = 94
        Me.pendice11.Text = "F,10"
        Me.pendice11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice11.Visible = False
        '
        'pendice14
        '
        Me.pendice14.AutoSize = True
        Me.pendice14.BackColor = System.Drawing.Color.Transparent
        Me.pendice14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice14.Location = New System.Drawing.Point(491, 82)
        Me.pendice14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice14.Name = "pendice14"
        Me.pendice14.Size = New System.Drawing.Size(20, 9)
        Me.pendice14.TabIndex = 104
        Me.pendice14.Text = "F,10"
        Me.pendice14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice14.Visible = False
        '
        'pendice15
        '
        Me.pendice15.AutoSize = True
        Me.pendice15.BackColor = System.Drawing.Color.Transparent
        Me.pendice15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice15.Location = New System.Drawing.Point(805, 402)
        Me.pendice15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.pendice15.Name = "pendice15"
        Me.pendice15.Size = New System.Drawing.Size(20, 9)
        Me.pendice15.TabIndex = 105
        Me.pendice15.Text = "F,10"
        Me.pendice15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice15.Visible = False
        '
        'lbl1H
        '
        Me.lbl1H.AutoSize = True
        Me.lbl1H.BackColor = System.Drawing.Color.Transparent
        Me.lbl1H.Location = New System.Drawing.Point(844, 388)
        Me.lbl1H.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1H.Name = "lbl1H"
        Me.lbl1H.Size = New System.Drawing.Size(16, 18)
        Me.lbl1H.TabIndex = 106
        Me.lbl1H.Text = "1"
        '
        'lbl1V
        '
        Me.lbl1V.AutoSize = True
        Me.lbl1V.BackColor = System.Drawing.Color.Transparent
        Me.lbl1V.Location = New System.Drawing.Point(511, 32)
        Me.lbl1V.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl1V.Name = "lbl1V"
        Me.lbl1V.Size = New System.Drawing.Size(16, 18)
        Me.lbl1V.TabIndex = 107
        Me.lbl1V.Text = "1"
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.BackColor = System.Drawing.Color.Transparent
        Me.lbl0.Location = New System.Drawing.Point(511, 388)
        Me.lbl0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Size = New System.Drawing.Size(16, 18)
        Me.lbl0.TabIndex = 108
        Me.lbl0.Text = "0"
        '
        'frmFundGraphics
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.lbl0)
        Me.Controls.Add(Me.lbl1V)
        Me.Controls.Add(Me.lbl1H)
        Me.Controls.Add(Me.pendice15)
        Me.Controls.Add(Me.pendice14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.pendice12)
        Me.Controls.Add(Me.pendice13)
        Me.Controls.Add(Me.ButtonSaveF)
        Me.Controls.Add(Me.ButtonSaveCD)
        Me.Controls.Add(Me.GBValori)
        Me.Controls.Add(Me.lbla4)
        Me.Controls.Add(Me.lbla3)
        Me.Controls.Add(Me.lbla2)
        Me.Controls.Add(Me.lbla1)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.SimG)
        Me.Controls.Add(Me.GroupBoxLum)
        Me.Controls.Add(Me.PBF)
        Me.Controls.Add(Me.PBCD)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1278, 951)
        Me.Name = "frmFundGraphics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fundamental graphics"
        Me.GroupBoxLum.ResumeLayout(False)
        Me.GroupBoxLum.PerformLayout()
        CType(Me.PBBarY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBValori.ResumeLayout(False)
        Me.PLMS.ResumeLayout(False)
        Me.PLMS.PerformLayout()
        Me.PXYZ.ResumeLayout(False)
        Me.PXYZ.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimG As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PBCD As PictureBox
    Friend WithEvents PBF As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ButtonOK As Button
    Friend WithEvents lbla1 As Label
    Friend WithEvents lbla2 As Label
    Friend WithEvents lbla3 As Label
    Friend WithEvents lbla4 As Label
    Friend WithEvents GBValori As GroupBox
    Friend WithEvents ButtonSaveCD As Button
    Friend WithEvents ButtonSaveF As Button
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents PXYZ As Panel
    Friend WithEvents lblZt As TextBox
    Friend WithEvents pendice3 As Label
    Friend WithEvents lblych As TextBox
    Friend WithEvents lblxch As TextBox
    Friend WithEvents lblXt As TextBox
    Friend WithEvents lblYBig As TextBox
    Friend WithEvents pendice5 As Label
    Friend WithEvents LblZl As Label
    Friend WithEvents pendice4 As Label
    Friend WithEvents pendice2 As Label
    Friend WithEvents lblXl As Label
    Friend WithEvents lblxpl As Label
    Friend WithEvents lblypl As Label
    Friend WithEvents pendice1 As Label
    Friend WithEvents lblYl As Label
    Friend WithEvents PLMS As Panel
    Friend WithEvents lblsc As TextBox
    Friend WithEvents lblmc As TextBox
    Friend WithEvents lbllc As TextBox
    Friend WithEvents lblS As TextBox
    Friend WithEvents lblM As TextBox
    Friend WithEvents lblL As TextBox
    Friend WithEvents lblscc As Label
    Friend WithEvents lblmcc As Label
    Friend WithEvents lbllcc As Label
    Friend WithEvents lblSf As Label
    Friend WithEvents lblMf As Label
    Friend WithEvents lblLf As Label
    Friend WithEvents pendice13 As Label
    Friend WithEvents pendice12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents pendice6 As Label
    Friend WithEvents pendice8 As Label
    Friend WithEvents pendice9 As Label
    Friend WithEvents pendice11 As Label
    Friend WithEvents pendice7 As Label
    Friend WithEvents pendice10 As Label
    Friend WithEvents pendice14 As Label
    Friend WithEvents pendice15 As Label
    Friend WithEvents lbl1H As Label
    Friend WithEvents lbl1V As Label
    Friend WithEvents lbl0 As Label
End Class
