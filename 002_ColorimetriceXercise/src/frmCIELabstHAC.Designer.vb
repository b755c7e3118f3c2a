<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCIELabstHAC
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GBIlluminante As System.Windows.Forms.GroupBox
    Friend WithEvents GBOpzioni As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents RBContatto As System.Windows.Forms.RadioButton
    Friend WithEvents RBSeparati As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarAng As System.Windows.Forms.HScrollBar
    Friend WithEvents lblIang As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPiano As System.Windows.Forms.Label

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.GBIlluminante = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RBSeparati = New System.Windows.Forms.RadioButton()
        Me.RBContatto = New System.Windows.Forms.RadioButton()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.GBOpzioni = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblIang = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ScrollBarAng = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblPiano = New System.Windows.Forms.Label()
        Me.GBBackground = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GBIlluminante.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GBOpzioni.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GBBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIlluminant.Location = New System.Drawing.Point(6, 23)
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(116, 26)
        Me.cmbIlluminant.TabIndex = 2
        '
        'GBIlluminante
        '
        Me.GBIlluminante.Controls.Add(Me.cmbIlluminant)
        Me.GBIlluminante.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBIlluminante.Location = New System.Drawing.Point(17, 93)
        Me.GBIlluminante.Name = "GBIlluminante"
        Me.GBIlluminante.Size = New System.Drawing.Size(128, 60)
        Me.GBIlluminante.TabIndex = 158
        Me.GBIlluminante.TabStop = False
        Me.GBIlluminante.Text = "Illuminant"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RBSeparati)
        Me.GroupBox6.Controls.Add(Me.RBContatto)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(17, 163)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(153, 88)
        Me.GroupBox6.TabIndex = 159
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Specimens"
        '
        'RBSeparati
        '
        Me.RBSeparati.AutoSize = True
        Me.RBSeparati.Location = New System.Drawing.Point(16, 53)
        Me.RBSeparati.Name = "RBSeparati"
        Me.RBSeparati.Size = New System.Drawing.Size(91, 22)
        Me.RBSeparati.TabIndex = 1
        Me.RBSeparati.Text = "separated"
        '
        'RBContatto
        '
        Me.RBContatto.AutoSize = True
        Me.RBContatto.Checked = True
        Me.RBContatto.Location = New System.Drawing.Point(16, 23)
        Me.RBContatto.Name = "RBContatto"
        Me.RBContatto.Size = New System.Drawing.Size(96, 22)
        Me.RBContatto.TabIndex = 0
        Me.RBContatto.TabStop = True
        Me.RBContatto.Text = "on contact"
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcola.Location = New System.Drawing.Point(16, 337)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(153, 56)
        Me.ButtonCalcola.TabIndex = 160
        Me.ButtonCalcola.Text = "Show"
        '
        'GBOpzioni
        '
        Me.GBOpzioni.Controls.Add(Me.GroupBox2)
        Me.GBOpzioni.Controls.Add(Me.GroupBox1)
        Me.GBOpzioni.Controls.Add(Me.GBIlluminante)
        Me.GBOpzioni.Controls.Add(Me.GroupBox6)
        Me.GBOpzioni.Controls.Add(Me.ButtonCalcola)
        Me.GBOpzioni.Location = New System.Drawing.Point(644, 107)
        Me.GBOpzioni.Name = "GBOpzioni"
        Me.GBOpzioni.Size = New System.Drawing.Size(188, 408)
        Me.GBOpzioni.TabIndex = 295
        Me.GBOpzioni.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(17, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 60)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(6, 23)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(116, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblIang)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ScrollBarAng)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 257)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(153, 64)
        Me.GroupBox1.TabIndex = 295
        Me.GroupBox1.TabStop = False
        '
        'lblIang
        '
        Me.lblIang.AutoSize = True
        Me.lblIang.Location = New System.Drawing.Point(104, 16)
        Me.lblIang.Name = "lblIang"
        Me.lblIang.Size = New System.Drawing.Size(22, 18)
        Me.lblIang.TabIndex = 2
        Me.lblIang.Text = "0°"
        Me.lblIang.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hue angle ="
        '
        'ScrollBarAng
        '
        Me.ScrollBarAng.LargeChange = 1
        Me.ScrollBarAng.Location = New System.Drawing.Point(16, 40)
        Me.ScrollBarAng.Maximum = 360
        Me.ScrollBarAng.Name = "ScrollBarAng"
        Me.ScrollBarAng.Size = New System.Drawing.Size(120, 16)
        Me.ScrollBarAng.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(424, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 24)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "Piano ="
        Me.Label2.Visible = False
        '
        'lblPiano
        '
        Me.lblPiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiano.Location = New System.Drawing.Point(480, 8)
        Me.lblPiano.Name = "lblPiano"
        Me.lblPiano.Size = New System.Drawing.Size(40, 24)
        Me.lblPiano.TabIndex = 298
        Me.lblPiano.Text = "0"
        Me.lblPiano.Visible = False
        '
        'GBBackground
        '
        Me.GBBackground.Controls.Add(Me.LabelGrigio)
        Me.GBBackground.Controls.Add(Me.Label3)
        Me.GBBackground.Controls.Add(Me.ScrollBarGrigio)
        Me.GBBackground.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBackground.Location = New System.Drawing.Point(644, 12)
        Me.GBBackground.Name = "GBBackground"
        Me.GBBackground.Size = New System.Drawing.Size(188, 88)
        Me.GBBackground.TabIndex = 299
        Me.GBBackground.TabStop = False
        Me.GBBackground.Text = "Illuminant"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(137, 32)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 18)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "100"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 18)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(16, 56)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(154, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 100
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(644, 523)
        Me.ProgressBar1.Maximum = 2268
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(188, 13)
        Me.ProgressBar1.TabIndex = 300
        Me.ProgressBar1.Visible = False
        '
        'frmCIELabstHAC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 544)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GBBackground)
        Me.Controls.Add(Me.lblPiano)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GBOpzioni)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmCIELabstHAC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CIE L*a*b* - Plane at constant hue angle"
        Me.GBIlluminante.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GBOpzioni.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GBBackground.ResumeLayout(False)
        Me.GBBackground.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents GBBackground As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
