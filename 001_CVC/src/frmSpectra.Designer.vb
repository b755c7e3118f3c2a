<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpectra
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

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RBIll As System.Windows.Forms.RadioButton
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVisualizza As System.Windows.Forms.Button
    Friend WithEvents PBSpectra As System.Windows.Forms.PictureBox
    Friend WithEvents lblMaxSpectra As System.Windows.Forms.Label
    Friend WithEvents PanelFile As System.Windows.Forms.Panel
    Friend WithEvents lblOpenFileName As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RBWCMF = New System.Windows.Forms.RadioButton
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox
        Me.ButtonSaveF = New System.Windows.Forms.Button
        Me.RBCMF = New System.Windows.Forms.RadioButton
        Me.ButtonVisualizza = New System.Windows.Forms.Button
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox
        Me.RBFile = New System.Windows.Forms.RadioButton
        Me.RBIll = New System.Windows.Forms.RadioButton
        Me.PanelWCMF = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxIllWcmf = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBoxOssWcmf = New System.Windows.Forms.ComboBox
        Me.ButtonS20 = New System.Windows.Forms.Button
        Me.ButtonS10 = New System.Windows.Forms.Button
        Me.PanelFile = New System.Windows.Forms.Panel
        Me.ButtonOpenF = New System.Windows.Forms.Button
        Me.lblOpenFileName = New System.Windows.Forms.Label
        Me.lblMaxSpectra = New System.Windows.Forms.Label
        Me.ButtonSaveIm = New System.Windows.Forms.Button
        Me.PBSpectra = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RBWhite = New System.Windows.Forms.RadioButton
        Me.RBBlack = New System.Windows.Forms.RadioButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.lbl360 = New System.Windows.Forms.Label
        Me.lbl780 = New System.Windows.Forms.Label
        Me.lbl700 = New System.Windows.Forms.Label
        Me.lbl600 = New System.Windows.Forms.Label
        Me.lbl500 = New System.Windows.Forms.Label
        Me.lbl400 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.PanelWCMF.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelFile.SuspendLayout()
        CType(Me.PBSpectra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RBWCMF)
        Me.GroupBox2.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox2.Controls.Add(Me.ButtonSaveF)
        Me.GroupBox2.Controls.Add(Me.RBCMF)
        Me.GroupBox2.Controls.Add(Me.ButtonVisualizza)
        Me.GroupBox2.Controls.Add(Me.cmbIlluminant)
        Me.GroupBox2.Controls.Add(Me.RBFile)
        Me.GroupBox2.Controls.Add(Me.RBIll)
        Me.GroupBox2.Controls.Add(Me.PanelWCMF)
        Me.GroupBox2.Controls.Add(Me.PanelFile)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 176)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'RBWCMF
        '
        Me.RBWCMF.AutoSize = True
        Me.RBWCMF.Location = New System.Drawing.Point(14, 94)
        Me.RBWCMF.Name = "RBWCMF"
        Me.RBWCMF.Size = New System.Drawing.Size(267, 22)
        Me.RBWCMF.TabIndex = 40
        Me.RBWCMF.Text = "Weighted Colour-matching-functions"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64", "VOS", "FUND CIE", "FUND CIE 10°"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(213, 59)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(142, 26)
        Me.ComboBoxOsservatore.TabIndex = 38
        Me.ComboBoxOsservatore.Visible = False
        '
        'ButtonSaveF
        '
        Me.ButtonSaveF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveF.Location = New System.Drawing.Point(489, 23)
        Me.ButtonSaveF.Name = "ButtonSaveF"
        Me.ButtonSaveF.Size = New System.Drawing.Size(101, 50)
        Me.ButtonSaveF.TabIndex = 39
        Me.ButtonSaveF.Text = "Save to file (1 nm)"
        '
        'RBCMF
        '
        Me.RBCMF.AutoSize = True
        Me.RBCMF.Location = New System.Drawing.Point(14, 59)
        Me.RBCMF.Name = "RBCMF"
        Me.RBCMF.Size = New System.Drawing.Size(201, 22)
        Me.RBCMF.TabIndex = 37
        Me.RBCMF.Text = "Colour-matching-functions"
        '
        'ButtonVisualizza
        '
        Me.ButtonVisualizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizza.Location = New System.Drawing.Point(376, 23)
        Me.ButtonVisualizza.Name = "ButtonVisualizza"
        Me.ButtonVisualizza.Size = New System.Drawing.Size(107, 50)
        Me.ButtonVisualizza.TabIndex = 26
        Me.ButtonVisualizza.Text = "Data enter"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(114, 23)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(123, 26)
        Me.cmbIlluminant.TabIndex = 3
        '
        'RBFile
        '
        Me.RBFile.AutoSize = True
        Me.RBFile.Location = New System.Drawing.Point(14, 128)
        Me.RBFile.Name = "RBFile"
        Me.RBFile.Size = New System.Drawing.Size(49, 22)
        Me.RBFile.TabIndex = 36
        Me.RBFile.Text = "File"
        '
        'RBIll
        '
        Me.RBIll.AutoSize = True
        Me.RBIll.Checked = True
        Me.RBIll.Location = New System.Drawing.Point(14, 23)
        Me.RBIll.Name = "RBIll"
        Me.RBIll.Size = New System.Drawing.Size(95, 22)
        Me.RBIll.TabIndex = 5
        Me.RBIll.TabStop = True
        Me.RBIll.Text = "Illuminants"
        '
        'PanelWCMF
        '
        Me.PanelWCMF.Controls.Add(Me.GroupBox1)
        Me.PanelWCMF.Controls.Add(Me.GroupBox4)
        Me.PanelWCMF.Controls.Add(Me.ButtonS20)
        Me.PanelWCMF.Controls.Add(Me.ButtonS10)
        Me.PanelWCMF.Location = New System.Drawing.Point(279, 80)
        Me.PanelWCMF.Name = "PanelWCMF"
        Me.PanelWCMF.Size = New System.Drawing.Size(477, 70)
        Me.PanelWCMF.TabIndex = 43
        Me.PanelWCMF.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxIllWcmf)
        Me.GroupBox1.Location = New System.Drawing.Point(135, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 60)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Illuminant"
        '
        'ComboBoxIllWcmf
        '
        Me.ComboBoxIllWcmf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxIllWcmf.Location = New System.Drawing.Point(6, 25)
        Me.ComboBoxIllWcmf.MaxDropDownItems = 5
        Me.ComboBoxIllWcmf.Name = "ComboBoxIllWcmf"
        Me.ComboBoxIllWcmf.Size = New System.Drawing.Size(110, 26)
        Me.ComboBoxIllWcmf.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBoxOssWcmf)
        Me.GroupBox4.Location = New System.Drawing.Point(17, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(112, 60)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Observer"
        '
        'ComboBoxOssWcmf
        '
        Me.ComboBoxOssWcmf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOssWcmf.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOssWcmf.Location = New System.Drawing.Point(8, 25)
        Me.ComboBoxOssWcmf.Name = "ComboBoxOssWcmf"
        Me.ComboBoxOssWcmf.Size = New System.Drawing.Size(98, 26)
        Me.ComboBoxOssWcmf.TabIndex = 0
        '
        'ButtonS20
        '
        Me.ButtonS20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS20.Location = New System.Drawing.Point(371, 14)
        Me.ButtonS20.Name = "ButtonS20"
        Me.ButtonS20.Size = New System.Drawing.Size(93, 50)
        Me.ButtonS20.TabIndex = 45
        Me.ButtonS20.Text = "Save to file (20 nm)"
        '
        'ButtonS10
        '
        Me.ButtonS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonS10.Location = New System.Drawing.Point(269, 14)
        Me.ButtonS10.Name = "ButtonS10"
        Me.ButtonS10.Size = New System.Drawing.Size(93, 50)
        Me.ButtonS10.TabIndex = 44
        Me.ButtonS10.Text = "Save to file (10 nm)"
        '
        'PanelFile
        '
        Me.PanelFile.Controls.Add(Me.ButtonOpenF)
        Me.PanelFile.Controls.Add(Me.lblOpenFileName)
        Me.PanelFile.Location = New System.Drawing.Point(80, 128)
        Me.PanelFile.Name = "PanelFile"
        Me.PanelFile.Size = New System.Drawing.Size(612, 40)
        Me.PanelFile.TabIndex = 34
        Me.PanelFile.Visible = False
        '
        'ButtonOpenF
        '
        Me.ButtonOpenF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOpenF.Location = New System.Drawing.Point(3, 3)
        Me.ButtonOpenF.Name = "ButtonOpenF"
        Me.ButtonOpenF.Size = New System.Drawing.Size(75, 29)
        Me.ButtonOpenF.TabIndex = 38
        Me.ButtonOpenF.Text = "Open"
        '
        'lblOpenFileName
        '
        Me.lblOpenFileName.Location = New System.Drawing.Point(84, 3)
        Me.lblOpenFileName.Name = "lblOpenFileName"
        Me.lblOpenFileName.Size = New System.Drawing.Size(525, 32)
        Me.lblOpenFileName.TabIndex = 0
        '
        'lblMaxSpectra
        '
        Me.lblMaxSpectra.BackColor = System.Drawing.Color.Black
        Me.lblMaxSpectra.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxSpectra.ForeColor = System.Drawing.Color.White
        Me.lblMaxSpectra.Location = New System.Drawing.Point(17, 195)
        Me.lblMaxSpectra.Name = "lblMaxSpectra"
        Me.lblMaxSpectra.Size = New System.Drawing.Size(70, 15)
        Me.lblMaxSpectra.TabIndex = 31
        Me.lblMaxSpectra.Text = "0"
        '
        'ButtonSaveIm
        '
        Me.ButtonSaveIm.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveIm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveIm.Location = New System.Drawing.Point(936, 190)
        Me.ButtonSaveIm.Name = "ButtonSaveIm"
        Me.ButtonSaveIm.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveIm.TabIndex = 99
        Me.ButtonSaveIm.Text = "SAVE"
        Me.ButtonSaveIm.UseVisualStyleBackColor = False
        '
        'PBSpectra
        '
        Me.PBSpectra.BackColor = System.Drawing.Color.Black
        Me.PBSpectra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBSpectra.Location = New System.Drawing.Point(10, 185)
        Me.PBSpectra.Name = "PBSpectra"
        Me.PBSpectra.Size = New System.Drawing.Size(992, 439)
        Me.PBSpectra.TabIndex = 30
        Me.PBSpectra.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBWhite)
        Me.GroupBox3.Controls.Add(Me.RBBlack)
        Me.GroupBox3.Location = New System.Drawing.Point(878, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(124, 80)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Background"
        '
        'RBWhite
        '
        Me.RBWhite.Location = New System.Drawing.Point(14, 50)
        Me.RBWhite.Name = "RBWhite"
        Me.RBWhite.Size = New System.Drawing.Size(78, 19)
        Me.RBWhite.TabIndex = 6
        Me.RBWhite.Text = "White"
        '
        'RBBlack
        '
        Me.RBBlack.Checked = True
        Me.RBBlack.Location = New System.Drawing.Point(14, 23)
        Me.RBBlack.Name = "RBBlack"
        Me.RBBlack.Size = New System.Drawing.Size(79, 19)
        Me.RBBlack.TabIndex = 5
        Me.RBBlack.TabStop = True
        Me.RBBlack.Text = "Black"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text files |*.txt"
        '
        'lbl360
        '
        Me.lbl360.AutoSize = True
        Me.lbl360.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl360.ForeColor = System.Drawing.Color.Gray
        Me.lbl360.Location = New System.Drawing.Point(17, 628)
        Me.lbl360.Name = "lbl360"
        Me.lbl360.Size = New System.Drawing.Size(49, 15)
        Me.lbl360.TabIndex = 105
        Me.lbl360.Text = "360 nm"
        '
        'lbl780
        '
        Me.lbl780.AutoSize = True
        Me.lbl780.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl780.ForeColor = System.Drawing.Color.Gray
        Me.lbl780.Location = New System.Drawing.Point(17, 628)
        Me.lbl780.Name = "lbl780"
        Me.lbl780.Size = New System.Drawing.Size(49, 15)
        Me.lbl780.TabIndex = 104
        Me.lbl780.Text = "780 nm"
        '
        'lbl700
        '
        Me.lbl700.AutoSize = True
        Me.lbl700.Location = New System.Drawing.Point(17, 628)
        Me.lbl700.Name = "lbl700"
        Me.lbl700.Size = New System.Drawing.Size(57, 18)
        Me.lbl700.TabIndex = 103
        Me.lbl700.Text = "700 nm"
        '
        'lbl600
        '
        Me.lbl600.AutoSize = True
        Me.lbl600.Location = New System.Drawing.Point(17, 628)
        Me.lbl600.Name = "lbl600"
        Me.lbl600.Size = New System.Drawing.Size(57, 18)
        Me.lbl600.TabIndex = 102
        Me.lbl600.Text = "600 nm"
        '
        'lbl500
        '
        Me.lbl500.AutoSize = True
        Me.lbl500.Location = New System.Drawing.Point(17, 628)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(57, 18)
        Me.lbl500.TabIndex = 101
        Me.lbl500.Text = "500 nm"
        '
        'lbl400
        '
        Me.lbl400.AutoSize = True
        Me.lbl400.Location = New System.Drawing.Point(17, 628)
        Me.lbl400.Name = "lbl400"
        Me.lbl400.Size = New System.Drawing.Size(57, 18)
        Me.lbl400.TabIndex = 100
        Me.lbl400.Text = "400 nm"
        '
        'frmSpectra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 652)
        Me.Controls.Add(Me.lbl360)
        Me.Controls.Add(Me.lbl780)
        Me.Controls.Add(Me.lbl700)
        Me.Controls.Add(Me.lbl600)
        Me.Controls.Add(Me.lbl500)
        Me.Controls.Add(Me.lbl400)
        Me.Controls.Add(Me.ButtonSaveIm)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblMaxSpectra)
        Me.Controls.Add(Me.PBSpectra)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmSpectra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spectral data and weighted CMF"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelWCMF.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.PanelFile.ResumeLayout(False)
        CType(Me.PBSpectra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RBFile As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBWhite As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlack As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSaveIm As System.Windows.Forms.Button
    Friend WithEvents ButtonOpenF As System.Windows.Forms.Button
    Friend WithEvents RBCMF As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSaveF As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RBWCMF As System.Windows.Forms.RadioButton
    Friend WithEvents PanelWCMF As System.Windows.Forms.Panel
    Friend WithEvents ButtonS10 As System.Windows.Forms.Button
    Friend WithEvents ButtonS20 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxIllWcmf As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOssWcmf As System.Windows.Forms.ComboBox
    Friend WithEvents lbl360 As System.Windows.Forms.Label
    Friend WithEvents lbl780 As System.Windows.Forms.Label
    Friend WithEvents lbl700 As System.Windows.Forms.Label
    Friend WithEvents lbl600 As System.Windows.Forms.Label
    Friend WithEvents lbl500 As System.Windows.Forms.Label
    Friend WithEvents lbl400 As System.Windows.Forms.Label

End Class
