<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestResult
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
    Friend WithEvents RBnessuna As System.Windows.Forms.RadioButton
    Friend WithEvents RBprotanope As System.Windows.Forms.RadioButton
    Friend WithEvents RBtritanope As System.Windows.Forms.RadioButton
    Private WithEvents RBdeuteranope As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ZoomOut As System.Windows.Forms.RadioButton
    Friend WithEvents ZoomIn As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestResult))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RBtritanope = New System.Windows.Forms.RadioButton
        Me.RBdeuteranope = New System.Windows.Forms.RadioButton
        Me.RBprotanope = New System.Windows.Forms.RadioButton
        Me.RBnessuna = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ZoomOut = New System.Windows.Forms.RadioButton
        Me.ZoomIn = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.RBtritanope)
        Me.GroupBox1.Controls.Add(Me.RBdeuteranope)
        Me.GroupBox1.Controls.Add(Me.RBprotanope)
        Me.GroupBox1.Controls.Add(Me.RBnessuna)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(680, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 176)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Confusion lines"
        '
        'RBtritanope
        '
        Me.RBtritanope.Location = New System.Drawing.Point(24, 136)
        Me.RBtritanope.Name = "RBtritanope"
        Me.RBtritanope.Size = New System.Drawing.Size(104, 24)
        Me.RBtritanope.TabIndex = 3
        Me.RBtritanope.Text = "Tritanopic"
        '
        'RBdeuteranope
        '
        Me.RBdeuteranope.Location = New System.Drawing.Point(24, 104)
        Me.RBdeuteranope.Name = "RBdeuteranope"
        Me.RBdeuteranope.Size = New System.Drawing.Size(122, 24)
        Me.RBdeuteranope.TabIndex = 2
        Me.RBdeuteranope.Text = "Deuteranopic"
        '
        'RBprotanope
        '
        Me.RBprotanope.Location = New System.Drawing.Point(24, 72)
        Me.RBprotanope.Name = "RBprotanope"
        Me.RBprotanope.Size = New System.Drawing.Size(104, 24)
        Me.RBprotanope.TabIndex = 1
        Me.RBprotanope.Text = "Protanopic"
        '
        'RBnessuna
        '
        Me.RBnessuna.Checked = True
        Me.RBnessuna.Location = New System.Drawing.Point(24, 40)
        Me.RBnessuna.Name = "RBnessuna"
        Me.RBnessuna.Size = New System.Drawing.Size(104, 24)
        Me.RBnessuna.TabIndex = 0
        Me.RBnessuna.TabStop = True
        Me.RBnessuna.Text = "none"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ZoomOut)
        Me.GroupBox2.Controls.Add(Me.ZoomIn)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(680, 194)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 112)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Zoom"
        '
        'ZoomOut
        '
        Me.ZoomOut.Checked = True
        Me.ZoomOut.Location = New System.Drawing.Point(24, 72)
        Me.ZoomOut.Name = "ZoomOut"
        Me.ZoomOut.Size = New System.Drawing.Size(96, 24)
        Me.ZoomOut.TabIndex = 1
        Me.ZoomOut.TabStop = True
        Me.ZoomOut.Text = "Zoom out"
        '
        'ZoomIn
        '
        Me.ZoomIn.Location = New System.Drawing.Point(24, 40)
        Me.ZoomIn.Name = "ZoomIn"
        Me.ZoomIn.Size = New System.Drawing.Size(88, 24)
        Me.ZoomIn.TabIndex = 0
        Me.ZoomIn.Text = "Zoom in"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(640, 516)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'ButtonOK
        '
        Me.ButtonOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(784, 484)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 5
        Me.ButtonOK.Text = "←"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(590, 22)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 99
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'frmTestResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(844, 544)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTestResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reference"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
End Class
