<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm4Graph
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

    Friend WithEvents VSBGrey As System.Windows.Forms.VScrollBar
    Friend WithEvents PBAbs As System.Windows.Forms.PictureBox
    Friend WithEvents lblRifl As System.Windows.Forms.Label
    Friend WithEvents lblAbs As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PBDiffS As System.Windows.Forms.PictureBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.   
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VSBGrey = New System.Windows.Forms.VScrollBar()
        Me.lblRifl = New System.Windows.Forms.Label()
        Me.lblAbs = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ButtonSaveAbs = New System.Windows.Forms.Button()
        Me.ButtonSaveDiffS = New System.Windows.Forms.Button()
        Me.PBDiffS = New System.Windows.Forms.PictureBox()
        Me.PBAbs = New System.Windows.Forms.PictureBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        CType(Me.PBDiffS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAbs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VSBGrey
        '
        Me.VSBGrey.LargeChange = 1
        Me.VSBGrey.Location = New System.Drawing.Point(825, 7)
        Me.VSBGrey.Maximum = 255
        Me.VSBGrey.Name = "VSBGrey"
        Me.VSBGrey.Size = New System.Drawing.Size(16, 561)
        Me.VSBGrey.TabIndex = 69
        Me.VSBGrey.Value = 255
        '
        'lblRifl
        '
        Me.lblRifl.BackColor = System.Drawing.Color.White
        Me.lblRifl.Location = New System.Drawing.Point(21, 306)
        Me.lblRifl.Name = "lblRifl"
        Me.lblRifl.Size = New System.Drawing.Size(15, 16)
        Me.lblRifl.TabIndex = 73
        Me.lblRifl.Text = "S"
        Me.lblRifl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAbs
        '
        Me.lblAbs.BackColor = System.Drawing.Color.White
        Me.lblAbs.Location = New System.Drawing.Point(21, 19)
        Me.lblAbs.Name = "lblAbs"
        Me.lblAbs.Size = New System.Drawing.Size(15, 15)
        Me.lblAbs.TabIndex = 74
        Me.lblAbs.Text = "K"
        Me.lblAbs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(587, 571)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 18)
        Me.Label41.TabIndex = 79
        Me.Label41.Text = "600 nm"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(761, 571)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 18)
        Me.Label28.TabIndex = 77
        Me.Label28.Text = "700 nm"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 571)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 18)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "400 nm"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(276, 571)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 18)
        Me.Label36.TabIndex = 78
        Me.Label36.Text = "500 nm"
        '
        'ButtonSaveAbs
        '
        Me.ButtonSaveAbs.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveAbs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveAbs.Location = New System.Drawing.Point(758, 14)
        Me.ButtonSaveAbs.Name = "ButtonSaveAbs"
        Me.ButtonSaveAbs.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveAbs.TabIndex = 100
        Me.ButtonSaveAbs.Text = "SAVE"
        Me.ButtonSaveAbs.UseVisualStyleBackColor = False
        '
        'ButtonSaveDiffS
        '
        Me.ButtonSaveDiffS.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveDiffS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveDiffS.Location = New System.Drawing.Point(758, 298)
        Me.ButtonSaveDiffS.Name = "ButtonSaveDiffS"
        Me.ButtonSaveDiffS.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveDiffS.TabIndex = 101
        Me.ButtonSaveDiffS.Text = "SAVE"
        Me.ButtonSaveDiffS.UseVisualStyleBackColor = False
        '
        'PBDiffS
        '
        Me.PBDiffS.BackColor = System.Drawing.Color.White
        Me.PBDiffS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBDiffS.Location = New System.Drawing.Point(10, 294)
        Me.PBDiffS.Name = "PBDiffS"
        Me.PBDiffS.Size = New System.Drawing.Size(812, 274)
        Me.PBDiffS.TabIndex = 71
        Me.PBDiffS.TabStop = False
        '
        'PBAbs
        '
        Me.PBAbs.BackColor = System.Drawing.Color.White
        Me.PBAbs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBAbs.Location = New System.Drawing.Point(10, 10)
        Me.PBAbs.Name = "PBAbs"
        Me.PBAbs.Size = New System.Drawing.Size(812, 274)
        Me.PBAbs.TabIndex = 70
        Me.PBAbs.TabStop = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(766, 593)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(56, 50)
        Me.ButtonOK.TabIndex = 131
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frm4Graph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 652)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonSaveDiffS)
        Me.Controls.Add(Me.ButtonSaveAbs)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.lblAbs)
        Me.Controls.Add(Me.lblRifl)
        Me.Controls.Add(Me.PBDiffS)
        Me.Controls.Add(Me.PBAbs)
        Me.Controls.Add(Me.VSBGrey)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frm4Graph"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spectral functions K and S of the 4 pigments "
        CType(Me.PBDiffS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAbs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSaveAbs As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveDiffS As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
