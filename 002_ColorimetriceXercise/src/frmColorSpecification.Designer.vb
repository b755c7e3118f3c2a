<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorSpecification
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ComboBoxCorpoOpaco As System.Windows.Forms.ComboBox
    Friend WithEvents RBSorgenteLuce As System.Windows.Forms.RadioButton
    Friend WithEvents RBCorpoOpaco As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxSorgenteLuce As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonVisualizza As System.Windows.Forms.Button
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents GBIlluminante As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PanelFile As System.Windows.Forms.Panel
    Friend WithEvents ButtonOutput As System.Windows.Forms.Button
    Friend WithEvents lblOpenFileName As System.Windows.Forms.Label
    Friend WithEvents lblSaveFileName As System.Windows.Forms.Label
    Friend WithEvents CBSaveLI As System.Windows.Forms.CheckBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblOpenFileName = New System.Windows.Forms.Label()
        Me.PanelFile = New System.Windows.Forms.Panel()
        Me.lblSaveFileName = New System.Windows.Forms.Label()
        Me.CBSaveLI = New System.Windows.Forms.CheckBox()
        Me.RBSorgenteLuce = New System.Windows.Forms.RadioButton()
        Me.PanelLight = New System.Windows.Forms.Panel()
        Me.ComboBoxSWTile = New System.Windows.Forms.ComboBox()
        Me.lblOpenFileNameSWTile = New System.Windows.Forms.Label()
        Me.RBDirectLight = New System.Windows.Forms.RadioButton()
        Me.RBReflectedLight = New System.Windows.Forms.RadioButton()
        Me.ComboBoxSorgenteLuce = New System.Windows.Forms.ComboBox()
        Me.RBCorpoOpaco = New System.Windows.Forms.RadioButton()
        Me.ComboBoxCorpoOpaco = New System.Windows.Forms.ComboBox()
        Me.ButtonVisualizza = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GBIlluminante = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.ButtonOutput = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OpenFileDialogSWTile = New System.Windows.Forms.OpenFileDialog()
        Me.GBInterp = New System.Windows.Forms.GroupBox()
        Me.RB400700 = New System.Windows.Forms.RadioButton()
        Me.RB360780 = New System.Windows.Forms.RadioButton()
        Me.ButtonVisualizzaIlluminante = New System.Windows.Forms.Button()
        Me.ButtonShowDataSpectra = New System.Windows.Forms.Button()
        Me.ButtonDrawIlluminant = New System.Windows.Forms.Button()
        Me.ButtonDrawDataSpectra = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PanelFile.SuspendLayout()
        Me.PanelLight.SuspendLayout()
        Me.GBIlluminante.SuspendLayout()
        Me.GBInterp.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(135, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64", "VOS", "fund CIE 2°", "fund CIE 10°"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(6, 22)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(123, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblOpenFileName)
        Me.GroupBox2.Controls.Add(Me.PanelFile)
        Me.GroupBox2.Controls.Add(Me.RBSorgenteLuce)
        Me.GroupBox2.Controls.Add(Me.PanelLight)
        Me.GroupBox2.Controls.Add(Me.RBCorpoOpaco)
        Me.GroupBox2.Controls.Add(Me.ComboBoxCorpoOpaco)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(658, 215)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'lblOpenFileName
        '
        Me.lblOpenFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenFileName.Location = New System.Drawing.Point(228, 57)
        Me.lblOpenFileName.Name = "lblOpenFileName"
        Me.lblOpenFileName.Size = New System.Drawing.Size(424, 23)
        Me.lblOpenFileName.TabIndex = 0
        '
        'PanelFile
        '
        Me.PanelFile.Controls.Add(Me.lblSaveFileName)
        Me.PanelFile.Controls.Add(Me.CBSaveLI)
        Me.PanelFile.Location = New System.Drawing.Point(9, 147)
        Me.PanelFile.Name = "PanelFile"
        Me.PanelFile.Size = New System.Drawing.Size(583, 57)
        Me.PanelFile.TabIndex = 34
        '
        'lblSaveFileName
        '
        Me.lblSaveFileName.AutoSize = True
        Me.lblSaveFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveFileName.Location = New System.Drawing.Point(33, 30)
        Me.lblSaveFileName.Name = "lblSaveFileName"
        Me.lblSaveFileName.Size = New System.Drawing.Size(32, 18)
        Me.lblSaveFileName.TabIndex = 1
        Me.lblSaveFileName.Text = "fileli"
        '
        'CBSaveLI
        '
        Me.CBSaveLI.AutoSize = True
        Me.CBSaveLI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBSaveLI.Location = New System.Drawing.Point(15, 5)
        Me.CBSaveLI.Name = "CBSaveLI"
        Me.CBSaveLI.Size = New System.Drawing.Size(237, 22)
        Me.CBSaveLI.TabIndex = 0
        Me.CBSaveLI.Text = "Save Lagrange interpolated data"
        '
        'RBSorgenteLuce
        '
        Me.RBSorgenteLuce.AutoSize = True
        Me.RBSorgenteLuce.Checked = True
        Me.RBSorgenteLuce.Location = New System.Drawing.Point(9, 16)
        Me.RBSorgenteLuce.Name = "RBSorgenteLuce"
        Me.RBSorgenteLuce.Size = New System.Drawing.Size(107, 22)
        Me.RBSorgenteLuce.TabIndex = 5
        Me.RBSorgenteLuce.TabStop = True
        Me.RBSorgenteLuce.Text = "Light source"
        '
        'PanelLight
        '
        Me.PanelLight.Controls.Add(Me.ComboBoxSWTile)
        Me.PanelLight.Controls.Add(Me.lblOpenFileNameSWTile)
        Me.PanelLight.Controls.Add(Me.RBDirectLight)
        Me.PanelLight.Controls.Add(Me.RBReflectedLight)
        Me.PanelLight.Controls.Add(Me.ComboBoxSorgenteLuce)
        Me.PanelLight.Location = New System.Drawing.Point(9, 49)
        Me.PanelLight.Name = "PanelLight"
        Me.PanelLight.Size = New System.Drawing.Size(583, 92)
        Me.PanelLight.TabIndex = 35
        '
        'ComboBoxSWTile
        '
        Me.ComboBoxSWTile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSWTile.Location = New System.Drawing.Point(312, 33)
        Me.ComboBoxSWTile.MaxDropDownItems = 5
        Me.ComboBoxSWTile.Name = "ComboBoxSWTile"
        Me.ComboBoxSWTile.Size = New System.Drawing.Size(88, 26)
        Me.ComboBoxSWTile.TabIndex = 8
        Me.ComboBoxSWTile.Visible = False
        '
        'lblOpenFileNameSWTile
        '
        Me.lblOpenFileNameSWTile.AutoSize = True
        Me.lblOpenFileNameSWTile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpenFileNameSWTile.Location = New System.Drawing.Point(32, 67)
        Me.lblOpenFileNameSWTile.Name = "lblOpenFileNameSWTile"
        Me.lblOpenFileNameSWTile.Size = New System.Drawing.Size(51, 18)
        Me.lblOpenFileNameSWTile.TabIndex = 36
        Me.lblOpenFileNameSWTile.Text = "fileSW"
        '
        'RBDirectLight
        '
        Me.RBDirectLight.AutoSize = True
        Me.RBDirectLight.Checked = True
        Me.RBDirectLight.Location = New System.Drawing.Point(14, 6)
        Me.RBDirectLight.Name = "RBDirectLight"
        Me.RBDirectLight.Size = New System.Drawing.Size(95, 22)
        Me.RBDirectLight.TabIndex = 6
        Me.RBDirectLight.TabStop = True
        Me.RBDirectLight.Text = "Direct light"
        Me.RBDirectLight.UseVisualStyleBackColor = True
        '
        'RBReflectedLight
        '
        Me.RBReflectedLight.AutoSize = True
        Me.RBReflectedLight.Location = New System.Drawing.Point(14, 34)
        Me.RBReflectedLight.Name = "RBReflectedLight"
        Me.RBReflectedLight.Size = New System.Drawing.Size(292, 22)
        Me.RBReflectedLight.TabIndex = 7
        Me.RBReflectedLight.Text = "Reflected light from a Standard White tile"
        Me.RBReflectedLight.UseVisualStyleBackColor = True
        '
        'ComboBoxSorgenteLuce
        '
        Me.ComboBoxSorgenteLuce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSorgenteLuce.Location = New System.Drawing.Point(115, 5)
        Me.ComboBoxSorgenteLuce.MaxDropDownItems = 5
        Me.ComboBoxSorgenteLuce.Name = "ComboBoxSorgenteLuce"
        Me.ComboBoxSorgenteLuce.Size = New System.Drawing.Size(88, 26)
        Me.ComboBoxSorgenteLuce.TabIndex = 3
        '
        'RBCorpoOpaco
        '
        Me.RBCorpoOpaco.AutoSize = True
        Me.RBCorpoOpaco.Location = New System.Drawing.Point(260, 18)
        Me.RBCorpoOpaco.Name = "RBCorpoOpaco"
        Me.RBCorpoOpaco.Size = New System.Drawing.Size(187, 22)
        Me.RBCorpoOpaco.TabIndex = 6
        Me.RBCorpoOpaco.Text = "Non selfluminous colour"
        '
        'ComboBoxCorpoOpaco
        '
        Me.ComboBoxCorpoOpaco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCorpoOpaco.Location = New System.Drawing.Point(453, 17)
        Me.ComboBoxCorpoOpaco.MaxDropDownItems = 5
        Me.ComboBoxCorpoOpaco.Name = "ComboBoxCorpoOpaco"
        Me.ComboBoxCorpoOpaco.Size = New System.Drawing.Size(88, 26)
        Me.ComboBoxCorpoOpaco.TabIndex = 4
        Me.ComboBoxCorpoOpaco.Visible = False
        '
        'ButtonVisualizza
        '
        Me.ButtonVisualizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizza.Location = New System.Drawing.Point(214, 293)
        Me.ButtonVisualizza.Name = "ButtonVisualizza"
        Me.ButtonVisualizza.Size = New System.Drawing.Size(96, 48)
        Me.ButtonVisualizza.TabIndex = 26
        Me.ButtonVisualizza.Text = "Data enter"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 708)
        Me.ProgressBar1.Maximum = 60
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(862, 7)
        Me.ProgressBar1.TabIndex = 24
        Me.ProgressBar1.Visible = False
        '
        'GBIlluminante
        '
        Me.GBIlluminante.Controls.Add(Me.cmbIlluminant)
        Me.GBIlluminante.Location = New System.Drawing.Point(151, 6)
        Me.GBIlluminante.Name = "GBIlluminante"
        Me.GBIlluminante.Size = New System.Drawing.Size(135, 60)
        Me.GBIlluminante.TabIndex = 29
        Me.GBIlluminante.TabStop = False
        Me.GBIlluminante.Text = "Illuminant"
        Me.GBIlluminante.Visible = False
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(6, 23)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(123, 26)
        Me.cmbIlluminant.TabIndex = 3
        '
        'ButtonOutput
        '
        Me.ButtonOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOutput.Location = New System.Drawing.Point(572, 293)
        Me.ButtonOutput.Name = "ButtonOutput"
        Me.ButtonOutput.Size = New System.Drawing.Size(96, 48)
        Me.ButtonOutput.TabIndex = 32
        Me.ButtonOutput.Text = "Output"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files |*.txt"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text files |*.txt"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(526, 702)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 18)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "700 nm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(423, 702)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 18)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "600 nm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(320, 702)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 18)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "500 nm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(209, 702)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 18)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "400 nm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(97, 702)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 18)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "300 nm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(646, 701)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 18)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "800 nm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(599, 702)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 18)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "780 nm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(162, 702)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 18)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "360 nm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(745, 702)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 18)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "900 nm"
        '
        'OpenFileDialogSWTile
        '
        Me.OpenFileDialogSWTile.Filter = "Text files |*.txt"
        '
        'GBInterp
        '
        Me.GBInterp.Controls.Add(Me.RB400700)
        Me.GBInterp.Controls.Add(Me.RB360780)
        Me.GBInterp.Location = New System.Drawing.Point(292, 6)
        Me.GBInterp.Name = "GBInterp"
        Me.GBInterp.Size = New System.Drawing.Size(257, 60)
        Me.GBInterp.TabIndex = 124
        Me.GBInterp.TabStop = False
        Me.GBInterp.Text = "Spectrum"
        '
        'RB400700
        '
        Me.RB400700.AutoSize = True
        Me.RB400700.Location = New System.Drawing.Point(143, 23)
        Me.RB400700.Name = "RB400700"
        Me.RB400700.Size = New System.Drawing.Size(83, 22)
        Me.RB400700.TabIndex = 6
        Me.RB400700.Text = "Abridged"
        '
        'RB360780
        '
        Me.RB360780.AutoSize = True
        Me.RB360780.Checked = True
        Me.RB360780.Location = New System.Drawing.Point(9, 23)
        Me.RB360780.Name = "RB360780"
        Me.RB360780.Size = New System.Drawing.Size(115, 22)
        Me.RB360780.TabIndex = 5
        Me.RB360780.TabStop = True
        Me.RB360780.Text = "Non-abridged"
        '
        'ButtonVisualizzaIlluminante
        '
        Me.ButtonVisualizzaIlluminante.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizzaIlluminante.Location = New System.Drawing.Point(418, 293)
        Me.ButtonVisualizzaIlluminante.Name = "ButtonVisualizzaIlluminante"
        Me.ButtonVisualizzaIlluminante.Size = New System.Drawing.Size(96, 48)
        Me.ButtonVisualizzaIlluminante.TabIndex = 125
        Me.ButtonVisualizzaIlluminante.Text = "Show illuminant spectra"
        Me.ButtonVisualizzaIlluminante.Visible = False
        '
        'ButtonShowDataSpectra
        '
        Me.ButtonShowDataSpectra.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowDataSpectra.Location = New System.Drawing.Point(316, 293)
        Me.ButtonShowDataSpectra.Name = "ButtonShowDataSpectra"
        Me.ButtonShowDataSpectra.Size = New System.Drawing.Size(96, 48)
        Me.ButtonShowDataSpectra.TabIndex = 126
        Me.ButtonShowDataSpectra.Text = "Show spectrum"
        '
        'ButtonDrawIlluminant
        '
        Me.ButtonDrawIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawIlluminant.Location = New System.Drawing.Point(112, 293)
        Me.ButtonDrawIlluminant.Name = "ButtonDrawIlluminant"
        Me.ButtonDrawIlluminant.Size = New System.Drawing.Size(96, 48)
        Me.ButtonDrawIlluminant.TabIndex = 127
        Me.ButtonDrawIlluminant.Text = "Draw illuminant spectra"
        Me.ButtonDrawIlluminant.Visible = False
        '
        'ButtonDrawDataSpectra
        '
        Me.ButtonDrawDataSpectra.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawDataSpectra.Location = New System.Drawing.Point(10, 293)
        Me.ButtonDrawDataSpectra.Name = "ButtonDrawDataSpectra"
        Me.ButtonDrawDataSpectra.Size = New System.Drawing.Size(96, 48)
        Me.ButtonDrawDataSpectra.TabIndex = 128
        Me.ButtonDrawDataSpectra.Text = "Draw spectrum"
        '
        'frmColorSpecification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(674, 350)
        Me.Controls.Add(Me.ButtonDrawDataSpectra)
        Me.Controls.Add(Me.ButtonDrawIlluminant)
        Me.Controls.Add(Me.ButtonShowDataSpectra)
        Me.Controls.Add(Me.ButtonVisualizzaIlluminante)
        Me.Controls.Add(Me.GBInterp)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GBIlluminante)
        Me.Controls.Add(Me.ButtonOutput)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonVisualizza)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmColorSpecification"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CIE colour specification"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelFile.ResumeLayout(False)
        Me.PanelFile.PerformLayout()
        Me.PanelLight.ResumeLayout(False)
        Me.PanelLight.PerformLayout()
        Me.GBIlluminante.ResumeLayout(False)
        Me.GBInterp.ResumeLayout(False)
        Me.GBInterp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelLight As System.Windows.Forms.Panel
    Friend WithEvents RBReflectedLight As System.Windows.Forms.RadioButton
    Friend WithEvents RBDirectLight As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxSWTile As System.Windows.Forms.ComboBox
    Friend WithEvents lblOpenFileNameSWTile As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialogSWTile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GBInterp As System.Windows.Forms.GroupBox
    Friend WithEvents RB400700 As System.Windows.Forms.RadioButton
    Friend WithEvents RB360780 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonVisualizzaIlluminante As System.Windows.Forms.Button
    Friend WithEvents ButtonShowDataSpectra As System.Windows.Forms.Button
    Friend WithEvents ButtonDrawIlluminant As System.Windows.Forms.Button
    Friend WithEvents ButtonDrawDataSpectra As System.Windows.Forms.Button

End Class
