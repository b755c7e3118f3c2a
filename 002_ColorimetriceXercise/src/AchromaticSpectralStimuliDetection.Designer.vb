<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AchromaticSpectralStimuliDetection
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
    Friend WithEvents lblMatch As System.Windows.Forms.Label

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMatch = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCOD1 = New System.Windows.Forms.TextBox()
        Me.lblCOD = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtOD1 = New System.Windows.Forms.TextBox()
        Me.lblOD = New System.Windows.Forms.Label()
        Me.LabelMatch = New System.Windows.Forms.Label()
        Me.ScrollBarMatch = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.LabelBG = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.PBRange = New System.Windows.Forms.PictureBox()
        Me.PBMatch = New System.Windows.Forms.PictureBox()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.PBCircle = New System.Windows.Forms.PictureBox()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.ButtonSetMatch = New System.Windows.Forms.Button()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.PBArrow = New System.Windows.Forms.PictureBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PBRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBMatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCircle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMatch
        '
        Me.lblMatch.AutoSize = True
        Me.lblMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMatch.Location = New System.Drawing.Point(7, 36)
        Me.lblMatch.Name = "lblMatch"
        Me.lblMatch.Size = New System.Drawing.Size(102, 18)
        Me.lblMatch.TabIndex = 67
        Me.lblMatch.Text = "Hue scanning:"
        Me.lblMatch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtCOD1)
        Me.GroupBox3.Controls.Add(Me.lblCOD)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtOD1)
        Me.GroupBox3.Controls.Add(Me.lblOD)
        Me.GroupBox3.Controls.Add(Me.LabelMatch)
        Me.GroupBox3.Controls.Add(Me.ScrollBarMatch)
        Me.GroupBox3.Controls.Add(Me.lblMatch)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 154)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(650, 90)
        Me.GroupBox3.TabIndex = 303
        Me.GroupBox3.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(583, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 18)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "nm"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCOD1
        '
        Me.txtCOD1.ForeColor = System.Drawing.Color.Blue
        Me.txtCOD1.Location = New System.Drawing.Point(493, 33)
        Me.txtCOD1.Name = "txtCOD1"
        Me.txtCOD1.ReadOnly = True
        Me.txtCOD1.Size = New System.Drawing.Size(80, 24)
        Me.txtCOD1.TabIndex = 113
        Me.txtCOD1.Text = "0"
        Me.txtCOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCOD
        '
        Me.lblCOD.AutoSize = True
        Me.lblCOD.ForeColor = System.Drawing.Color.Black
        Me.lblCOD.Location = New System.Drawing.Point(383, 14)
        Me.lblCOD.Name = "lblCOD"
        Me.lblCOD.Size = New System.Drawing.Size(229, 36)
        Me.lblCOD.TabIndex = 112
        Me.lblCOD.Text = "Wavelength COMPLEMENTARY " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to the dominant:"
        Me.lblCOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(343, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 18)
        Me.Label7.TabIndex = 111
        Me.Label7.Text = "nm"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOD1
        '
        Me.txtOD1.ForeColor = System.Drawing.Color.Green
        Me.txtOD1.Location = New System.Drawing.Point(257, 33)
        Me.txtOD1.Name = "txtOD1"
        Me.txtOD1.ReadOnly = True
        Me.txtOD1.Size = New System.Drawing.Size(80, 24)
        Me.txtOD1.TabIndex = 109
        Me.txtOD1.Text = "0"
        Me.txtOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblOD
        '
        Me.lblOD.AutoSize = True
        Me.lblOD.ForeColor = System.Drawing.Color.Black
        Me.lblOD.Location = New System.Drawing.Point(160, 14)
        Me.lblOD.Name = "lblOD"
        Me.lblOD.Size = New System.Drawing.Size(91, 36)
        Me.lblOD.TabIndex = 108
        Me.lblOD.Text = "DOMINANT " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wavelength:"
        Me.lblOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelMatch
        '
        Me.LabelMatch.AutoSize = True
        Me.LabelMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMatch.Location = New System.Drawing.Point(115, 36)
        Me.LabelMatch.Name = "LabelMatch"
        Me.LabelMatch.Size = New System.Drawing.Size(16, 18)
        Me.LabelMatch.TabIndex = 106
        Me.LabelMatch.Text = "0"
        '
        'ScrollBarMatch
        '
        Me.ScrollBarMatch.LargeChange = 1
        Me.ScrollBarMatch.Location = New System.Drawing.Point(9, 63)
        Me.ScrollBarMatch.Maximum = 765
        Me.ScrollBarMatch.Name = "ScrollBarMatch"
        Me.ScrollBarMatch.Size = New System.Drawing.Size(629, 16)
        Me.ScrollBarMatch.TabIndex = 105
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LabelGrigio)
        Me.GroupBox2.Controls.Add(Me.LabelBG)
        Me.GroupBox2.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 458)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(650, 74)
        Me.GroupBox2.TabIndex = 302
        Me.GroupBox2.TabStop = False
        '
        'LabelGrigio
        '
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(137, 20)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 16)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "0"
        '
        'LabelBG
        '
        Me.LabelBG.AutoSize = True
        Me.LabelBG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBG.Location = New System.Drawing.Point(6, 20)
        Me.LabelBG.Name = "LabelBG"
        Me.LabelBG.Size = New System.Drawing.Size(125, 18)
        Me.LabelBG.TabIndex = 106
        Me.LabelBG.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(9, 44)
        Me.ScrollBarGrigio.Maximum = 255
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(629, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        '
        'PBRange
        '
        Me.PBRange.Location = New System.Drawing.Point(12, 12)
        Me.PBRange.Name = "PBRange"
        Me.PBRange.Size = New System.Drawing.Size(650, 60)
        Me.PBRange.TabIndex = 70
        Me.PBRange.TabStop = False
        '
        'PBMatch
        '
        Me.PBMatch.Location = New System.Drawing.Point(12, 90)
        Me.PBMatch.Name = "PBMatch"
        Me.PBMatch.Size = New System.Drawing.Size(650, 60)
        Me.PBMatch.TabIndex = 71
        Me.PBMatch.TabStop = False
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(20, 99)
        Me.HScrollBar2.Maximum = 50
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(258, 16)
        Me.HScrollBar2.TabIndex = 65
        Me.HScrollBar2.Value = 5
        '
        'PBCircle
        '
        Me.PBCircle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBCircle.Location = New System.Drawing.Point(232, 256)
        Me.PBCircle.Name = "PBCircle"
        Me.PBCircle.Size = New System.Drawing.Size(200, 200)
        Me.PBCircle.TabIndex = 72
        Me.PBCircle.TabStop = False
        '
        'ButtonShow
        '
        Me.ButtonShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(490, 408)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(172, 48)
        Me.ButtonShow.TabIndex = 127
        Me.ButtonShow.Text = "Show dominant wavelenghts"
        Me.ButtonShow.Visible = False
        '
        'ButtonSetMatch
        '
        Me.ButtonSetMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetMatch.Location = New System.Drawing.Point(490, 258)
        Me.ButtonSetMatch.Name = "ButtonSetMatch"
        Me.ButtonSetMatch.Size = New System.Drawing.Size(172, 48)
        Me.ButtonSetMatch.TabIndex = 126
        Me.ButtonSetMatch.Text = "Record first achromatic appearance"
        '
        'ButtonReset
        '
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.Location = New System.Drawing.Point(490, 312)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(172, 48)
        Me.ButtonReset.TabIndex = 128
        Me.ButtonReset.Text = "Reset"
        '
        'PBArrow
        '
        Me.PBArrow.Location = New System.Drawing.Point(12, 73)
        Me.PBArrow.Name = "PBArrow"
        Me.PBArrow.Size = New System.Drawing.Size(650, 16)
        Me.PBArrow.TabIndex = 304
        Me.PBArrow.TabStop = False
        '
        'AchromaticSpectralStimuliDetection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(674, 544)
        Me.Controls.Add(Me.PBArrow)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.ButtonSetMatch)
        Me.Controls.Add(Me.PBCircle)
        Me.Controls.Add(Me.PBMatch)
        Me.Controls.Add(Me.PBRange)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "AchromaticSpectralStimuliDetection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Achromatic spectral stimuli detection"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PBRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBMatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCircle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBArrow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents LabelBG As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents PBRange As System.Windows.Forms.PictureBox
    Friend WithEvents PBMatch As System.Windows.Forms.PictureBox
    Friend WithEvents ScrollBarMatch As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents LabelMatch As System.Windows.Forms.Label
    Friend WithEvents PBCircle As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents ButtonSetMatch As System.Windows.Forms.Button
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents PBArrow As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtCOD1 As System.Windows.Forms.TextBox
    Friend WithEvents lblCOD As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtOD1 As System.Windows.Forms.TextBox
    Friend WithEvents lblOD As System.Windows.Forms.Label
End Class
