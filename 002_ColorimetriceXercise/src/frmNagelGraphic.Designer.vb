<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNagelGraphic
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

    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla tramite l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PBGrafico = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.lblx1 = New System.Windows.Forms.Label()
        Me.lblx10 = New System.Windows.Forms.Label()
        Me.lbly10 = New System.Windows.Forms.Label()
        Me.lbly1 = New System.Windows.Forms.Label()
        Me.LabelY = New System.Windows.Forms.Label()
        Me.LabelX = New System.Windows.Forms.Label()
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(506, 483)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 7
        Me.ButtonOK.Text = "←"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(455, 17)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 98
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PBGrafico
        '
        Me.PBGrafico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGrafico.Location = New System.Drawing.Point(34, 12)
        Me.PBGrafico.Name = "PBGrafico"
        Me.PBGrafico.Size = New System.Drawing.Size(486, 430)
        Me.PBGrafico.TabIndex = 99
        Me.PBGrafico.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelGrigio)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox2.Location = New System.Drawing.Point(34, 462)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(466, 70)
        Me.GroupBox2.TabIndex = 101
        Me.GroupBox2.TabStop = False
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(141, 21)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(16, 18)
        Me.LabelGrigio.TabIndex = 110
        Me.LabelGrigio.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 18)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(9, 45)
        Me.ScrollBarGrigio.Maximum = 255
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(445, 16)
        Me.ScrollBarGrigio.TabIndex = 25
        '
        'lblx1
        '
        Me.lblx1.AutoSize = True
        Me.lblx1.BackColor = System.Drawing.Color.Transparent
        Me.lblx1.Location = New System.Drawing.Point(472, 445)
        Me.lblx1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblx1.Name = "lblx1"
        Me.lblx1.Size = New System.Drawing.Size(16, 18)
        Me.lblx1.TabIndex = 102
        Me.lblx1.Text = "1"
        '
        'lblx10
        '
        Me.lblx10.AutoSize = True
        Me.lblx10.BackColor = System.Drawing.Color.Transparent
        Me.lblx10.Location = New System.Drawing.Point(496, 445)
        Me.lblx10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblx10.Name = "lblx10"
        Me.lblx10.Size = New System.Drawing.Size(24, 18)
        Me.lblx10.TabIndex = 103
        Me.lblx10.Text = "10"
        '
        'lbly10
        '
        Me.lbly10.AutoSize = True
        Me.lbly10.BackColor = System.Drawing.Color.Transparent
        Me.lbly10.Location = New System.Drawing.Point(31, 445)
        Me.lbly10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbly10.Name = "lbly10"
        Me.lbly10.Size = New System.Drawing.Size(24, 18)
        Me.lbly10.TabIndex = 105
        Me.lbly10.Text = "10"
        '
        'lbly1
        '
        Me.lbly1.AutoSize = True
        Me.lbly1.BackColor = System.Drawing.Color.Transparent
        Me.lbly1.Location = New System.Drawing.Point(7, 445)
        Me.lbly1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbly1.Name = "lbly1"
        Me.lbly1.Size = New System.Drawing.Size(16, 18)
        Me.lbly1.TabIndex = 104
        Me.lbly1.Text = "1"
        '
        'LabelY
        '
        Me.LabelY.AutoSize = True
        Me.LabelY.BackColor = System.Drawing.Color.Transparent
        Me.LabelY.Location = New System.Drawing.Point(40, 17)
        Me.LabelY.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelY.Name = "LabelY"
        Me.LabelY.Size = New System.Drawing.Size(33, 18)
        Me.LabelY.TabIndex = 106
        Me.LabelY.Text = "Y/G"
        '
        'LabelX
        '
        Me.LabelX.AutoSize = True
        Me.LabelX.BackColor = System.Drawing.Color.Transparent
        Me.LabelX.Location = New System.Drawing.Point(480, 408)
        Me.LabelX.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(35, 18)
        Me.LabelX.TabIndex = 107
        Me.LabelX.Text = "R/G"
        '
        'frmNagelGraphic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(566, 544)
        Me.Controls.Add(Me.LabelX)
        Me.Controls.Add(Me.LabelY)
        Me.Controls.Add(Me.lbly10)
        Me.Controls.Add(Me.lbly1)
        Me.Controls.Add(Me.lblx10)
        Me.Controls.Add(Me.lblx1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.PBGrafico)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmNagelGraphic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nagel graphic"
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PBGrafico As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents lblx1 As System.Windows.Forms.Label
    Friend WithEvents lblx10 As System.Windows.Forms.Label
    Friend WithEvents lbly10 As System.Windows.Forms.Label
    Friend WithEvents lbly1 As System.Windows.Forms.Label
    Friend WithEvents LabelY As System.Windows.Forms.Label
    Friend WithEvents LabelX As System.Windows.Forms.Label
End Class
