<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMCMcmf
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA:  la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RBWhite = New System.Windows.Forms.RadioButton()
        Me.RBBlack = New System.Windows.Forms.RadioButton()
        Me.ButtonSaveCMF = New System.Windows.Forms.Button()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblMaxcmf = New System.Windows.Forms.Label()
        Me.lblZero = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PBCMF = New System.Windows.Forms.PictureBox()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PBCMF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(604, 490)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(336, 47)
        Me.ButtonSave.TabIndex = 123
        Me.ButtonSave.Text = "Save transformed CMF’s to file (1nm)"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(954, 489)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 122
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBWhite)
        Me.GroupBox3.Controls.Add(Me.RBBlack)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 479)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(178, 52)
        Me.GroupBox3.TabIndex = 121
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Background"
        '
        'RBWhite
        '
        Me.RBWhite.AutoSize = True
        Me.RBWhite.Location = New System.Drawing.Point(98, 21)
        Me.RBWhite.Name = "RBWhite"
        Me.RBWhite.Size = New System.Drawing.Size(64, 22)
        Me.RBWhite.TabIndex = 6
        Me.RBWhite.Text = "White"
        '
        'RBBlack
        '
        Me.RBBlack.AutoSize = True
        Me.RBBlack.Checked = True
        Me.RBBlack.Location = New System.Drawing.Point(11, 21)
        Me.RBBlack.Name = "RBBlack"
        Me.RBBlack.Size = New System.Drawing.Size(63, 22)
        Me.RBBlack.TabIndex = 5
        Me.RBBlack.TabStop = True
        Me.RBBlack.Text = "Black"
        '
        'ButtonSaveCMF
        '
        Me.ButtonSaveCMF.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveCMF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCMF.Location = New System.Drawing.Point(929, 17)
        Me.ButtonSaveCMF.Name = "ButtonSaveCMF"
        Me.ButtonSaveCMF.Size = New System.Drawing.Size(68, 24)
        Me.ButtonSaveCMF.TabIndex = 120
        Me.ButtonSaveCMF.Text = "SAVE"
        Me.ButtonSaveCMF.UseVisualStyleBackColor = False
        '
        'lblNote
        '
        Me.lblNote.BackColor = System.Drawing.Color.Black
        Me.lblNote.ForeColor = System.Drawing.Color.White
        Me.lblNote.Location = New System.Drawing.Point(565, 20)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(358, 20)
        Me.lblNote.TabIndex = 111
        Me.lblNote.Text = "Colour-matching functions in the ABC reference frame" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblNote.Visible = False
        '
        'lblMaxcmf
        '
        Me.lblMaxcmf.BackColor = System.Drawing.Color.Black
        Me.lblMaxcmf.ForeColor = System.Drawing.Color.White
        Me.lblMaxcmf.Location = New System.Drawing.Point(22, 20)
        Me.lblMaxcmf.Name = "lblMaxcmf"
        Me.lblMaxcmf.Size = New System.Drawing.Size(76, 20)
        Me.lblMaxcmf.TabIndex = 110
        Me.lblMaxcmf.Text = "100"
        '
        'lblZero
        '
        Me.lblZero.AutoSize = True
        Me.lblZero.BackColor = System.Drawing.Color.Black
        Me.lblZero.ForeColor = System.Drawing.Color.White
        Me.lblZero.Location = New System.Drawing.Point(22, 446)
        Me.lblZero.Name = "lblZero"
        Me.lblZero.Size = New System.Drawing.Size(16, 18)
        Me.lblZero.TabIndex = 109
        Me.lblZero.Text = "0"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text files |*.txt"
        '
        'PBCMF
        '
        Me.PBCMF.BackColor = System.Drawing.Color.Black
        Me.PBCMF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBCMF.Location = New System.Drawing.Point(12, 12)
        Me.PBCMF.Name = "PBCMF"
        Me.PBCMF.Size = New System.Drawing.Size(990, 461)
        Me.PBCMF.TabIndex = 108
        Me.PBCMF.TabStop = False
        '
        'frmMCMcmf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonSaveCMF)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblMaxcmf)
        Me.Controls.Add(Me.lblZero)
        Me.Controls.Add(Me.PBCMF)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmMCMcmf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colour-matching functions in the ABC reference frame"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PBCMF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBWhite As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlack As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSaveCMF As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblMaxcmf As System.Windows.Forms.Label
    Friend WithEvents lblZero As System.Windows.Forms.Label
    Friend WithEvents PBCMF As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
