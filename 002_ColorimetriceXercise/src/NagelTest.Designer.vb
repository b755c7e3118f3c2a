<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NagelTest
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
    Friend WithEvents lblHBG As System.Windows.Forms.Label

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblHBG = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblHMatchRed = New System.Windows.Forms.Label()
        Me.lblHBR = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblGH = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblRH = New System.Windows.Forms.Label()
        Me.lblBH = New System.Windows.Forms.Label()
        Me.lblHMatchGreen = New System.Windows.Forms.Label()
        Me.SBRedGreen = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.LabelBG = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.PBRedGreen = New System.Windows.Forms.PictureBox()
        Me.PBYellow = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblVMatchBlack = New System.Windows.Forms.Label()
        Me.lblVBB = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblGV = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblRV = New System.Windows.Forms.Label()
        Me.lblBV = New System.Windows.Forms.Label()
        Me.lblVMatchYellow = New System.Windows.Forms.Label()
        Me.SBYellow = New System.Windows.Forms.HScrollBar()
        Me.lblVBY = New System.Windows.Forms.Label()
        Me.ButtonProssimoPasso = New System.Windows.Forms.Button()
        Me.ButtonNagel = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PBRedGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHBG
        '
        Me.lblHBG.AutoSize = True
        Me.lblHBG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHBG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHBG.Location = New System.Drawing.Point(212, 22)
        Me.lblHBG.Name = "lblHBG"
        Me.lblHBG.Size = New System.Drawing.Size(49, 18)
        Me.lblHBG.TabIndex = 67
        Me.lblHBG.Text = "Green"
        Me.lblHBG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.lblHMatchRed)
        Me.GroupBox3.Controls.Add(Me.lblHBR)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Controls.Add(Me.lblHMatchGreen)
        Me.GroupBox3.Controls.Add(Me.SBRedGreen)
        Me.GroupBox3.Controls.Add(Me.lblHBG)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 429)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(389, 103)
        Me.GroupBox3.TabIndex = 303
        Me.GroupBox3.TabStop = False
        '
        'lblHMatchRed
        '
        Me.lblHMatchRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHMatchRed.Location = New System.Drawing.Point(47, 73)
        Me.lblHMatchRed.Name = "lblHMatchRed"
        Me.lblHMatchRed.Size = New System.Drawing.Size(32, 16)
        Me.lblHMatchRed.TabIndex = 313
        Me.lblHMatchRed.Text = "0"
        '
        'lblHBR
        '
        Me.lblHBR.AutoSize = True
        Me.lblHBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHBR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHBR.Location = New System.Drawing.Point(6, 73)
        Me.lblHBR.Name = "lblHBR"
        Me.lblHBR.Size = New System.Drawing.Size(35, 18)
        Me.lblHBR.TabIndex = 312
        Me.lblHBR.Text = "Red"
        Me.lblHBR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblGH)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblRH)
        Me.Panel1.Controls.Add(Me.lblBH)
        Me.Panel1.Location = New System.Drawing.Point(267, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 85)
        Me.Panel1.TabIndex = 311
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 24)
        Me.Label1.TabIndex = 308
        Me.Label1.Text = "R"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 24)
        Me.Label3.TabIndex = 310
        Me.Label3.Text = "B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGH
        '
        Me.lblGH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblGH.Location = New System.Drawing.Point(44, 29)
        Me.lblGH.Name = "lblGH"
        Me.lblGH.Size = New System.Drawing.Size(64, 24)
        Me.lblGH.TabIndex = 305
        Me.lblGH.Text = "0"
        Me.lblGH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 24)
        Me.Label2.TabIndex = 309
        Me.Label2.Text = "G"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRH
        '
        Me.lblRH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblRH.Location = New System.Drawing.Point(44, 5)
        Me.lblRH.Name = "lblRH"
        Me.lblRH.Size = New System.Drawing.Size(64, 24)
        Me.lblRH.TabIndex = 307
        Me.lblRH.Text = "0"
        Me.lblRH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBH
        '
        Me.lblBH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBH.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblBH.Location = New System.Drawing.Point(44, 53)
        Me.lblBH.Name = "lblBH"
        Me.lblBH.Size = New System.Drawing.Size(64, 25)
        Me.lblBH.TabIndex = 306
        Me.lblBH.Text = "0"
        Me.lblBH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHMatchGreen
        '
        Me.lblHMatchGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHMatchGreen.Location = New System.Drawing.Point(174, 22)
        Me.lblHMatchGreen.Name = "lblHMatchGreen"
        Me.lblHMatchGreen.Size = New System.Drawing.Size(32, 16)
        Me.lblHMatchGreen.TabIndex = 106
        Me.lblHMatchGreen.Text = "0"
        '
        'SBRedGreen
        '
        Me.SBRedGreen.LargeChange = 1
        Me.SBRedGreen.Location = New System.Drawing.Point(9, 49)
        Me.SBRedGreen.Maximum = 254
        Me.SBRedGreen.Minimum = 1
        Me.SBRedGreen.Name = "SBRedGreen"
        Me.SBRedGreen.Size = New System.Drawing.Size(255, 16)
        Me.SBRedGreen.TabIndex = 105
        Me.SBRedGreen.Value = 254
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LabelGrigio)
        Me.GroupBox2.Controls.Add(Me.LabelBG)
        Me.GroupBox2.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(407, 458)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(255, 74)
        Me.GroupBox2.TabIndex = 302
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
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
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(240, 16)
        Me.ScrollBarGrigio.TabIndex = 104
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
        'PBRedGreen
        '
        Me.PBRedGreen.Location = New System.Drawing.Point(12, 158)
        Me.PBRedGreen.Name = "PBRedGreen"
        Me.PBRedGreen.Size = New System.Drawing.Size(650, 146)
        Me.PBRedGreen.TabIndex = 71
        Me.PBRedGreen.TabStop = False
        '
        'PBYellow
        '
        Me.PBYellow.Location = New System.Drawing.Point(12, 12)
        Me.PBYellow.Name = "PBYellow"
        Me.PBYellow.Size = New System.Drawing.Size(650, 146)
        Me.PBYellow.TabIndex = 70
        Me.PBYellow.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblVMatchBlack)
        Me.GroupBox1.Controls.Add(Me.lblVBB)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.lblVMatchYellow)
        Me.GroupBox1.Controls.Add(Me.SBYellow)
        Me.GroupBox1.Controls.Add(Me.lblVBY)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 320)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(389, 103)
        Me.GroupBox1.TabIndex = 304
        Me.GroupBox1.TabStop = False
        '
        'lblVMatchBlack
        '
        Me.lblVMatchBlack.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVMatchBlack.Location = New System.Drawing.Point(57, 73)
        Me.lblVMatchBlack.Name = "lblVMatchBlack"
        Me.lblVMatchBlack.Size = New System.Drawing.Size(32, 16)
        Me.lblVMatchBlack.TabIndex = 313
        Me.lblVMatchBlack.Text = "0"
        '
        'lblVBB
        '
        Me.lblVBB.AutoSize = True
        Me.lblVBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVBB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVBB.Location = New System.Drawing.Point(6, 73)
        Me.lblVBB.Name = "lblVBB"
        Me.lblVBB.Size = New System.Drawing.Size(45, 18)
        Me.lblVBB.TabIndex = 312
        Me.lblVBB.Text = "Black"
        Me.lblVBB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.lblGV)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.lblRV)
        Me.Panel2.Controls.Add(Me.lblBV)
        Me.Panel2.Location = New System.Drawing.Point(267, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(117, 85)
        Me.Panel2.TabIndex = 311
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 24)
        Me.Label4.TabIndex = 308
        Me.Label4.Text = "R"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 24)
        Me.Label6.TabIndex = 310
        Me.Label6.Text = "B"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGV
        '
        Me.lblGV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGV.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblGV.Location = New System.Drawing.Point(44, 29)
        Me.lblGV.Name = "lblGV"
        Me.lblGV.Size = New System.Drawing.Size(64, 24)
        Me.lblGV.TabIndex = 305
        Me.lblGV.Text = "0"
        Me.lblGV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 24)
        Me.Label5.TabIndex = 309
        Me.Label5.Text = "G"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRV
        '
        Me.lblRV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRV.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblRV.Location = New System.Drawing.Point(44, 5)
        Me.lblRV.Name = "lblRV"
        Me.lblRV.Size = New System.Drawing.Size(64, 24)
        Me.lblRV.TabIndex = 307
        Me.lblRV.Text = "0"
        Me.lblRV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBV
        '
        Me.lblBV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBV.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.lblBV.Location = New System.Drawing.Point(44, 53)
        Me.lblBV.Name = "lblBV"
        Me.lblBV.Size = New System.Drawing.Size(64, 25)
        Me.lblBV.TabIndex = 306
        Me.lblBV.Text = "0"
        Me.lblBV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVMatchYellow
        '
        Me.lblVMatchYellow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVMatchYellow.Location = New System.Drawing.Point(172, 22)
        Me.lblVMatchYellow.Name = "lblVMatchYellow"
        Me.lblVMatchYellow.Size = New System.Drawing.Size(32, 16)
        Me.lblVMatchYellow.TabIndex = 106
        Me.lblVMatchYellow.Text = "0"
        '
        'SBYellow
        '
        Me.SBYellow.LargeChange = 1
        Me.SBYellow.Location = New System.Drawing.Point(9, 49)
        Me.SBYellow.Maximum = 254
        Me.SBYellow.Minimum = 1
        Me.SBYellow.Name = "SBYellow"
        Me.SBYellow.Size = New System.Drawing.Size(255, 16)
        Me.SBYellow.TabIndex = 105
        Me.SBYellow.Value = 254
        '
        'lblVBY
        '
        Me.lblVBY.AutoSize = True
        Me.lblVBY.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVBY.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVBY.Location = New System.Drawing.Point(210, 22)
        Me.lblVBY.Name = "lblVBY"
        Me.lblVBY.Size = New System.Drawing.Size(51, 18)
        Me.lblVBY.TabIndex = 67
        Me.lblVBY.Text = "Yellow"
        Me.lblVBY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonProssimoPasso
        '
        Me.ButtonProssimoPasso.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProssimoPasso.Location = New System.Drawing.Point(534, 320)
        Me.ButtonProssimoPasso.Name = "ButtonProssimoPasso"
        Me.ButtonProssimoPasso.Size = New System.Drawing.Size(128, 48)
        Me.ButtonProssimoPasso.TabIndex = 305
        Me.ButtonProssimoPasso.Text = "Next matching"
        '
        'ButtonNagel
        '
        Me.ButtonNagel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNagel.Location = New System.Drawing.Point(534, 378)
        Me.ButtonNagel.Name = "ButtonNagel"
        Me.ButtonNagel.Size = New System.Drawing.Size(128, 48)
        Me.ButtonNagel.TabIndex = 306
        Me.ButtonNagel.Text = "Computation"
        '
        'NagelTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(674, 544)
        Me.Controls.Add(Me.ButtonNagel)
        Me.Controls.Add(Me.ButtonProssimoPasso)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PBRedGreen)
        Me.Controls.Add(Me.PBYellow)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "NagelTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nagel-like test"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PBRedGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBYellow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents LabelBG As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents PBYellow As System.Windows.Forms.PictureBox
    Friend WithEvents PBRedGreen As System.Windows.Forms.PictureBox
    Friend WithEvents SBRedGreen As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents lblHMatchGreen As System.Windows.Forms.Label
    Friend WithEvents lblRH As System.Windows.Forms.Label
    Friend WithEvents lblBH As System.Windows.Forms.Label
    Friend WithEvents lblGH As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblGV As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblRV As System.Windows.Forms.Label
    Friend WithEvents lblBV As System.Windows.Forms.Label
    Friend WithEvents lblVMatchYellow As System.Windows.Forms.Label
    Friend WithEvents SBYellow As System.Windows.Forms.HScrollBar
    Friend WithEvents lblVBY As System.Windows.Forms.Label
    Friend WithEvents lblHMatchRed As System.Windows.Forms.Label
    Friend WithEvents lblHBR As System.Windows.Forms.Label
    Friend WithEvents lblVMatchBlack As System.Windows.Forms.Label
    Friend WithEvents lblVBB As System.Windows.Forms.Label
    Friend WithEvents ButtonProssimoPasso As System.Windows.Forms.Button
    Friend WithEvents ButtonNagel As System.Windows.Forms.Button
End Class
