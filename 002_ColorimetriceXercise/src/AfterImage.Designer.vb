<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AfterImage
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.LabelBG = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.PBRR = New System.Windows.Forms.PictureBox()
        Me.PBUL = New System.Windows.Forms.PictureBox()
        Me.PBLL = New System.Windows.Forms.PictureBox()
        Me.PBUR = New System.Windows.Forms.PictureBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.PBAI = New System.Windows.Forms.PictureBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PBRR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBUL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBLL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBUR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBAI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupBox2.Size = New System.Drawing.Size(338, 74)
        Me.GroupBox2.TabIndex = 302
        Me.GroupBox2.TabStop = False
        '
        'LabelGrigio
        '
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(137, 22)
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
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(320, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 255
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
        'PBRR
        '
        Me.PBRR.BackColor = System.Drawing.Color.Violet
        Me.PBRR.Location = New System.Drawing.Point(288, 229)
        Me.PBRR.Name = "PBRR"
        Me.PBRR.Size = New System.Drawing.Size(200, 200)
        Me.PBRR.TabIndex = 304
        Me.PBRR.TabStop = False
        '
        'PBUL
        '
        Me.PBUL.BackColor = System.Drawing.Color.Red
        Me.PBUL.Location = New System.Drawing.Point(88, 29)
        Me.PBUL.Name = "PBUL"
        Me.PBUL.Size = New System.Drawing.Size(200, 200)
        Me.PBUL.TabIndex = 303
        Me.PBUL.TabStop = False
        '
        'PBLL
        '
        Me.PBLL.BackColor = System.Drawing.Color.Yellow
        Me.PBLL.Location = New System.Drawing.Point(88, 229)
        Me.PBLL.Name = "PBLL"
        Me.PBLL.Size = New System.Drawing.Size(200, 200)
        Me.PBLL.TabIndex = 71
        Me.PBLL.TabStop = False
        '
        'PBUR
        '
        Me.PBUR.BackColor = System.Drawing.Color.Green
        Me.PBUR.Location = New System.Drawing.Point(288, 29)
        Me.PBUR.Name = "PBUR"
        Me.PBUR.Size = New System.Drawing.Size(200, 200)
        Me.PBUR.TabIndex = 70
        Me.PBUR.TabStop = False
        '
        'ButtonReset
        '
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.Location = New System.Drawing.Point(356, 482)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(96, 50)
        Me.ButtonReset.TabIndex = 306
        Me.ButtonReset.Text = "Reset"
        '
        'ButtonShow
        '
        Me.ButtonShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(458, 482)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(96, 50)
        Me.ButtonShow.TabIndex = 305
        Me.ButtonShow.Text = "Show"
        '
        'PBAI
        '
        Me.PBAI.BackColor = System.Drawing.Color.Transparent
        Me.PBAI.Location = New System.Drawing.Point(88, 29)
        Me.PBAI.Name = "PBAI"
        Me.PBAI.Size = New System.Drawing.Size(400, 400)
        Me.PBAI.TabIndex = 307
        Me.PBAI.TabStop = False
        Me.PBAI.Visible = False
        '
        'AfterImage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(566, 544)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PBAI)
        Me.Controls.Add(Me.PBRR)
        Me.Controls.Add(Me.PBUR)
        Me.Controls.Add(Me.PBUL)
        Me.Controls.Add(Me.PBLL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "AfterImage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "After image"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PBRR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBUL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBLL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBUR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBAI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents LabelBG As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents PBUR As System.Windows.Forms.PictureBox
    Friend WithEvents PBLL As System.Windows.Forms.PictureBox
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents PBUL As System.Windows.Forms.PictureBox
    Friend WithEvents PBRR As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents PBAI As System.Windows.Forms.PictureBox
End Class
