<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRGBSynthesis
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

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SBcB As System.Windows.Forms.HScrollBar
    Friend WithEvents SBcG As System.Windows.Forms.HScrollBar
    Friend WithEvents SBcR As System.Windows.Forms.HScrollBar
    Friend WithEvents PBColor As System.Windows.Forms.PictureBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblGamma = New System.Windows.Forms.Label()
        Me.SBGamma = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.apice1 = New System.Windows.Forms.Label()
        Me.lblRC = New System.Windows.Forms.Label()
        Me.lblBC = New System.Windows.Forms.Label()
        Me.lblGC = New System.Windows.Forms.Label()
        Me.SBcB = New System.Windows.Forms.HScrollBar()
        Me.SBcG = New System.Windows.Forms.HScrollBar()
        Me.SBcR = New System.Windows.Forms.HScrollBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PBColor = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PBColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblGamma)
        Me.GroupBox4.Controls.Add(Me.SBGamma)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.apice1)
        Me.GroupBox4.Controls.Add(Me.lblRC)
        Me.GroupBox4.Controls.Add(Me.lblBC)
        Me.GroupBox4.Controls.Add(Me.lblGC)
        Me.GroupBox4.Controls.Add(Me.SBcB)
        Me.GroupBox4.Controls.Add(Me.SBcG)
        Me.GroupBox4.Controls.Add(Me.SBcR)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(446, 227)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        '
        'lblGamma
        '
        Me.lblGamma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGamma.ForeColor = System.Drawing.Color.Black
        Me.lblGamma.Location = New System.Drawing.Point(374, 189)
        Me.lblGamma.Name = "lblGamma"
        Me.lblGamma.Size = New System.Drawing.Size(64, 24)
        Me.lblGamma.TabIndex = 84
        Me.lblGamma.Text = "22"
        Me.lblGamma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SBGamma
        '
        Me.SBGamma.LargeChange = 1
        Me.SBGamma.Location = New System.Drawing.Point(21, 189)
        Me.SBGamma.Maximum = 50
        Me.SBGamma.Minimum = 5
        Me.SBGamma.Name = "SBGamma"
        Me.SBGamma.Size = New System.Drawing.Size(340, 24)
        Me.SBGamma.TabIndex = 82
        Me.SBGamma.Value = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(18, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 18)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "gamma"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(61, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 9)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "1/gamma"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(63, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 9)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "1/gamma"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'apice1
        '
        Me.apice1.AutoSize = True
        Me.apice1.BackColor = System.Drawing.Color.Transparent
        Me.apice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.apice1.ForeColor = System.Drawing.Color.Red
        Me.apice1.Location = New System.Drawing.Point(56, 20)
        Me.apice1.Name = "apice1"
        Me.apice1.Size = New System.Drawing.Size(37, 9)
        Me.apice1.TabIndex = 79
        Me.apice1.Text = "1/gamma"
        Me.apice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRC
        '
        Me.lblRC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRC.ForeColor = System.Drawing.Color.Red
        Me.lblRC.Location = New System.Drawing.Point(374, 38)
        Me.lblRC.Name = "lblRC"
        Me.lblRC.Size = New System.Drawing.Size(64, 24)
        Me.lblRC.TabIndex = 18
        Me.lblRC.Text = "0"
        Me.lblRC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBC
        '
        Me.lblBC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBC.ForeColor = System.Drawing.Color.Blue
        Me.lblBC.Location = New System.Drawing.Point(374, 134)
        Me.lblBC.Name = "lblBC"
        Me.lblBC.Size = New System.Drawing.Size(64, 24)
        Me.lblBC.TabIndex = 17
        Me.lblBC.Text = "0"
        Me.lblBC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGC
        '
        Me.lblGC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGC.ForeColor = System.Drawing.Color.Green
        Me.lblGC.Location = New System.Drawing.Point(374, 85)
        Me.lblGC.Name = "lblGC"
        Me.lblGC.Size = New System.Drawing.Size(64, 24)
        Me.lblGC.TabIndex = 16
        Me.lblGC.Text = "0"
        Me.lblGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SBcB
        '
        Me.SBcB.LargeChange = 1
        Me.SBcB.Location = New System.Drawing.Point(21, 134)
        Me.SBcB.Maximum = 255
        Me.SBcB.Name = "SBcB"
        Me.SBcB.Size = New System.Drawing.Size(340, 24)
        Me.SBcB.TabIndex = 3
        '
        'SBcG
        '
        Me.SBcG.LargeChange = 1
        Me.SBcG.Location = New System.Drawing.Point(18, 85)
        Me.SBcG.Maximum = 255
        Me.SBcG.Name = "SBcG"
        Me.SBcG.Size = New System.Drawing.Size(340, 24)
        Me.SBcG.TabIndex = 2
        '
        'SBcR
        '
        Me.SBcR.LargeChange = 1
        Me.SBcR.Location = New System.Drawing.Point(18, 38)
        Me.SBcR.Maximum = 255
        Me.SBcR.Name = "SBcR"
        Me.SBcR.Size = New System.Drawing.Size(343, 24)
        Me.SBcR.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(18, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 18)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Blue"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(18, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 18)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Green"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(15, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 18)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Red"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PBColor
        '
        Me.PBColor.BackColor = System.Drawing.Color.Transparent
        Me.PBColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBColor.Location = New System.Drawing.Point(13, 245)
        Me.PBColor.Name = "PBColor"
        Me.PBColor.Size = New System.Drawing.Size(445, 191)
        Me.PBColor.TabIndex = 6
        Me.PBColor.TabStop = False
        '
        'frmRGBSynthesis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(470, 448)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.PBColor)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmRGBSynthesis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RGB monitor additive synthesis"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PBColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblRC As System.Windows.Forms.Label
    Friend WithEvents lblBC As System.Windows.Forms.Label
    Friend WithEvents lblGC As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents apice1 As System.Windows.Forms.Label
    Friend WithEvents lblGamma As System.Windows.Forms.Label
    Friend WithEvents SBGamma As System.Windows.Forms.HScrollBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
