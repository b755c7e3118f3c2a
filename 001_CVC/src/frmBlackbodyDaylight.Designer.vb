<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBlackbodyDaylight
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVisualizza As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveBB As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonSaveDL = New System.Windows.Forms.Button()
        Me.PanelDLC = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTC = New System.Windows.Forms.NumericUpDown()
        Me.ButtonVisualizza = New System.Windows.Forms.Button()
        Me.ButtonSaveBB = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RBWhite = New System.Windows.Forms.RadioButton()
        Me.RBBlack = New System.Windows.Forms.RadioButton()
        Me.lbl300 = New System.Windows.Forms.Label()
        Me.lbl1000 = New System.Windows.Forms.Label()
        Me.lbl200 = New System.Windows.Forms.Label()
        Me.lbl900 = New System.Windows.Forms.Label()
        Me.lbl800 = New System.Windows.Forms.Label()
        Me.lbl700 = New System.Windows.Forms.Label()
        Me.lbl600 = New System.Windows.Forms.Label()
        Me.lbl500 = New System.Windows.Forms.Label()
        Me.lbl400 = New System.Windows.Forms.Label()
        Me.lblMaxIll = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.PBSpectra = New System.Windows.Forms.PictureBox()
        Me.lbl360 = New System.Windows.Forms.Label()
        Me.lbl780 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.PanelDLC.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PBSpectra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonSaveDL)
        Me.GroupBox2.Controls.Add(Me.PanelDLC)
        Me.GroupBox2.Controls.Add(Me.ButtonVisualizza)
        Me.GroupBox2.Controls.Add(Me.ButtonSaveBB)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(852, 91)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'ButtonSaveDL
        '
        Me.ButtonSaveDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveDL.Location = New System.Drawing.Point(631, 24)
        Me.ButtonSaveDL.Name = "ButtonSaveDL"
        Me.ButtonSaveDL.Size = New System.Drawing.Size(205, 50)
        Me.ButtonSaveDL.TabIndex = 38
        Me.ButtonSaveDL.Text = "Save daylight to file (1 nm)"
        Me.ButtonSaveDL.Visible = False
        '
        'PanelDLC
        '
        Me.PanelDLC.Controls.Add(Me.GroupBox1)
        Me.PanelDLC.Location = New System.Drawing.Point(12, 13)
        Me.PanelDLC.Name = "PanelDLC"
        Me.PanelDLC.Size = New System.Drawing.Size(178, 67)
        Me.PanelDLC.TabIndex = 37
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtTC)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(163, 56)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Colour temperature "
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(135, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 19)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "K"
        '
        'txtTC
        '
        Me.txtTC.DecimalPlaces = 3
        Me.txtTC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtTC.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.txtTC.Location = New System.Drawing.Point(13, 24)
        Me.txtTC.Maximum = New Decimal(New Integer() {25000, 0, 0, 0})
        Me.txtTC.Minimum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.txtTC.Name = "txtTC"
        Me.txtTC.Size = New System.Drawing.Size(112, 21)
        Me.txtTC.TabIndex = 174
        Me.txtTC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTC.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'ButtonVisualizza
        '
        Me.ButtonVisualizza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVisualizza.Location = New System.Drawing.Point(212, 24)
        Me.ButtonVisualizza.Name = "ButtonVisualizza"
        Me.ButtonVisualizza.Size = New System.Drawing.Size(129, 50)
        Me.ButtonVisualizza.TabIndex = 26
        Me.ButtonVisualizza.Text = "Data enter"
        '
        'ButtonSaveBB
        '
        Me.ButtonSaveBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveBB.Location = New System.Drawing.Point(404, 24)
        Me.ButtonSaveBB.Name = "ButtonSaveBB"
        Me.ButtonSaveBB.Size = New System.Drawing.Size(212, 50)
        Me.ButtonSaveBB.TabIndex = 32
        Me.ButtonSaveBB.Text = "Save black body to file (1 nm)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBWhite)
        Me.GroupBox3.Controls.Add(Me.RBBlack)
        Me.GroupBox3.Location = New System.Drawing.Point(887, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(117, 91)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Background"
        '
        'RBWhite
        '
        Me.RBWhite.Location = New System.Drawing.Point(14, 52)
        Me.RBWhite.Name = "RBWhite"
        Me.RBWhite.Size = New System.Drawing.Size(78, 20)
        Me.RBWhite.TabIndex = 6
        Me.RBWhite.Text = "White"
        '
        'RBBlack
        '
        Me.RBBlack.Checked = True
        Me.RBBlack.Location = New System.Drawing.Point(14, 24)
        Me.RBBlack.Name = "RBBlack"
        Me.RBBlack.Size = New System.Drawing.Size(79, 19)
        Me.RBBlack.TabIndex = 5
        Me.RBBlack.TabStop = True
        Me.RBBlack.Text = "Black"
        '
        'lbl300
        '
        Me.lbl300.AutoSize = True
        Me.lbl300.Location = New System.Drawing.Point(21, 521)
        Me.lbl300.Name = "lbl300"
        Me.lbl300.Size = New System.Drawing.Size(57, 18)
        Me.lbl300.TabIndex = 155
        Me.lbl300.Text = "300 nm"
        '
        'lbl1000
        '
        Me.lbl1000.AutoSize = True
        Me.lbl1000.Location = New System.Drawing.Point(21, 521)
        Me.lbl1000.Name = "lbl1000"
        Me.lbl1000.Size = New System.Drawing.Size(65, 18)
        Me.lbl1000.TabIndex = 154
        Me.lbl1000.Text = "1000 nm"
        '
        'lbl200
        '
        Me.lbl200.AutoSize = True
        Me.lbl200.Location = New System.Drawing.Point(21, 521)
        Me.lbl200.Name = "lbl200"
        Me.lbl200.Size = New System.Drawing.Size(57, 18)
        Me.lbl200.TabIndex = 153
        Me.lbl200.Text = "200 nm"
        '
        'lbl900
        '
        Me.lbl900.AutoSize = True
        Me.lbl900.Location = New System.Drawing.Point(21, 521)
        Me.lbl900.Name = "lbl900"
        Me.lbl900.Size = New System.Drawing.Size(57, 18)
        Me.lbl900.TabIndex = 152
        Me.lbl900.Text = "900 nm"
        '
        'lbl800
        '
        Me.lbl800.AutoSize = True
        Me.lbl800.Location = New System.Drawing.Point(21, 521)
        Me.lbl800.Name = "lbl800"
        Me.lbl800.Size = New System.Drawing.Size(57, 18)
        Me.lbl800.TabIndex = 151
        Me.lbl800.Text = "800 nm"
        '
        'lbl700
        '
        Me.lbl700.AutoSize = True
        Me.lbl700.Location = New System.Drawing.Point(21, 521)
        Me.lbl700.Name = "lbl700"
        Me.lbl700.Size = New System.Drawing.Size(57, 18)
        Me.lbl700.TabIndex = 148
        Me.lbl700.Text = "700 nm"
        '
        'lbl600
        '
        Me.lbl600.AutoSize = True
        Me.lbl600.Location = New System.Drawing.Point(21, 521)
        Me.lbl600.Name = "lbl600"
        Me.lbl600.Size = New System.Drawing.Size(57, 18)
        Me.lbl600.TabIndex = 147
        Me.lbl600.Text = "600 nm"
        '
        'lbl500
        '
        Me.lbl500.AutoSize = True
        Me.lbl500.Location = New System.Drawing.Point(21, 521)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(57, 18)
        Me.lbl500.TabIndex = 146
        Me.lbl500.Text = "500 nm"
        '
        'lbl400
        '
        Me.lbl400.AutoSize = True
        Me.lbl400.Location = New System.Drawing.Point(21, 521)
        Me.lbl400.Name = "lbl400"
        Me.lbl400.Size = New System.Drawing.Size(57, 18)
        Me.lbl400.TabIndex = 145
        Me.lbl400.Text = "400 nm"
        '
        'lblMaxIll
        '
        Me.lblMaxIll.AutoSize = True
        Me.lblMaxIll.BackColor = System.Drawing.Color.Black
        Me.lblMaxIll.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxIll.ForeColor = System.Drawing.Color.White
        Me.lblMaxIll.Location = New System.Drawing.Point(21, 115)
        Me.lblMaxIll.Name = "lblMaxIll"
        Me.lblMaxIll.Size = New System.Drawing.Size(32, 18)
        Me.lblMaxIll.TabIndex = 47
        Me.lblMaxIll.Text = "100"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(940, 112)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 102
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PBSpectra
        '
        Me.PBSpectra.BackColor = System.Drawing.Color.Black
        Me.PBSpectra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBSpectra.Location = New System.Drawing.Point(12, 109)
        Me.PBSpectra.Name = "PBSpectra"
        Me.PBSpectra.Size = New System.Drawing.Size(992, 399)
        Me.PBSpectra.TabIndex = 25
        Me.PBSpectra.TabStop = False
        '
        'lbl360
        '
        Me.lbl360.AutoSize = True
        Me.lbl360.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl360.ForeColor = System.Drawing.Color.Gray
        Me.lbl360.Location = New System.Drawing.Point(121, 521)
        Me.lbl360.Name = "lbl360"
        Me.lbl360.Size = New System.Drawing.Size(49, 15)
        Me.lbl360.TabIndex = 150
        Me.lbl360.Text = "360 nm"
        '
        'lbl780
        '
        Me.lbl780.AutoSize = True
        Me.lbl780.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl780.ForeColor = System.Drawing.Color.Gray
        Me.lbl780.Location = New System.Drawing.Point(121, 521)
        Me.lbl780.Name = "lbl780"
        Me.lbl780.Size = New System.Drawing.Size(49, 15)
        Me.lbl780.TabIndex = 149
        Me.lbl780.Text = "780 nm"
        '
        'frmBlackbodyDaylight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.lblMaxIll)
        Me.Controls.Add(Me.lbl300)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.lbl1000)
        Me.Controls.Add(Me.PBSpectra)
        Me.Controls.Add(Me.lbl200)
        Me.Controls.Add(Me.lbl900)
        Me.Controls.Add(Me.lbl800)
        Me.Controls.Add(Me.lbl700)
        Me.Controls.Add(Me.lbl600)
        Me.Controls.Add(Me.lbl500)
        Me.Controls.Add(Me.lbl400)
        Me.Controls.Add(Me.lbl360)
        Me.Controls.Add(Me.lbl780)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmBlackbodyDaylight"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Black body and daylight spectra"
        Me.GroupBox2.ResumeLayout(False)
        Me.PanelDLC.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.txtTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PBSpectra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelDLC As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBWhite As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlack As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSaveDL As System.Windows.Forms.Button
    Friend WithEvents lbl300 As System.Windows.Forms.Label
    Friend WithEvents lbl1000 As System.Windows.Forms.Label
    Friend WithEvents lbl200 As System.Windows.Forms.Label
    Friend WithEvents lbl900 As System.Windows.Forms.Label
    Friend WithEvents lbl800 As System.Windows.Forms.Label
    Friend WithEvents lbl700 As System.Windows.Forms.Label
    Friend WithEvents lbl600 As System.Windows.Forms.Label
    Friend WithEvents lbl500 As System.Windows.Forms.Label
    Friend WithEvents lbl400 As System.Windows.Forms.Label
    Friend WithEvents lblMaxIll As System.Windows.Forms.Label
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PBSpectra As System.Windows.Forms.PictureBox
    Friend WithEvents lbl360 As System.Windows.Forms.Label
    Friend WithEvents lbl780 As System.Windows.Forms.Label
End Class
