<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm2Graph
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
    Friend WithEvents Label29 As System.Windows.Forms.Label
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VSBGrey = New System.Windows.Forms.VScrollBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonSaveRifl = New System.Windows.Forms.Button
        Me.ButtonSaveLog = New System.Windows.Forms.Button
        Me.LabelRi = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PBSpectrum = New System.Windows.Forms.PictureBox
        Me.LabelLogSK = New System.Windows.Forms.Label
        Me.PBRiflessione = New System.Windows.Forms.PictureBox
        Me.PBLogSK = New System.Windows.Forms.PictureBox
        Me.ButtonSaveCD = New System.Windows.Forms.Button
        Me.Labelx = New System.Windows.Forms.Label
        Me.Labely = New System.Windows.Forms.Label
        CType(Me.PBSpectrum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRiflessione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLogSK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VSBGrey
        '
        Me.VSBGrey.LargeChange = 1
        Me.VSBGrey.Location = New System.Drawing.Point(819, 12)
        Me.VSBGrey.Maximum = 255
        Me.VSBGrey.Name = "VSBGrey"
        Me.VSBGrey.Size = New System.Drawing.Size(16, 378)
        Me.VSBGrey.TabIndex = 69
        Me.VSBGrey.Value = 255
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(13, 424)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 18)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "400 nm"
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(787, 397)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 131
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonSaveRifl
        '
        Me.ButtonSaveRifl.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveRifl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveRifl.Location = New System.Drawing.Point(385, 225)
        Me.ButtonSaveRifl.Name = "ButtonSaveRifl"
        Me.ButtonSaveRifl.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveRifl.TabIndex = 145
        Me.ButtonSaveRifl.Text = "SAVE"
        Me.ButtonSaveRifl.UseVisualStyleBackColor = False
        '
        'ButtonSaveLog
        '
        Me.ButtonSaveLog.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveLog.Location = New System.Drawing.Point(385, 16)
        Me.ButtonSaveLog.Name = "ButtonSaveLog"
        Me.ButtonSaveLog.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveLog.TabIndex = 144
        Me.ButtonSaveLog.Text = "SAVE"
        Me.ButtonSaveLog.UseVisualStyleBackColor = False
        '
        'LabelRi
        '
        Me.LabelRi.AutoSize = True
        Me.LabelRi.BackColor = System.Drawing.Color.White
        Me.LabelRi.Location = New System.Drawing.Point(19, 231)
        Me.LabelRi.Name = "LabelRi"
        Me.LabelRi.Size = New System.Drawing.Size(22, 18)
        Me.LabelRi.TabIndex = 143
        Me.LabelRi.Text = "Ri"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(253, 424)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 18)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "600 nm"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(393, 424)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 18)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "700 nm"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(133, 424)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 18)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "500 nm"
        '
        'PBSpectrum
        '
        Me.PBSpectrum.BackColor = System.Drawing.Color.White
        Me.PBSpectrum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBSpectrum.Location = New System.Drawing.Point(455, 12)
        Me.PBSpectrum.Name = "PBSpectrum"
        Me.PBSpectrum.Size = New System.Drawing.Size(360, 378)
        Me.PBSpectrum.TabIndex = 132
        Me.PBSpectrum.TabStop = False
        '
        'LabelLogSK
        '
        Me.LabelLogSK.AutoSize = True
        Me.LabelLogSK.BackColor = System.Drawing.Color.White
        Me.LabelLogSK.Location = New System.Drawing.Point(19, 22)
        Me.LabelLogSK.Name = "LabelLogSK"
        Me.LabelLogSK.Size = New System.Drawing.Size(61, 18)
        Me.LabelLogSK.TabIndex = 137
        Me.LabelLogSK.Text = "Log S/K"
        '
        'PBRiflessione
        '
        Me.PBRiflessione.BackColor = System.Drawing.Color.White
        Me.PBRiflessione.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBRiflessione.Location = New System.Drawing.Point(12, 221)
        Me.PBRiflessione.Name = "PBRiflessione"
        Me.PBRiflessione.Size = New System.Drawing.Size(437, 200)
        Me.PBRiflessione.TabIndex = 135
        Me.PBRiflessione.TabStop = False
        '
        'PBLogSK
        '
        Me.PBLogSK.BackColor = System.Drawing.Color.White
        Me.PBLogSK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBLogSK.Location = New System.Drawing.Point(12, 12)
        Me.PBLogSK.Name = "PBLogSK"
        Me.PBLogSK.Size = New System.Drawing.Size(437, 200)
        Me.PBLogSK.TabIndex = 134
        Me.PBLogSK.TabStop = False
        '
        'ButtonSaveCD
        '
        Me.ButtonSaveCD.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCD.Location = New System.Drawing.Point(752, 16)
        Me.ButtonSaveCD.Name = "ButtonSaveCD"
        Me.ButtonSaveCD.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSaveCD.TabIndex = 146
        Me.ButtonSaveCD.Text = "SAVE"
        Me.ButtonSaveCD.UseVisualStyleBackColor = False
        '
        'Labelx
        '
        Me.Labelx.AutoSize = True
        Me.Labelx.BackColor = System.Drawing.Color.White
        Me.Labelx.Location = New System.Drawing.Point(784, 365)
        Me.Labelx.Name = "Labelx"
        Me.Labelx.Size = New System.Drawing.Size(15, 18)
        Me.Labelx.TabIndex = 147
        Me.Labelx.Text = "x"
        '
        'Labely
        '
        Me.Labely.AutoSize = True
        Me.Labely.BackColor = System.Drawing.Color.White
        Me.Labely.Location = New System.Drawing.Point(464, 22)
        Me.Labely.Name = "Labely"
        Me.Labely.Size = New System.Drawing.Size(15, 18)
        Me.Labely.TabIndex = 148
        Me.Labely.Text = "y"
        '
        'frm2Graph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 451)
        Me.Controls.Add(Me.Labely)
        Me.Controls.Add(Me.Labelx)
        Me.Controls.Add(Me.ButtonSaveCD)
        Me.Controls.Add(Me.ButtonSaveRifl)
        Me.Controls.Add(Me.ButtonSaveLog)
        Me.Controls.Add(Me.LabelRi)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PBSpectrum)
        Me.Controls.Add(Me.LabelLogSK)
        Me.Controls.Add(Me.PBRiflessione)
        Me.Controls.Add(Me.PBLogSK)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.VSBGrey)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frm2Graph"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spectral functions of the 2 pigments "
        CType(Me.PBSpectrum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRiflessione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLogSK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveRifl As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveLog As System.Windows.Forms.Button
    Friend WithEvents LabelRi As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBSpectrum As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLogSK As System.Windows.Forms.Label
    Friend WithEvents PBRiflessione As System.Windows.Forms.PictureBox
    Friend WithEvents PBLogSK As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSaveCD As System.Windows.Forms.Button
    Friend WithEvents Labelx As System.Windows.Forms.Label
    Friend WithEvents Labely As System.Windows.Forms.Label
End Class
