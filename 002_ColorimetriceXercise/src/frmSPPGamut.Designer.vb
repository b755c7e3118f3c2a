<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSPPGamut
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

    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents lblTipoInk As System.Windows.Forms.Label
    Friend WithEvents lblIlluminante As System.Windows.Forms.Label
    Friend WithEvents LabelOsservatore As System.Windows.Forms.Label
    Friend WithEvents PictureBoxGrafico As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblIlluminante = New System.Windows.Forms.Label()
        Me.lblTipoInk = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.LabelOsservatore = New System.Windows.Forms.Label()
        Me.PictureBoxGrafico = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RBWhite = New System.Windows.Forms.RadioButton()
        Me.RBBlack = New System.Windows.Forms.RadioButton()
        Me.ButtonSave = New System.Windows.Forms.Button()
        CType(Me.PictureBoxGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblIlluminante
        '
        Me.lblIlluminante.AutoSize = True
        Me.lblIlluminante.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIlluminante.Location = New System.Drawing.Point(5, 68)
        Me.lblIlluminante.Name = "lblIlluminante"
        Me.lblIlluminante.Size = New System.Drawing.Size(69, 18)
        Me.lblIlluminante.TabIndex = 1
        Me.lblIlluminante.Text = "Illuminant"
        '
        'lblTipoInk
        '
        Me.lblTipoInk.AutoSize = True
        Me.lblTipoInk.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoInk.Location = New System.Drawing.Point(5, 20)
        Me.lblTipoInk.Name = "lblTipoInk"
        Me.lblTipoInk.Size = New System.Drawing.Size(106, 18)
        Me.lblTipoInk.TabIndex = 3
        Me.lblTipoInk.Text = "Tipo Inchiostro"
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(410, 498)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "←"
        '
        'LabelOsservatore
        '
        Me.LabelOsservatore.AutoSize = True
        Me.LabelOsservatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOsservatore.Location = New System.Drawing.Point(5, 43)
        Me.LabelOsservatore.Name = "LabelOsservatore"
        Me.LabelOsservatore.Size = New System.Drawing.Size(120, 18)
        Me.LabelOsservatore.TabIndex = 295
        Me.LabelOsservatore.Text = "CIE '31 Observer"
        '
        'PictureBoxGrafico
        '
        Me.PictureBoxGrafico.BackColor = System.Drawing.Color.White
        Me.PictureBoxGrafico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxGrafico.Location = New System.Drawing.Point(10, 10)
        Me.PictureBoxGrafico.Name = "PictureBoxGrafico"
        Me.PictureBoxGrafico.Size = New System.Drawing.Size(450, 430)
        Me.PictureBoxGrafico.TabIndex = 296
        Me.PictureBoxGrafico.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.LabelOsservatore)
        Me.GroupBox1.Controls.Add(Me.lblTipoInk)
        Me.GroupBox1.Controls.Add(Me.lblIlluminante)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 446)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 97)
        Me.GroupBox1.TabIndex = 297
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBWhite)
        Me.GroupBox3.Controls.Add(Me.RBBlack)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(281, 446)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(178, 47)
        Me.GroupBox3.TabIndex = 298
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Background"
        '
        'RBWhite
        '
        Me.RBWhite.Location = New System.Drawing.Point(99, 22)
        Me.RBWhite.Name = "RBWhite"
        Me.RBWhite.Size = New System.Drawing.Size(75, 22)
        Me.RBWhite.TabIndex = 6
        Me.RBWhite.Text = "White"
        '
        'RBBlack
        '
        Me.RBBlack.Checked = True
        Me.RBBlack.Location = New System.Drawing.Point(10, 22)
        Me.RBBlack.Name = "RBBlack"
        Me.RBBlack.Size = New System.Drawing.Size(67, 22)
        Me.RBBlack.TabIndex = 5
        Me.RBBlack.TabStop = True
        Me.RBBlack.Text = "Black"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(393, 17)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 299
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'frmSPPGamut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(470, 554)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.PictureBoxGrafico)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmSPPGamut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chromaticity gamut of the colors obtainable with the selected inks"
        CType(Me.PictureBoxGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBWhite As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlack As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
End Class
