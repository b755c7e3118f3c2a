<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDWlGraphics
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Labelx As System.Windows.Forms.Label
    Friend WithEvents Labely As System.Windows.Forms.Label
    Friend WithEvents PBGrafico As System.Windows.Forms.PictureBox
    Friend WithEvents GBWlOD1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCOD As System.Windows.Forms.Label
    Friend WithEvents lblOD As System.Windows.Forms.Label
    Friend WithEvents txtOD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCOD1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtxOD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtyOD1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice5 As System.Windows.Forms.Label
    Friend WithEvents pendice6 As System.Windows.Forms.Label
    Friend WithEvents lblyd1 As System.Windows.Forms.Label
    Friend WithEvents lblxd1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Labely = New System.Windows.Forms.Label()
        Me.Labelx = New System.Windows.Forms.Label()
        Me.PBGrafico = New System.Windows.Forms.PictureBox()
        Me.GBWlOD1 = New System.Windows.Forms.GroupBox()
        Me.PanelCCWL1 = New System.Windows.Forms.Panel()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.lblyc1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtyCOD1 = New System.Windows.Forms.TextBox()
        Me.txtxCOD1 = New System.Windows.Forms.TextBox()
        Me.txtPC1 = New System.Windows.Forms.TextBox()
        Me.lblPC = New System.Windows.Forms.Label()
        Me.txtPE1 = New System.Windows.Forms.TextBox()
        Me.lblPE = New System.Windows.Forms.Label()
        Me.lblxc1 = New System.Windows.Forms.Label()
        Me.PanelCWL1 = New System.Windows.Forms.Panel()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtxOD1 = New System.Windows.Forms.TextBox()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.txtyOD1 = New System.Windows.Forms.TextBox()
        Me.lblxd1 = New System.Windows.Forms.Label()
        Me.lblyd1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCOD1 = New System.Windows.Forms.TextBox()
        Me.txtOD1 = New System.Windows.Forms.TextBox()
        Me.lblOD = New System.Windows.Forms.Label()
        Me.lblCOD = New System.Windows.Forms.Label()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GBWlOD2 = New System.Windows.Forms.GroupBox()
        Me.PanelCCWL2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblyc2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtyCOD2 = New System.Windows.Forms.TextBox()
        Me.txtxCOD2 = New System.Windows.Forms.TextBox()
        Me.txtPC2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPE2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblxc2 = New System.Windows.Forms.Label()
        Me.PanelCWL2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblyd2 = New System.Windows.Forms.Label()
        Me.lblxd2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtyOD2 = New System.Windows.Forms.TextBox()
        Me.txtxOD2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtCOD2 = New System.Windows.Forms.TextBox()
        Me.txtOD2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GBRepeatValue = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CNVal = New System.Windows.Forms.Panel()
        Me.pendicenx = New System.Windows.Forms.Label()
        Me.pendiceny = New System.Windows.Forms.Label()
        Me.txtxN = New System.Windows.Forms.TextBox()
        Me.txtyN = New System.Windows.Forms.TextBox()
        Me.lblxn = New System.Windows.Forms.Label()
        Me.lblyn = New System.Windows.Forms.Label()
        Me.PCVal = New System.Windows.Forms.Panel()
        Me.pendiceccy = New System.Windows.Forms.Label()
        Me.pendiceccx = New System.Windows.Forms.Label()
        Me.txtxC = New System.Windows.Forms.TextBox()
        Me.txtyC = New System.Windows.Forms.TextBox()
        Me.lblxcc = New System.Windows.Forms.Label()
        Me.lblycc = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBWlOD1.SuspendLayout()
        Me.PanelCCWL1.SuspendLayout()
        Me.PanelCWL1.SuspendLayout()
        Me.GBWlOD2.SuspendLayout()
        Me.PanelCCWL2.SuspendLayout()
        Me.PanelCWL2.SuspendLayout()
        Me.GBRepeatValue.SuspendLayout()
        Me.CNVal.SuspendLayout()
        Me.PCVal.SuspendLayout()
        Me.SuspendLayout()
        '
        'Labely
        '
        Me.Labely.AutoSize = True
        Me.Labely.BackColor = System.Drawing.Color.White
        Me.Labely.Location = New System.Drawing.Point(26, 37)
        Me.Labely.Name = "Labely"
        Me.Labely.Size = New System.Drawing.Size(15, 18)
        Me.Labely.TabIndex = 15
        Me.Labely.Text = "y"
        Me.Labely.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelx
        '
        Me.Labelx.AutoSize = True
        Me.Labelx.BackColor = System.Drawing.Color.White
        Me.Labelx.Location = New System.Drawing.Point(479, 480)
        Me.Labelx.Name = "Labelx"
        Me.Labelx.Size = New System.Drawing.Size(15, 18)
        Me.Labelx.TabIndex = 14
        Me.Labelx.Text = "x"
        Me.Labelx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBGrafico
        '
        Me.PBGrafico.BackColor = System.Drawing.Color.White
        Me.PBGrafico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGrafico.Location = New System.Drawing.Point(12, 12)
        Me.PBGrafico.Name = "PBGrafico"
        Me.PBGrafico.Size = New System.Drawing.Size(501, 527)
        Me.PBGrafico.TabIndex = 15
        Me.PBGrafico.TabStop = False
        '
        'GBWlOD1
        '
        Me.GBWlOD1.Controls.Add(Me.PanelCCWL1)
        Me.GBWlOD1.Controls.Add(Me.PanelCWL1)
        Me.GBWlOD1.Controls.Add(Me.Label8)
        Me.GBWlOD1.Controls.Add(Me.Label7)
        Me.GBWlOD1.Controls.Add(Me.txtCOD1)
        Me.GBWlOD1.Controls.Add(Me.txtOD1)
        Me.GBWlOD1.Controls.Add(Me.lblOD)
        Me.GBWlOD1.Controls.Add(Me.lblCOD)
        Me.GBWlOD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBWlOD1.ForeColor = System.Drawing.Color.Black
        Me.GBWlOD1.Location = New System.Drawing.Point(521, 3)
        Me.GBWlOD1.Name = "GBWlOD1"
        Me.GBWlOD1.Size = New System.Drawing.Size(299, 242)
        Me.GBWlOD1.TabIndex = 26
        Me.GBWlOD1.TabStop = False
        '
        'PanelCCWL1
        '
        Me.PanelCCWL1.Controls.Add(Me.pendice4)
        Me.PanelCCWL1.Controls.Add(Me.pendice3)
        Me.PanelCCWL1.Controls.Add(Me.lblyc1)
        Me.PanelCCWL1.Controls.Add(Me.Label16)
        Me.PanelCCWL1.Controls.Add(Me.txtyCOD1)
        Me.PanelCCWL1.Controls.Add(Me.txtxCOD1)
        Me.PanelCCWL1.Controls.Add(Me.txtPC1)
        Me.PanelCCWL1.Controls.Add(Me.lblPC)
        Me.PanelCCWL1.Controls.Add(Me.txtPE1)
        Me.PanelCCWL1.Controls.Add(Me.lblPE)
        Me.PanelCCWL1.Controls.Add(Me.lblxc1)
        Me.PanelCCWL1.Location = New System.Drawing.Point(6, 138)
        Me.PanelCCWL1.Name = "PanelCCWL1"
        Me.PanelCCWL1.Size = New System.Drawing.Size(270, 102)
        Me.PanelCCWL1.TabIndex = 105
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.ForeColor = System.Drawing.Color.Blue
        Me.pendice4.Location = New System.Drawing.Point(145, 36)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(32, 9)
        Me.pendice4.TabIndex = 76
        Me.pendice4.Text = "SDO,10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.ForeColor = System.Drawing.Color.Blue
        Me.pendice3.Location = New System.Drawing.Point(18, 36)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(32, 9)
        Me.pendice3.TabIndex = 74
        Me.pendice3.Text = "SDO,10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'lblyc1
        '
        Me.lblyc1.AutoSize = True
        Me.lblyc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyc1.ForeColor = System.Drawing.Color.Blue
        Me.lblyc1.Location = New System.Drawing.Point(135, 24)
        Me.lblyc1.Name = "lblyc1"
        Me.lblyc1.Size = New System.Drawing.Size(15, 18)
        Me.lblyc1.TabIndex = 75
        Me.lblyc1.Text = "y"
        Me.lblyc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 18)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Cromaticity:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtyCOD1
        '
        Me.txtyCOD1.ForeColor = System.Drawing.Color.Blue
        Me.txtyCOD1.Location = New System.Drawing.Point(178, 21)
        Me.txtyCOD1.Name = "txtyCOD1"
        Me.txtyCOD1.ReadOnly = True
        Me.txtyCOD1.Size = New System.Drawing.Size(69, 24)
        Me.txtyCOD1.TabIndex = 69
        Me.txtyCOD1.Text = "0.00001"
        Me.txtyCOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxCOD1
        '
        Me.txtxCOD1.ForeColor = System.Drawing.Color.Blue
        Me.txtxCOD1.Location = New System.Drawing.Point(51, 21)
        Me.txtxCOD1.Name = "txtxCOD1"
        Me.txtxCOD1.ReadOnly = True
        Me.txtxCOD1.Size = New System.Drawing.Size(69, 24)
        Me.txtxCOD1.TabIndex = 68
        Me.txtxCOD1.Text = "0.00001"
        Me.txtxCOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPC1
        '
        Me.txtPC1.Location = New System.Drawing.Point(178, 75)
        Me.txtPC1.Name = "txtPC1"
        Me.txtPC1.ReadOnly = True
        Me.txtPC1.Size = New System.Drawing.Size(69, 24)
        Me.txtPC1.TabIndex = 71
        Me.txtPC1.Text = "0.00001"
        Me.txtPC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPC
        '
        Me.lblPC.AutoSize = True
        Me.lblPC.Location = New System.Drawing.Point(128, 54)
        Me.lblPC.Name = "lblPC"
        Me.lblPC.Size = New System.Drawing.Size(132, 18)
        Me.lblPC.TabIndex = 67
        Me.lblPC.Text = "Colorimetric purity:"
        Me.lblPC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPE1
        '
        Me.txtPE1.Location = New System.Drawing.Point(51, 75)
        Me.txtPE1.Name = "txtPE1"
        Me.txtPE1.ReadOnly = True
        Me.txtPE1.Size = New System.Drawing.Size(69, 24)
        Me.txtPE1.TabIndex = 70
        Me.txtPE1.Text = "0.00001"
        Me.txtPE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPE
        '
        Me.lblPE.AutoSize = True
        Me.lblPE.Location = New System.Drawing.Point(0, 54)
        Me.lblPE.Name = "lblPE"
        Me.lblPE.Size = New System.Drawing.Size(115, 18)
        Me.lblPE.TabIndex = 66
        Me.lblPE.Text = "Excitation purity:"
        Me.lblPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblxc1
        '
        Me.lblxc1.AutoSize = True
        Me.lblxc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxc1.ForeColor = System.Drawing.Color.Blue
        Me.lblxc1.Location = New System.Drawing.Point(7, 24)
        Me.lblxc1.Name = "lblxc1"
        Me.lblxc1.Size = New System.Drawing.Size(15, 18)
        Me.lblxc1.TabIndex = 73
        Me.lblxc1.Text = "x"
        Me.lblxc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelCWL1
        '
        Me.PanelCWL1.Controls.Add(Me.pendice1)
        Me.PanelCWL1.Controls.Add(Me.Label9)
        Me.PanelCWL1.Controls.Add(Me.txtxOD1)
        Me.PanelCWL1.Controls.Add(Me.pendice2)
        Me.PanelCWL1.Controls.Add(Me.txtyOD1)
        Me.PanelCWL1.Controls.Add(Me.lblxd1)
        Me.PanelCWL1.Controls.Add(Me.lblyd1)
        Me.PanelCWL1.Location = New System.Drawing.Point(6, 44)
        Me.PanelCWL1.Name = "PanelCWL1"
        Me.PanelCWL1.Size = New System.Drawing.Size(260, 48)
        Me.PanelCWL1.TabIndex = 66
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.ForeColor = System.Drawing.Color.Green
        Me.pendice1.Location = New System.Drawing.Point(18, 38)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(32, 9)
        Me.pendice1.TabIndex = 56
        Me.pendice1.Text = "SDO,10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 18)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "Chromaticity:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtxOD1
        '
        Me.txtxOD1.ForeColor = System.Drawing.Color.Green
        Me.txtxOD1.Location = New System.Drawing.Point(51, 21)
        Me.txtxOD1.Name = "txtxOD1"
        Me.txtxOD1.ReadOnly = True
        Me.txtxOD1.Size = New System.Drawing.Size(69, 24)
        Me.txtxOD1.TabIndex = 45
        Me.txtxOD1.Text = "0"
        Me.txtxOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.ForeColor = System.Drawing.Color.Green
        Me.pendice2.Location = New System.Drawing.Point(145, 35)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(32, 9)
        Me.pendice2.TabIndex = 58
        Me.pendice2.Text = "SDO,10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'txtyOD1
        '
        Me.txtyOD1.ForeColor = System.Drawing.Color.Green
        Me.txtyOD1.Location = New System.Drawing.Point(178, 21)
        Me.txtyOD1.Name = "txtyOD1"
        Me.txtyOD1.ReadOnly = True
        Me.txtyOD1.Size = New System.Drawing.Size(69, 24)
        Me.txtyOD1.TabIndex = 46
        Me.txtyOD1.Text = "0"
        Me.txtyOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxd1
        '
        Me.lblxd1.AutoSize = True
        Me.lblxd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxd1.ForeColor = System.Drawing.Color.Green
        Me.lblxd1.Location = New System.Drawing.Point(7, 24)
        Me.lblxd1.Name = "lblxd1"
        Me.lblxd1.Size = New System.Drawing.Size(15, 18)
        Me.lblxd1.TabIndex = 55
        Me.lblxd1.Text = "x"
        Me.lblxd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyd1
        '
        Me.lblyd1.AutoSize = True
        Me.lblyd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyd1.ForeColor = System.Drawing.Color.Green
        Me.lblyd1.Location = New System.Drawing.Point(135, 24)
        Me.lblyd1.Name = "lblyd1"
        Me.lblyd1.Size = New System.Drawing.Size(15, 18)
        Me.lblyd1.TabIndex = 57
        Me.lblyd1.Text = "y"
        Me.lblyd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(266, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 18)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "nm"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(266, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 18)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "nm"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCOD1
        '
        Me.txtCOD1.ForeColor = System.Drawing.Color.Blue
        Me.txtCOD1.Location = New System.Drawing.Point(180, 112)
        Me.txtCOD1.Name = "txtCOD1"
        Me.txtCOD1.ReadOnly = True
        Me.txtCOD1.Size = New System.Drawing.Size(80, 24)
        Me.txtCOD1.TabIndex = 47
        Me.txtCOD1.Text = "0"
        Me.txtCOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOD1
        '
        Me.txtOD1.ForeColor = System.Drawing.Color.Green
        Me.txtOD1.Location = New System.Drawing.Point(180, 20)
        Me.txtOD1.Name = "txtOD1"
        Me.txtOD1.ReadOnly = True
        Me.txtOD1.Size = New System.Drawing.Size(80, 24)
        Me.txtOD1.TabIndex = 44
        Me.txtOD1.Text = "0"
        Me.txtOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOD
        '
        Me.lblOD.AutoSize = True
        Me.lblOD.ForeColor = System.Drawing.Color.Green
        Me.lblOD.Location = New System.Drawing.Point(6, 20)
        Me.lblOD.Name = "lblOD"
        Me.lblOD.Size = New System.Drawing.Size(168, 18)
        Me.lblOD.TabIndex = 42
        Me.lblOD.Text = "DOMINANT wavelength:"
        Me.lblOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOD
        '
        Me.lblCOD.AutoSize = True
        Me.lblCOD.ForeColor = System.Drawing.Color.Blue
        Me.lblCOD.Location = New System.Drawing.Point(6, 94)
        Me.lblCOD.Name = "lblCOD"
        Me.lblCOD.Size = New System.Drawing.Size(229, 36)
        Me.lblCOD.TabIndex = 41
        Me.lblCOD.Text = "Wavelength COMPLEMENTARY " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the dominant:"
        Me.lblCOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.BackColor = System.Drawing.Color.White
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.ForeColor = System.Drawing.Color.Black
        Me.pendice5.Location = New System.Drawing.Point(491, 493)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(32, 9)
        Me.pendice5.TabIndex = 64
        Me.pendice5.Text = "SDO,10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.BackColor = System.Drawing.Color.White
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.ForeColor = System.Drawing.Color.Black
        Me.pendice6.Location = New System.Drawing.Point(37, 51)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(32, 9)
        Me.pendice6.TabIndex = 65
        Me.pendice6.Text = "SDO,10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(439, 16)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(69, 24)
        Me.ButtonSave.TabIndex = 100
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(772, 495)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 44)
        Me.ButtonOK.TabIndex = 103
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'GBWlOD2
        '
        Me.GBWlOD2.Controls.Add(Me.PanelCCWL2)
        Me.GBWlOD2.Controls.Add(Me.PanelCWL2)
        Me.GBWlOD2.Controls.Add(Me.Label13)
        Me.GBWlOD2.Controls.Add(Me.Label14)
        Me.GBWlOD2.Controls.Add(Me.txtCOD2)
        Me.GBWlOD2.Controls.Add(Me.txtOD2)
        Me.GBWlOD2.Controls.Add(Me.Label18)
        Me.GBWlOD2.Controls.Add(Me.Label19)
        Me.GBWlOD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBWlOD2.ForeColor = System.Drawing.Color.Black
        Me.GBWlOD2.Location = New System.Drawing.Point(521, 249)
        Me.GBWlOD2.Name = "GBWlOD2"
        Me.GBWlOD2.Size = New System.Drawing.Size(299, 242)
        Me.GBWlOD2.TabIndex = 104
        Me.GBWlOD2.TabStop = False
        Me.GBWlOD2.Visible = False
        '
        'PanelCCWL2
        '
        Me.PanelCCWL2.Controls.Add(Me.Label1)
        Me.PanelCCWL2.Controls.Add(Me.Label2)
        Me.PanelCCWL2.Controls.Add(Me.lblyc2)
        Me.PanelCCWL2.Controls.Add(Me.Label6)
        Me.PanelCCWL2.Controls.Add(Me.txtyCOD2)
        Me.PanelCCWL2.Controls.Add(Me.txtxCOD2)
        Me.PanelCCWL2.Controls.Add(Me.txtPC2)
        Me.PanelCCWL2.Controls.Add(Me.Label15)
        Me.PanelCCWL2.Controls.Add(Me.txtPE2)
        Me.PanelCCWL2.Controls.Add(Me.Label17)
        Me.PanelCCWL2.Controls.Add(Me.lblxc2)
        Me.PanelCCWL2.Location = New System.Drawing.Point(6, 138)
        Me.PanelCCWL2.Name = "PanelCCWL2"
        Me.PanelCCWL2.Size = New System.Drawing.Size(270, 102)
        Me.PanelCCWL2.TabIndex = 105
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(145, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 9)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "SDO,10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 9)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "SDO,10"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'lblyc2
        '
        Me.lblyc2.AutoSize = True
        Me.lblyc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyc2.ForeColor = System.Drawing.Color.Blue
        Me.lblyc2.Location = New System.Drawing.Point(135, 24)
        Me.lblyc2.Name = "lblyc2"
        Me.lblyc2.Size = New System.Drawing.Size(15, 18)
        Me.lblyc2.TabIndex = 75
        Me.lblyc2.Text = "y"
        Me.lblyc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 18)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Cromaticity:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtyCOD2
        '
        Me.txtyCOD2.ForeColor = System.Drawing.Color.Blue
        Me.txtyCOD2.Location = New System.Drawing.Point(178, 21)
        Me.txtyCOD2.Name = "txtyCOD2"
        Me.txtyCOD2.ReadOnly = True
        Me.txtyCOD2.Size = New System.Drawing.Size(69, 24)
        Me.txtyCOD2.TabIndex = 69
        Me.txtyCOD2.Text = "0.00001"
        Me.txtyCOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxCOD2
        '
        Me.txtxCOD2.ForeColor = System.Drawing.Color.Blue
        Me.txtxCOD2.Location = New System.Drawing.Point(51, 21)
        Me.txtxCOD2.Name = "txtxCOD2"
        Me.txtxCOD2.ReadOnly = True
        Me.txtxCOD2.Size = New System.Drawing.Size(69, 24)
        Me.txtxCOD2.TabIndex = 68
        Me.txtxCOD2.Text = "0.00001"
        Me.txtxCOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPC2
        '
        Me.txtPC2.Location = New System.Drawing.Point(180, 75)
        Me.txtPC2.Name = "txtPC2"
        Me.txtPC2.ReadOnly = True
        Me.txtPC2.Size = New System.Drawing.Size(69, 24)
        Me.txtPC2.TabIndex = 71
        Me.txtPC2.Text = "0.00001"
        Me.txtPC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(128, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(132, 18)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "Colorimetric purity:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPE2
        '
        Me.txtPE2.Location = New System.Drawing.Point(52, 75)
        Me.txtPE2.Name = "txtPE2"
        Me.txtPE2.ReadOnly = True
        Me.txtPE2.Size = New System.Drawing.Size(69, 24)
        Me.txtPE2.TabIndex = 70
        Me.txtPE2.Text = "0.00001"
        Me.txtPE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(0, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 18)
        Me.Label17.TabIndex = 66
        Me.Label17.Text = "Excitation purity:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblxc2
        '
        Me.lblxc2.AutoSize = True
        Me.lblxc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxc2.ForeColor = System.Drawing.Color.Blue
        Me.lblxc2.Location = New System.Drawing.Point(7, 24)
        Me.lblxc2.Name = "lblxc2"
        Me.lblxc2.Size = New System.Drawing.Size(15, 18)
        Me.lblxc2.TabIndex = 73
        Me.lblxc2.Text = "x"
        Me.lblxc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelCWL2
        '
        Me.PanelCWL2.Controls.Add(Me.Label3)
        Me.PanelCWL2.Controls.Add(Me.Label4)
        Me.PanelCWL2.Controls.Add(Me.lblyd2)
        Me.PanelCWL2.Controls.Add(Me.lblxd2)
        Me.PanelCWL2.Controls.Add(Me.Label12)
        Me.PanelCWL2.Controls.Add(Me.txtyOD2)
        Me.PanelCWL2.Controls.Add(Me.txtxOD2)
        Me.PanelCWL2.Location = New System.Drawing.Point(6, 44)
        Me.PanelCWL2.Name = "PanelCWL2"
        Me.PanelCWL2.Size = New System.Drawing.Size(260, 48)
        Me.PanelCWL2.TabIndex = 105
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(145, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 9)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "SDO,10"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(18, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 9)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "SDO,10"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'lblyd2
        '
        Me.lblyd2.AutoSize = True
        Me.lblyd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyd2.ForeColor = System.Drawing.Color.Green
        Me.lblyd2.Location = New System.Drawing.Point(135, 24)
        Me.lblyd2.Name = "lblyd2"
        Me.lblyd2.Size = New System.Drawing.Size(15, 18)
        Me.lblyd2.TabIndex = 64
        Me.lblyd2.Text = "y"
        Me.lblyd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxd2
        '
        Me.lblxd2.AutoSize = True
        Me.lblxd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxd2.ForeColor = System.Drawing.Color.Green
        Me.lblxd2.Location = New System.Drawing.Point(7, 24)
        Me.lblxd2.Name = "lblxd2"
        Me.lblxd2.Size = New System.Drawing.Size(15, 18)
        Me.lblxd2.TabIndex = 62
        Me.lblxd2.Text = "x"
        Me.lblxd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 18)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Chromaticity:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtyOD2
        '
        Me.txtyOD2.ForeColor = System.Drawing.Color.Green
        Me.txtyOD2.Location = New System.Drawing.Point(178, 21)
        Me.txtyOD2.Name = "txtyOD2"
        Me.txtyOD2.ReadOnly = True
        Me.txtyOD2.Size = New System.Drawing.Size(69, 24)
        Me.txtyOD2.TabIndex = 61
        Me.txtyOD2.Text = "0"
        Me.txtyOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxOD2
        '
        Me.txtxOD2.ForeColor = System.Drawing.Color.Green
        Me.txtxOD2.Location = New System.Drawing.Point(51, 21)
        Me.txtxOD2.Name = "txtxOD2"
        Me.txtxOD2.ReadOnly = True
        Me.txtxOD2.Size = New System.Drawing.Size(69, 24)
        Me.txtxOD2.TabIndex = 59
        Me.txtxOD2.Text = "0"
        Me.txtxOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(266, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 18)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "nm"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(266, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 18)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "nm"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCOD2
        '
        Me.txtCOD2.ForeColor = System.Drawing.Color.Blue
        Me.txtCOD2.Location = New System.Drawing.Point(180, 112)
        Me.txtCOD2.Name = "txtCOD2"
        Me.txtCOD2.ReadOnly = True
        Me.txtCOD2.Size = New System.Drawing.Size(80, 24)
        Me.txtCOD2.TabIndex = 55
        Me.txtCOD2.Text = "0"
        Me.txtCOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOD2
        '
        Me.txtOD2.ForeColor = System.Drawing.Color.Green
        Me.txtOD2.Location = New System.Drawing.Point(180, 20)
        Me.txtOD2.Name = "txtOD2"
        Me.txtOD2.ReadOnly = True
        Me.txtOD2.Size = New System.Drawing.Size(80, 24)
        Me.txtOD2.TabIndex = 52
        Me.txtOD2.Text = "0"
        Me.txtOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(6, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(168, 18)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "DOMINANT wavelength:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(6, 94)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(229, 36)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Wavelength COMPLEMENTARY " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the dominant:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBRepeatValue
        '
        Me.GBRepeatValue.Controls.Add(Me.Label5)
        Me.GBRepeatValue.Controls.Add(Me.CNVal)
        Me.GBRepeatValue.Controls.Add(Me.PCVal)
        Me.GBRepeatValue.Controls.Add(Me.Label10)
        Me.GBRepeatValue.Location = New System.Drawing.Point(521, 249)
        Me.GBRepeatValue.Name = "GBRepeatValue"
        Me.GBRepeatValue.Size = New System.Drawing.Size(299, 158)
        Me.GBRepeatValue.TabIndex = 105
        Me.GBRepeatValue.TabStop = False
        Me.GBRepeatValue.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(202, 18)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Neutral stimulus chromaticity:"
        '
        'CNVal
        '
        Me.CNVal.Controls.Add(Me.pendicenx)
        Me.CNVal.Controls.Add(Me.pendiceny)
        Me.CNVal.Controls.Add(Me.txtxN)
        Me.CNVal.Controls.Add(Me.txtyN)
        Me.CNVal.Controls.Add(Me.lblxn)
        Me.CNVal.Controls.Add(Me.lblyn)
        Me.CNVal.Location = New System.Drawing.Point(6, 37)
        Me.CNVal.Name = "CNVal"
        Me.CNVal.Size = New System.Drawing.Size(260, 46)
        Me.CNVal.TabIndex = 27
        '
        'pendicenx
        '
        Me.pendicenx.AutoSize = True
        Me.pendicenx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendicenx.ForeColor = System.Drawing.Color.Black
        Me.pendicenx.Location = New System.Drawing.Point(14, 25)
        Me.pendicenx.Name = "pendicenx"
        Me.pendicenx.Size = New System.Drawing.Size(38, 9)
        Me.pendicenx.TabIndex = 65
        Me.pendicenx.Text = "SDO,10,n"
        Me.pendicenx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendiceny
        '
        Me.pendiceny.AutoSize = True
        Me.pendiceny.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceny.ForeColor = System.Drawing.Color.Black
        Me.pendiceny.Location = New System.Drawing.Point(143, 25)
        Me.pendiceny.Name = "pendiceny"
        Me.pendiceny.Size = New System.Drawing.Size(38, 9)
        Me.pendiceny.TabIndex = 64
        Me.pendiceny.Text = "SDO,10,n"
        Me.pendiceny.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtxN
        '
        Me.txtxN.Location = New System.Drawing.Point(52, 10)
        Me.txtxN.Name = "txtxN"
        Me.txtxN.ReadOnly = True
        Me.txtxN.Size = New System.Drawing.Size(69, 24)
        Me.txtxN.TabIndex = 43
        Me.txtxN.Text = "0.33"
        Me.txtxN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyN
        '
        Me.txtyN.Location = New System.Drawing.Point(180, 10)
        Me.txtyN.Name = "txtyN"
        Me.txtyN.ReadOnly = True
        Me.txtyN.Size = New System.Drawing.Size(69, 24)
        Me.txtyN.TabIndex = 44
        Me.txtyN.Text = "0.33"
        Me.txtyN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxn
        '
        Me.lblxn.AutoSize = True
        Me.lblxn.Location = New System.Drawing.Point(2, 13)
        Me.lblxn.Name = "lblxn"
        Me.lblxn.Size = New System.Drawing.Size(15, 18)
        Me.lblxn.TabIndex = 45
        Me.lblxn.Text = "x"
        Me.lblxn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyn
        '
        Me.lblyn.AutoSize = True
        Me.lblyn.Location = New System.Drawing.Point(132, 13)
        Me.lblyn.Name = "lblyn"
        Me.lblyn.Size = New System.Drawing.Size(15, 18)
        Me.lblyn.TabIndex = 46
        Me.lblyn.Text = "y"
        Me.lblyn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCVal
        '
        Me.PCVal.Controls.Add(Me.pendiceccy)
        Me.PCVal.Controls.Add(Me.pendiceccx)
        Me.PCVal.Controls.Add(Me.txtxC)
        Me.PCVal.Controls.Add(Me.txtyC)
        Me.PCVal.Controls.Add(Me.lblxcc)
        Me.PCVal.Controls.Add(Me.lblycc)
        Me.PCVal.Location = New System.Drawing.Point(6, 110)
        Me.PCVal.Name = "PCVal"
        Me.PCVal.Size = New System.Drawing.Size(260, 44)
        Me.PCVal.TabIndex = 42
        '
        'pendiceccy
        '
        Me.pendiceccy.AutoSize = True
        Me.pendiceccy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceccy.ForeColor = System.Drawing.Color.Black
        Me.pendiceccy.Location = New System.Drawing.Point(143, 25)
        Me.pendiceccy.Name = "pendiceccy"
        Me.pendiceccy.Size = New System.Drawing.Size(32, 9)
        Me.pendiceccy.TabIndex = 67
        Me.pendiceccy.Text = "SDO,10"
        Me.pendiceccy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendiceccy.Visible = False
        '
        'pendiceccx
        '
        Me.pendiceccx.AutoSize = True
        Me.pendiceccx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceccx.ForeColor = System.Drawing.Color.Black
        Me.pendiceccx.Location = New System.Drawing.Point(14, 25)
        Me.pendiceccx.Name = "pendiceccx"
        Me.pendiceccx.Size = New System.Drawing.Size(32, 9)
        Me.pendiceccx.TabIndex = 68
        Me.pendiceccx.Text = "SDO,10"
        Me.pendiceccx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendiceccx.Visible = False
        '
        'txtxC
        '
        Me.txtxC.Location = New System.Drawing.Point(52, 10)
        Me.txtxC.Name = "txtxC"
        Me.txtxC.ReadOnly = True
        Me.txtxC.Size = New System.Drawing.Size(69, 24)
        Me.txtxC.TabIndex = 43
        Me.txtxC.Text = "0.2"
        Me.txtxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyC
        '
        Me.txtyC.Location = New System.Drawing.Point(180, 10)
        Me.txtyC.Name = "txtyC"
        Me.txtyC.ReadOnly = True
        Me.txtyC.Size = New System.Drawing.Size(69, 24)
        Me.txtyC.TabIndex = 44
        Me.txtyC.Text = "0.3"
        Me.txtyC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxcc
        '
        Me.lblxcc.AutoSize = True
        Me.lblxcc.Location = New System.Drawing.Point(2, 12)
        Me.lblxcc.Name = "lblxcc"
        Me.lblxcc.Size = New System.Drawing.Size(15, 18)
        Me.lblxcc.TabIndex = 45
        Me.lblxcc.Text = "x"
        Me.lblxcc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblycc
        '
        Me.lblycc.AutoSize = True
        Me.lblycc.Location = New System.Drawing.Point(132, 12)
        Me.lblycc.Name = "lblycc"
        Me.lblycc.Size = New System.Drawing.Size(15, 18)
        Me.lblycc.TabIndex = 46
        Me.lblycc.Text = "y"
        Me.lblycc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 18)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Colour sample chromaticity:"
        '
        'frmDWlGraphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(830, 544)
        Me.Controls.Add(Me.GBRepeatValue)
        Me.Controls.Add(Me.GBWlOD2)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.pendice6)
        Me.Controls.Add(Me.Labely)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.pendice5)
        Me.Controls.Add(Me.GBWlOD1)
        Me.Controls.Add(Me.Labelx)
        Me.Controls.Add(Me.PBGrafico)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmDWlGraphics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dominant wavelength and purity"
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBWlOD1.ResumeLayout(False)
        Me.GBWlOD1.PerformLayout()
        Me.PanelCCWL1.ResumeLayout(False)
        Me.PanelCCWL1.PerformLayout()
        Me.PanelCWL1.ResumeLayout(False)
        Me.PanelCWL1.PerformLayout()
        Me.GBWlOD2.ResumeLayout(False)
        Me.GBWlOD2.PerformLayout()
        Me.PanelCCWL2.ResumeLayout(False)
        Me.PanelCCWL2.PerformLayout()
        Me.PanelCWL2.ResumeLayout(False)
        Me.PanelCWL2.PerformLayout()
        Me.GBRepeatValue.ResumeLayout(False)
        Me.GBRepeatValue.PerformLayout()
        Me.CNVal.ResumeLayout(False)
        Me.CNVal.PerformLayout()
        Me.PCVal.ResumeLayout(False)
        Me.PCVal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents GBWlOD2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtCOD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtOD2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PanelCCWL1 As System.Windows.Forms.Panel
    Friend WithEvents pendice4 As System.Windows.Forms.Label
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents lblyc1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtyCOD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtxCOD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPC1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPC As System.Windows.Forms.Label
    Friend WithEvents txtPE1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPE As System.Windows.Forms.Label
    Friend WithEvents lblxc1 As System.Windows.Forms.Label
    Friend WithEvents PanelCWL1 As System.Windows.Forms.Panel
    Friend WithEvents PanelCCWL2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblyc2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtyCOD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtxCOD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtPE2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblxc2 As System.Windows.Forms.Label
    Friend WithEvents PanelCWL2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblyd2 As System.Windows.Forms.Label
    Friend WithEvents lblxd2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtyOD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtxOD2 As System.Windows.Forms.TextBox
    Friend WithEvents GBRepeatValue As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CNVal As System.Windows.Forms.Panel
    Friend WithEvents pendicenx As System.Windows.Forms.Label
    Friend WithEvents pendiceny As System.Windows.Forms.Label
    Friend WithEvents txtxN As System.Windows.Forms.TextBox
    Friend WithEvents txtyN As System.Windows.Forms.TextBox
    Friend WithEvents lblxn As System.Windows.Forms.Label
    Friend WithEvents lblyn As System.Windows.Forms.Label
    Friend WithEvents PCVal As System.Windows.Forms.Panel
    Friend WithEvents pendiceccy As System.Windows.Forms.Label
    Friend WithEvents pendiceccx As System.Windows.Forms.Label
    Friend WithEvents txtxC As System.Windows.Forms.TextBox
    Friend WithEvents txtyC As System.Windows.Forms.TextBox
    Friend WithEvents lblxcc As System.Windows.Forms.Label
    Friend WithEvents lblycc As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
