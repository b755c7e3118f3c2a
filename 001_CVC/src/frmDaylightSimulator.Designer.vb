<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDaylightSimulator
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonCalcola = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.cmbStandard = New System.Windows.Forms.ComboBox
        Me.ButtonFile = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonShowSpectra = New System.Windows.Forms.Button
        Me.ButtonOutput = New System.Windows.Forms.Button
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Location = New System.Drawing.Point(174, 154)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(96, 48)
        Me.ButtonCalcola.TabIndex = 32
        Me.ButtonCalcola.Text = "Data enter"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files |*.txt"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbIlluminant)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(156, 60)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Simulated illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(6, 23)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(144, 26)
        Me.cmbIlluminant.TabIndex = 3
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(144, 24)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "CIE '64 Observer"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonReset
        '
        Me.ButtonReset.BackColor = System.Drawing.Color.Black
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.ForeColor = System.Drawing.Color.White
        Me.ButtonReset.Location = New System.Drawing.Point(132, 71)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(120, 48)
        Me.ButtonReset.TabIndex = 110
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.DarkTurquoise
        Me.Label14.Location = New System.Drawing.Point(6, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(366, 19)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "Spectral power distribution of the daylight simulator"
        '
        'cmbStandard
        '
        Me.cmbStandard.BackColor = System.Drawing.Color.DarkTurquoise
        Me.cmbStandard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStandard.Location = New System.Drawing.Point(6, 39)
        Me.cmbStandard.MaxDropDownItems = 30
        Me.cmbStandard.Name = "cmbStandard"
        Me.cmbStandard.Size = New System.Drawing.Size(636, 26)
        Me.cmbStandard.TabIndex = 108
        '
        'ButtonFile
        '
        Me.ButtonFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFile.Location = New System.Drawing.Point(6, 71)
        Me.ButtonFile.Name = "ButtonFile"
        Me.ButtonFile.Size = New System.Drawing.Size(120, 48)
        Me.ButtonFile.TabIndex = 107
        Me.ButtonFile.Text = "Add file"
        Me.ButtonFile.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.ButtonReset)
        Me.GroupBox3.Controls.Add(Me.ButtonFile)
        Me.GroupBox3.Controls.Add(Me.cmbStandard)
        Me.GroupBox3.Location = New System.Drawing.Point(174, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(648, 128)
        Me.GroupBox3.TabIndex = 111
        Me.GroupBox3.TabStop = False
        '
        'ButtonShowSpectra
        '
        Me.ButtonShowSpectra.Enabled = False
        Me.ButtonShowSpectra.Location = New System.Drawing.Point(276, 154)
        Me.ButtonShowSpectra.Name = "ButtonShowSpectra"
        Me.ButtonShowSpectra.Size = New System.Drawing.Size(212, 48)
        Me.ButtonShowSpectra.TabIndex = 318
        Me.ButtonShowSpectra.Text = "Show simulated daylight and daylight simulator spectra"
        '
        'ButtonOutput
        '
        Me.ButtonOutput.Enabled = False
        Me.ButtonOutput.Location = New System.Drawing.Point(494, 154)
        Me.ButtonOutput.Name = "ButtonOutput"
        Me.ButtonOutput.Size = New System.Drawing.Size(96, 48)
        Me.ButtonOutput.TabIndex = 319
        Me.ButtonOutput.Text = "Output"
        '
        'frmDaylightSimulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(834, 214)
        Me.Controls.Add(Me.ButtonOutput)
        Me.Controls.Add(Me.ButtonShowSpectra)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonCalcola)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmDaylightSimulator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daylight simulator"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmbStandard As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonFile As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonShowSpectra As System.Windows.Forms.Button
    Friend WithEvents ButtonOutput As System.Windows.Forms.Button
End Class
