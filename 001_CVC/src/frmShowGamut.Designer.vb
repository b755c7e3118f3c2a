<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowGamut
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Labelx As System.Windows.Forms.Label
    Friend WithEvents Labely As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PBGrafico As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVisualizza As System.Windows.Forms.Button
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Labely = New System.Windows.Forms.Label
        Me.Labelx = New System.Windows.Forms.Label
        Me.PBGrafico = New System.Windows.Forms.PictureBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonVisualizza = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RBWhite = New System.Windows.Forms.RadioButton
        Me.RBBlack = New System.Windows.Forms.RadioButton
        Me.ButtonOK = New System.Windows.Forms.Button
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Labely
        '
        Me.Labely.AutoSize = True
        Me.Labely.Location = New System.Drawing.Point(233, 474)
        Me.Labely.Name = "Labely"
        Me.Labely.Size = New System.Drawing.Size(15, 18)
        Me.Labely.TabIndex = 15
        Me.Labely.Text = "y"
        Me.Labely.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Labely.Visible = False
        '
        'Labelx
        '
        Me.Labelx.AutoSize = True
        Me.Labelx.Location = New System.Drawing.Point(211, 474)
        Me.Labelx.Name = "Labelx"
        Me.Labelx.Size = New System.Drawing.Size(15, 18)
        Me.Labelx.TabIndex = 14
        Me.Labelx.Text = "x"
        Me.Labelx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Labelx.Visible = False
        '
        'PBGrafico
        '
        Me.PBGrafico.BackColor = System.Drawing.Color.White
        Me.PBGrafico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGrafico.Location = New System.Drawing.Point(16, 87)
        Me.PBGrafico.Name = "PBGrafico"
        Me.PBGrafico.Size = New System.Drawing.Size(442, 384)
        Me.PBGrafico.TabIndex = 15
        Me.PBGrafico.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 522)
        Me.ProgressBar1.Maximum = 80
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(380, 10)
        Me.ProgressBar1.TabIndex = 24
        Me.ProgressBar1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonVisualizza)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 73)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'ButtonVisualizza
        '
        Me.ButtonVisualizza.Location = New System.Drawing.Point(164, 23)
        Me.ButtonVisualizza.Name = "ButtonVisualizza"
        Me.ButtonVisualizza.Size = New System.Drawing.Size(154, 42)
        Me.ButtonVisualizza.TabIndex = 39
        Me.ButtonVisualizza.Text = "Show gamut"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 55)
        Me.GroupBox2.TabIndex = 102
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64", "VOS", "FUND CIE", "FUND CIE 10°"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(6, 23)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(140, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(394, 91)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 101
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBWhite)
        Me.GroupBox3.Controls.Add(Me.RBBlack)
        Me.GroupBox3.Location = New System.Drawing.Point(355, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(103, 73)
        Me.GroupBox3.TabIndex = 104
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Background"
        '
        'RBWhite
        '
        Me.RBWhite.AutoSize = True
        Me.RBWhite.Location = New System.Drawing.Point(9, 44)
        Me.RBWhite.Name = "RBWhite"
        Me.RBWhite.Size = New System.Drawing.Size(64, 22)
        Me.RBWhite.TabIndex = 6
        Me.RBWhite.Text = "White"
        '
        'RBBlack
        '
        Me.RBBlack.AutoSize = True
        Me.RBBlack.Checked = True
        Me.RBBlack.Location = New System.Drawing.Point(9, 18)
        Me.RBBlack.Name = "RBBlack"
        Me.RBBlack.Size = New System.Drawing.Size(63, 22)
        Me.RBBlack.TabIndex = 5
        Me.RBBlack.TabStop = True
        Me.RBBlack.Text = "Black"
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(410, 484)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 105
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frmShowGamut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(470, 544)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Labelx)
        Me.Controls.Add(Me.Labely)
        Me.Controls.Add(Me.PBGrafico)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmShowGamut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Show gamut"
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBWhite As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlack As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
