<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpectra2001000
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.lbl500 = New System.Windows.Forms.Label
        Me.lbl400 = New System.Windows.Forms.Label
        Me.lbl600 = New System.Windows.Forms.Label
        Me.lbl360 = New System.Windows.Forms.Label
        Me.lbl700 = New System.Windows.Forms.Label
        Me.lbl780 = New System.Windows.Forms.Label
        Me.lbl800 = New System.Windows.Forms.Label
        Me.lbl900 = New System.Windows.Forms.Label
        Me.lbl200 = New System.Windows.Forms.Label
        Me.lbl1000 = New System.Windows.Forms.Label
        Me.lbl300 = New System.Windows.Forms.Label
        Me.PBSpectra = New System.Windows.Forms.PictureBox
        Me.lblMaxGr = New System.Windows.Forms.Label
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.PanelCSP = New System.Windows.Forms.Panel
        Me.GBCurrentPoint = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPCurrentPoint = New System.Windows.Forms.TextBox
        Me.lblWlCurrentPoint = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GBLight = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblCSPP = New System.Windows.Forms.TextBox
        Me.lblCSPWl = New System.Windows.Forms.TextBox
        Me.lblxls = New System.Windows.Forms.Label
        Me.lblyls = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.ButtonSaveCSP = New System.Windows.Forms.Button
        Me.ButtonDrawSP = New System.Windows.Forms.Button
        Me.lblSpectraName1 = New System.Windows.Forms.Label
        Me.lblSpectraName2 = New System.Windows.Forms.Label
        Me.lblSpectraName3 = New System.Windows.Forms.Label
        Me.lblSpectraName4 = New System.Windows.Forms.Label
        Me.lblSpectraName5 = New System.Windows.Forms.Label
        Me.lblSpectraName6 = New System.Windows.Forms.Label
        Me.lblSpectraName7 = New System.Windows.Forms.Label
        Me.lblSpectraName8 = New System.Windows.Forms.Label
        Me.lblSpectraName9 = New System.Windows.Forms.Label
        Me.lblSpectraName10 = New System.Windows.Forms.Label
        Me.lblSpectraName0 = New System.Windows.Forms.Label
        Me.VSBGrey = New System.Windows.Forms.VScrollBar
        CType(Me.PBSpectra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCSP.SuspendLayout()
        Me.GBCurrentPoint.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GBLight.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(776, 371)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(56, 50)
        Me.ButtonOK.TabIndex = 132
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'lbl500
        '
        Me.lbl500.AutoSize = True
        Me.lbl500.Location = New System.Drawing.Point(644, 425)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(57, 18)
        Me.lbl500.TabIndex = 134
        Me.lbl500.Text = "500 nm"
        '
        'lbl400
        '
        Me.lbl400.AutoSize = True
        Me.lbl400.Location = New System.Drawing.Point(644, 425)
        Me.lbl400.Name = "lbl400"
        Me.lbl400.Size = New System.Drawing.Size(57, 18)
        Me.lbl400.TabIndex = 133
        Me.lbl400.Text = "400 nm"
        '
        'lbl600
        '
        Me.lbl600.AutoSize = True
        Me.lbl600.Location = New System.Drawing.Point(644, 425)
        Me.lbl600.Name = "lbl600"
        Me.lbl600.Size = New System.Drawing.Size(57, 18)
        Me.lbl600.TabIndex = 135
        Me.lbl600.Text = "600 nm"
        '
        'lbl360
        '
        Me.lbl360.AutoSize = True
        Me.lbl360.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl360.ForeColor = System.Drawing.Color.Gray
        Me.lbl360.Location = New System.Drawing.Point(746, 427)
        Me.lbl360.Name = "lbl360"
        Me.lbl360.Size = New System.Drawing.Size(49, 15)
        Me.lbl360.TabIndex = 138
        Me.lbl360.Text = "360 nm"
        '
        'lbl700
        '
        Me.lbl700.AutoSize = True
        Me.lbl700.Location = New System.Drawing.Point(644, 425)
        Me.lbl700.Name = "lbl700"
        Me.lbl700.Size = New System.Drawing.Size(57, 18)
        Me.lbl700.TabIndex = 136
        Me.lbl700.Text = "700 nm"
        '
        'lbl780
        '
        Me.lbl780.AutoSize = True
        Me.lbl780.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl780.ForeColor = System.Drawing.Color.Gray
        Me.lbl780.Location = New System.Drawing.Point(731, 427)
        Me.lbl780.Name = "lbl780"
        Me.lbl780.Size = New System.Drawing.Size(49, 15)
        Me.lbl780.TabIndex = 137
        Me.lbl780.Text = "780 nm"
        '
        'lbl800
        '
        Me.lbl800.AutoSize = True
        Me.lbl800.Location = New System.Drawing.Point(644, 425)
        Me.lbl800.Name = "lbl800"
        Me.lbl800.Size = New System.Drawing.Size(57, 18)
        Me.lbl800.TabIndex = 139
        Me.lbl800.Text = "800 nm"
        '
        'lbl900
        '
        Me.lbl900.AutoSize = True
        Me.lbl900.Location = New System.Drawing.Point(644, 425)
        Me.lbl900.Name = "lbl900"
        Me.lbl900.Size = New System.Drawing.Size(57, 18)
        Me.lbl900.TabIndex = 140
        Me.lbl900.Text = "900 nm"
        '
        'lbl200
        '
        Me.lbl200.AutoSize = True
        Me.lbl200.Location = New System.Drawing.Point(644, 425)
        Me.lbl200.Name = "lbl200"
        Me.lbl200.Size = New System.Drawing.Size(57, 18)
        Me.lbl200.TabIndex = 141
        Me.lbl200.Text = "200 nm"
        '
        'lbl1000
        '
        Me.lbl1000.AutoSize = True
        Me.lbl1000.Location = New System.Drawing.Point(644, 425)
        Me.lbl1000.Name = "lbl1000"
        Me.lbl1000.Size = New System.Drawing.Size(65, 18)
        Me.lbl1000.TabIndex = 142
        Me.lbl1000.Text = "1000 nm"
        '
        'lbl300
        '
        Me.lbl300.AutoSize = True
        Me.lbl300.Location = New System.Drawing.Point(631, 424)
        Me.lbl300.Name = "lbl300"
        Me.lbl300.Size = New System.Drawing.Size(57, 18)
        Me.lbl300.TabIndex = 143
        Me.lbl300.Text = "300 nm"
        '
        'PBSpectra
        '
        Me.PBSpectra.BackColor = System.Drawing.Color.White
        Me.PBSpectra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBSpectra.Location = New System.Drawing.Point(12, 11)
        Me.PBSpectra.Name = "PBSpectra"
        Me.PBSpectra.Size = New System.Drawing.Size(801, 320)
        Me.PBSpectra.TabIndex = 25
        Me.PBSpectra.TabStop = False
        '
        'lblMaxGr
        '
        Me.lblMaxGr.BackColor = System.Drawing.Color.White
        Me.lblMaxGr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxGr.ForeColor = System.Drawing.Color.Black
        Me.lblMaxGr.Location = New System.Drawing.Point(21, 18)
        Me.lblMaxGr.Name = "lblMaxGr"
        Me.lblMaxGr.Size = New System.Drawing.Size(78, 18)
        Me.lblMaxGr.TabIndex = 47
        Me.lblMaxGr.Text = "0.0000001"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(749, 15)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 102
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PanelCSP
        '
        Me.PanelCSP.Controls.Add(Me.GBCurrentPoint)
        Me.PanelCSP.Controls.Add(Me.GBLight)
        Me.PanelCSP.Controls.Add(Me.ButtonReset)
        Me.PanelCSP.Controls.Add(Me.ButtonSaveCSP)
        Me.PanelCSP.Controls.Add(Me.ButtonDrawSP)
        Me.PanelCSP.Location = New System.Drawing.Point(4, 352)
        Me.PanelCSP.Name = "PanelCSP"
        Me.PanelCSP.Size = New System.Drawing.Size(595, 84)
        Me.PanelCSP.TabIndex = 144
        Me.PanelCSP.Visible = False
        '
        'GBCurrentPoint
        '
        Me.GBCurrentPoint.Controls.Add(Me.Panel1)
        Me.GBCurrentPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBCurrentPoint.Location = New System.Drawing.Point(136, 3)
        Me.GBCurrentPoint.Margin = New System.Windows.Forms.Padding(2)
        Me.GBCurrentPoint.Name = "GBCurrentPoint"
        Me.GBCurrentPoint.Padding = New System.Windows.Forms.Padding(2)
        Me.GBCurrentPoint.Size = New System.Drawing.Size(124, 79)
        Me.GBCurrentPoint.TabIndex = 137
        Me.GBCurrentPoint.TabStop = False
        Me.GBCurrentPoint.Text = "Current point"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.lblPCurrentPoint)
        Me.Panel1.Controls.Add(Me.lblWlCurrentPoint)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(4, 19)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(113, 56)
        Me.Panel1.TabIndex = 52
        '
        'lblPCurrentPoint
        '
        Me.lblPCurrentPoint.Location = New System.Drawing.Point(40, 30)
        Me.lblPCurrentPoint.Margin = New System.Windows.Forms.Padding(2)
        Me.lblPCurrentPoint.Name = "lblPCurrentPoint"
        Me.lblPCurrentPoint.ReadOnly = True
        Me.lblPCurrentPoint.Size = New System.Drawing.Size(69, 24)
        Me.lblPCurrentPoint.TabIndex = 56
        Me.lblPCurrentPoint.Text = "0.00001"
        Me.lblPCurrentPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblWlCurrentPoint
        '
        Me.lblWlCurrentPoint.Location = New System.Drawing.Point(40, 2)
        Me.lblWlCurrentPoint.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWlCurrentPoint.Name = "lblWlCurrentPoint"
        Me.lblWlCurrentPoint.ReadOnly = True
        Me.lblWlCurrentPoint.Size = New System.Drawing.Size(69, 24)
        Me.lblWlCurrentPoint.TabIndex = 55
        Me.lblWlCurrentPoint.Text = "0.00001"
        Me.lblWlCurrentPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 24)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Wl"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 24)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "P"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBLight
        '
        Me.GBLight.Controls.Add(Me.Panel2)
        Me.GBLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLight.Location = New System.Drawing.Point(8, 3)
        Me.GBLight.Margin = New System.Windows.Forms.Padding(2)
        Me.GBLight.Name = "GBLight"
        Me.GBLight.Padding = New System.Windows.Forms.Padding(2)
        Me.GBLight.Size = New System.Drawing.Size(124, 79)
        Me.GBLight.TabIndex = 135
        Me.GBLight.TabStop = False
        Me.GBLight.Text = "Drawn point"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.lblCSPP)
        Me.Panel2.Controls.Add(Me.lblCSPWl)
        Me.Panel2.Controls.Add(Me.lblxls)
        Me.Panel2.Controls.Add(Me.lblyls)
        Me.Panel2.Location = New System.Drawing.Point(4, 19)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(113, 56)
        Me.Panel2.TabIndex = 52
        '
        'lblCSPP
        '
        Me.lblCSPP.Location = New System.Drawing.Point(40, 30)
        Me.lblCSPP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCSPP.Name = "lblCSPP"
        Me.lblCSPP.ReadOnly = True
        Me.lblCSPP.Size = New System.Drawing.Size(69, 24)
        Me.lblCSPP.TabIndex = 56
        Me.lblCSPP.Text = "0.00001"
        Me.lblCSPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCSPWl
        '
        Me.lblCSPWl.Location = New System.Drawing.Point(40, 2)
        Me.lblCSPWl.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCSPWl.Name = "lblCSPWl"
        Me.lblCSPWl.ReadOnly = True
        Me.lblCSPWl.Size = New System.Drawing.Size(69, 24)
        Me.lblCSPWl.TabIndex = 55
        Me.lblCSPWl.Text = "0.00001"
        Me.lblCSPWl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxls
        '
        Me.lblxls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxls.Location = New System.Drawing.Point(2, 2)
        Me.lblxls.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblxls.Name = "lblxls"
        Me.lblxls.Size = New System.Drawing.Size(34, 24)
        Me.lblxls.TabIndex = 15
        Me.lblxls.Text = "Wl"
        Me.lblxls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyls
        '
        Me.lblyls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyls.Location = New System.Drawing.Point(12, 30)
        Me.lblyls.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblyls.Name = "lblyls"
        Me.lblyls.Size = New System.Drawing.Size(24, 24)
        Me.lblyls.TabIndex = 57
        Me.lblyls.Text = "P"
        Me.lblyls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonReset
        '
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.Location = New System.Drawing.Point(383, 11)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(96, 48)
        Me.ButtonReset.TabIndex = 136
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonSaveCSP
        '
        Me.ButtonSaveCSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCSP.Location = New System.Drawing.Point(274, 11)
        Me.ButtonSaveCSP.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSaveCSP.Name = "ButtonSaveCSP"
        Me.ButtonSaveCSP.Size = New System.Drawing.Size(101, 48)
        Me.ButtonSaveCSP.TabIndex = 135
        Me.ButtonSaveCSP.Text = "Save to file (1 nm)"
        Me.ButtonSaveCSP.UseVisualStyleBackColor = True
        Me.ButtonSaveCSP.Visible = False
        '
        'ButtonDrawSP
        '
        Me.ButtonDrawSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawSP.Location = New System.Drawing.Point(487, 11)
        Me.ButtonDrawSP.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonDrawSP.Name = "ButtonDrawSP"
        Me.ButtonDrawSP.Size = New System.Drawing.Size(96, 48)
        Me.ButtonDrawSP.TabIndex = 133
        Me.ButtonDrawSP.Text = "Draw"
        Me.ButtonDrawSP.UseVisualStyleBackColor = True
        '
        'lblSpectraName1
        '
        Me.lblSpectraName1.BackColor = System.Drawing.Color.White
        Me.lblSpectraName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName1.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName1.Location = New System.Drawing.Point(18, 54)
        Me.lblSpectraName1.Name = "lblSpectraName1"
        Me.lblSpectraName1.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName1.TabIndex = 145
        Me.lblSpectraName1.Text = "Spectra1"
        Me.lblSpectraName1.Visible = False
        '
        'lblSpectraName2
        '
        Me.lblSpectraName2.BackColor = System.Drawing.Color.White
        Me.lblSpectraName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName2.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName2.Location = New System.Drawing.Point(18, 72)
        Me.lblSpectraName2.Name = "lblSpectraName2"
        Me.lblSpectraName2.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName2.TabIndex = 146
        Me.lblSpectraName2.Text = "Spectra2"
        Me.lblSpectraName2.Visible = False
        '
        'lblSpectraName3
        '
        Me.lblSpectraName3.BackColor = System.Drawing.Color.White
        Me.lblSpectraName3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName3.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName3.Location = New System.Drawing.Point(18, 90)
        Me.lblSpectraName3.Name = "lblSpectraName3"
        Me.lblSpectraName3.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName3.TabIndex = 147
        Me.lblSpectraName3.Text = "Spectra3"
        Me.lblSpectraName3.Visible = False
        '
        'lblSpectraName4
        '
        Me.lblSpectraName4.BackColor = System.Drawing.Color.White
        Me.lblSpectraName4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName4.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName4.Location = New System.Drawing.Point(18, 108)
        Me.lblSpectraName4.Name = "lblSpectraName4"
        Me.lblSpectraName4.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName4.TabIndex = 148
        Me.lblSpectraName4.Text = "Spectra4"
        Me.lblSpectraName4.Visible = False
        '
        'lblSpectraName5
        '
        Me.lblSpectraName5.BackColor = System.Drawing.Color.White
        Me.lblSpectraName5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName5.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName5.Location = New System.Drawing.Point(18, 126)
        Me.lblSpectraName5.Name = "lblSpectraName5"
        Me.lblSpectraName5.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName5.TabIndex = 149
        Me.lblSpectraName5.Text = "Spectra5"
        Me.lblSpectraName5.Visible = False
        '
        'lblSpectraName6
        '
        Me.lblSpectraName6.BackColor = System.Drawing.Color.White
        Me.lblSpectraName6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName6.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName6.Location = New System.Drawing.Point(18, 144)
        Me.lblSpectraName6.Name = "lblSpectraName6"
        Me.lblSpectraName6.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName6.TabIndex = 150
        Me.lblSpectraName6.Text = "Spectra6"
        Me.lblSpectraName6.Visible = False
        '
        'lblSpectraName7
        '
        Me.lblSpectraName7.BackColor = System.Drawing.Color.White
        Me.lblSpectraName7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName7.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName7.Location = New System.Drawing.Point(18, 162)
        Me.lblSpectraName7.Name = "lblSpectraName7"
        Me.lblSpectraName7.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName7.TabIndex = 151
        Me.lblSpectraName7.Text = "Spectra7"
        Me.lblSpectraName7.Visible = False
        '
        'lblSpectraName8
        '
        Me.lblSpectraName8.BackColor = System.Drawing.Color.White
        Me.lblSpectraName8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName8.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName8.Location = New System.Drawing.Point(18, 180)
        Me.lblSpectraName8.Name = "lblSpectraName8"
        Me.lblSpectraName8.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName8.TabIndex = 152
        Me.lblSpectraName8.Text = "Spectra8"
        Me.lblSpectraName8.Visible = False
        '
        'lblSpectraName9
        '
        Me.lblSpectraName9.BackColor = System.Drawing.Color.White
        Me.lblSpectraName9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName9.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName9.Location = New System.Drawing.Point(18, 198)
        Me.lblSpectraName9.Name = "lblSpectraName9"
        Me.lblSpectraName9.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName9.TabIndex = 153
        Me.lblSpectraName9.Text = "Spectra9"
        Me.lblSpectraName9.Visible = False
        '
        'lblSpectraName10
        '
        Me.lblSpectraName10.BackColor = System.Drawing.Color.White
        Me.lblSpectraName10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName10.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName10.Location = New System.Drawing.Point(18, 216)
        Me.lblSpectraName10.Name = "lblSpectraName10"
        Me.lblSpectraName10.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName10.TabIndex = 154
        Me.lblSpectraName10.Text = "Spectra10"
        Me.lblSpectraName10.Visible = False
        '
        'lblSpectraName0
        '
        Me.lblSpectraName0.BackColor = System.Drawing.Color.White
        Me.lblSpectraName0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpectraName0.ForeColor = System.Drawing.Color.Black
        Me.lblSpectraName0.Location = New System.Drawing.Point(18, 36)
        Me.lblSpectraName0.Name = "lblSpectraName0"
        Me.lblSpectraName0.Size = New System.Drawing.Size(128, 18)
        Me.lblSpectraName0.TabIndex = 155
        Me.lblSpectraName0.Text = "Spectra0"
        Me.lblSpectraName0.Visible = False
        '
        'VSBGrey
        '
        Me.VSBGrey.LargeChange = 1
        Me.VSBGrey.Location = New System.Drawing.Point(816, 11)
        Me.VSBGrey.Maximum = 255
        Me.VSBGrey.Name = "VSBGrey"
        Me.VSBGrey.Size = New System.Drawing.Size(16, 320)
        Me.VSBGrey.TabIndex = 156
        Me.VSBGrey.Value = 255
        '
        'frmSpectra2001000
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 448)
        Me.Controls.Add(Me.VSBGrey)
        Me.Controls.Add(Me.lblSpectraName0)
        Me.Controls.Add(Me.lblSpectraName10)
        Me.Controls.Add(Me.lblSpectraName9)
        Me.Controls.Add(Me.lblSpectraName8)
        Me.Controls.Add(Me.lblSpectraName7)
        Me.Controls.Add(Me.lblSpectraName6)
        Me.Controls.Add(Me.lblSpectraName5)
        Me.Controls.Add(Me.lblSpectraName4)
        Me.Controls.Add(Me.lblSpectraName3)
        Me.Controls.Add(Me.lblSpectraName2)
        Me.Controls.Add(Me.lblSpectraName1)
        Me.Controls.Add(Me.PanelCSP)
        Me.Controls.Add(Me.lbl300)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.lbl1000)
        Me.Controls.Add(Me.lblMaxGr)
        Me.Controls.Add(Me.lbl200)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.lbl500)
        Me.Controls.Add(Me.lbl900)
        Me.Controls.Add(Me.lbl400)
        Me.Controls.Add(Me.lbl600)
        Me.Controls.Add(Me.lbl800)
        Me.Controls.Add(Me.lbl360)
        Me.Controls.Add(Me.lbl780)
        Me.Controls.Add(Me.lbl700)
        Me.Controls.Add(Me.PBSpectra)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmSpectra2001000"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spectra"
        CType(Me.PBSpectra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCSP.ResumeLayout(False)
        Me.GBCurrentPoint.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GBLight.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents lbl500 As System.Windows.Forms.Label
    Friend WithEvents lbl400 As System.Windows.Forms.Label
    Friend WithEvents lbl600 As System.Windows.Forms.Label
    Friend WithEvents lbl360 As System.Windows.Forms.Label
    Friend WithEvents lbl700 As System.Windows.Forms.Label
    Friend WithEvents lbl780 As System.Windows.Forms.Label
    Friend WithEvents lbl800 As System.Windows.Forms.Label
    Friend WithEvents lbl900 As System.Windows.Forms.Label
    Friend WithEvents lbl200 As System.Windows.Forms.Label
    Friend WithEvents lbl1000 As System.Windows.Forms.Label
    Friend WithEvents lbl300 As System.Windows.Forms.Label
    Friend WithEvents PBSpectra As System.Windows.Forms.PictureBox
    Friend WithEvents lblMaxGr As System.Windows.Forms.Label
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PanelCSP As System.Windows.Forms.Panel
    Friend WithEvents GBCurrentPoint As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPCurrentPoint As System.Windows.Forms.TextBox
    Friend WithEvents lblWlCurrentPoint As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GBLight As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblCSPP As System.Windows.Forms.TextBox
    Friend WithEvents lblCSPWl As System.Windows.Forms.TextBox
    Friend WithEvents lblxls As System.Windows.Forms.Label
    Friend WithEvents lblyls As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveCSP As System.Windows.Forms.Button
    Friend WithEvents ButtonDrawSP As System.Windows.Forms.Button
    Friend WithEvents lblSpectraName1 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName2 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName3 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName4 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName5 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName6 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName7 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName8 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName9 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName10 As System.Windows.Forms.Label
    Friend WithEvents lblSpectraName0 As System.Windows.Forms.Label
    Friend WithEvents VSBGrey As System.Windows.Forms.VScrollBar
End Class
