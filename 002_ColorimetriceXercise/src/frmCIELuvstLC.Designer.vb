<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCIELuvstLC
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblPiano As System.Windows.Forms.Label

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblPiano = New System.Windows.Forms.Label()
        Me.lbla = New System.Windows.Forms.Label()
        Me.lblb = New System.Windows.Forms.Label()
        Me.PBMAL = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RBSeparati = New System.Windows.Forms.RadioButton()
        Me.RBContatto = New System.Windows.Forms.RadioButton()
        Me.GBView = New System.Windows.Forms.GroupBox()
        Me.RBW3 = New System.Windows.Forms.RadioButton()
        Me.RBW2 = New System.Windows.Forms.RadioButton()
        Me.RBW1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblLst = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ScrollBarL = New System.Windows.Forms.HScrollBar()
        Me.GBIlluminante = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.GBBackground = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.pendiceccy = New System.Windows.Forms.Label()
        Me.pendiceccx = New System.Windows.Forms.Label()
        CType(Me.PBMAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GBView.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GBIlluminante.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GBBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(1018, 662)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ProgressBar1.Maximum = 2705
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(235, 15)
        Me.ProgressBar1.TabIndex = 296
        Me.ProgressBar1.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(752, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 30)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "Piano ="
        Me.Label2.Visible = False
        '
        'lblPiano
        '
        Me.lblPiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPiano.Location = New System.Drawing.Point(822, 11)
        Me.lblPiano.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPiano.Name = "lblPiano"
        Me.lblPiano.Size = New System.Drawing.Size(50, 30)
        Me.lblPiano.TabIndex = 298
        Me.lblPiano.Text = "0"
        Me.lblPiano.Visible = False
        '
        'lbla
        '
        Me.lbla.AutoSize = True
        Me.lbla.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbla.Location = New System.Drawing.Point(966, 275)
        Me.lbla.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbla.Name = "lbla"
        Me.lbla.Size = New System.Drawing.Size(28, 24)
        Me.lbla.TabIndex = 299
        Me.lbla.Text = "u*"
        '
        'lblb
        '
        Me.lblb.AutoSize = True
        Me.lblb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblb.Location = New System.Drawing.Point(475, 12)
        Me.lblb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblb.Name = "lblb"
        Me.lblb.Size = New System.Drawing.Size(26, 24)
        Me.lblb.TabIndex = 300
        Me.lblb.Text = "v*"
        '
        'PBMAL
        '
        Me.PBMAL.Location = New System.Drawing.Point(0, 0)
        Me.PBMAL.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBMAL.Name = "PBMAL"
        Me.PBMAL.Size = New System.Drawing.Size(1010, 678)
        Me.PBMAL.TabIndex = 301
        Me.PBMAL.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GBView)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.GBIlluminante)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.ButtonCalcola)
        Me.GroupBox2.Location = New System.Drawing.Point(1018, 122)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(235, 532)
        Me.GroupBox2.TabIndex = 305
        Me.GroupBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RBSeparati)
        Me.GroupBox6.Controls.Add(Me.RBContatto)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(160, 92)
        Me.GroupBox6.TabIndex = 299
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Specimens"
        '
        'RBSeparati
        '
        Me.RBSeparati.AutoSize = True
        Me.RBSeparati.Location = New System.Drawing.Point(20, 58)
        Me.RBSeparati.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBSeparati.Name = "RBSeparati"
        Me.RBSeparati.Size = New System.Drawing.Size(114, 28)
        Me.RBSeparati.TabIndex = 1
        Me.RBSeparati.Text = "separated"
        '
        'RBContatto
        '
        Me.RBContatto.AutoSize = True
        Me.RBContatto.Checked = True
        Me.RBContatto.Location = New System.Drawing.Point(20, 29)
        Me.RBContatto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBContatto.Name = "RBContatto"
        Me.RBContatto.Size = New System.Drawing.Size(118, 28)
        Me.RBContatto.TabIndex = 0
        Me.RBContatto.TabStop = True
        Me.RBContatto.Text = "on contact"
        '
        'GBView
        '
        Me.GBView.Controls.Add(Me.RBW3)
        Me.GBView.Controls.Add(Me.RBW2)
        Me.GBView.Controls.Add(Me.RBW1)
        Me.GBView.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBView.Location = New System.Drawing.Point(12, 354)
        Me.GBView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBView.Name = "GBView"
        Me.GBView.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBView.Size = New System.Drawing.Size(208, 114)
        Me.GBView.TabIndex = 296
        Me.GBView.TabStop = False
        Me.GBView.Text = "View"
        '
        'RBW3
        '
        Me.RBW3.AutoSize = True
        Me.RBW3.Location = New System.Drawing.Point(8, 80)
        Me.RBW3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBW3.Name = "RBW3"
        Me.RBW3.Size = New System.Drawing.Size(68, 28)
        Me.RBW3.TabIndex = 2
        Me.RBW3.Text = "both"
        Me.RBW3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'RBW2
        '
        Me.RBW2.AutoSize = True
        Me.RBW2.Location = New System.Drawing.Point(8, 50)
        Me.RBW2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBW2.Name = "RBW2"
        Me.RBW2.Size = New System.Drawing.Size(199, 28)
        Me.RBW2.TabIndex = 1
        Me.RBW2.Text = "only Mac Adam limit"
        Me.RBW2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'RBW1
        '
        Me.RBW1.AutoSize = True
        Me.RBW1.Checked = True
        Me.RBW1.Location = New System.Drawing.Point(8, 22)
        Me.RBW1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RBW1.Name = "RBW1"
        Me.RBW1.Size = New System.Drawing.Size(163, 28)
        Me.RBW1.TabIndex = 0
        Me.RBW1.TabStop = True
        Me.RBW1.Text = "only specimens"
        Me.RBW1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblLst)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ScrollBarL)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 268)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(205, 84)
        Me.GroupBox1.TabIndex = 295
        Me.GroupBox1.TabStop = False
        '
        'lblLst
        '
        Me.lblLst.AutoSize = True
        Me.lblLst.Location = New System.Drawing.Point(148, 20)
        Me.lblLst.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLst.Name = "lblLst"
        Me.lblLst.Size = New System.Drawing.Size(40, 24)
        Me.lblLst.TabIndex = 2
        Me.lblLst.Text = "100"
        Me.lblLst.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Lightness (L*) ="
        '
        'ScrollBarL
        '
        Me.ScrollBarL.LargeChange = 1
        Me.ScrollBarL.Location = New System.Drawing.Point(11, 50)
        Me.ScrollBarL.Name = "ScrollBarL"
        Me.ScrollBarL.Size = New System.Drawing.Size(181, 16)
        Me.ScrollBarL.TabIndex = 0
        '
        'GBIlluminante
        '
        Me.GBIlluminante.Controls.Add(Me.cmbIlluminant)
        Me.GBIlluminante.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBIlluminante.Location = New System.Drawing.Point(12, 92)
        Me.GBIlluminante.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBIlluminante.Name = "GBIlluminante"
        Me.GBIlluminante.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBIlluminante.Size = New System.Drawing.Size(160, 75)
        Me.GBIlluminante.TabIndex = 298
        Me.GBIlluminante.TabStop = False
        Me.GBIlluminante.Text = "Illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIlluminant.Location = New System.Drawing.Point(8, 30)
        Me.cmbIlluminant.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(144, 30)
        Me.cmbIlluminant.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(160, 75)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(8, 29)
        Me.ComboBoxOsservatore.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(144, 30)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcola.Location = New System.Drawing.Point(12, 475)
        Me.ButtonCalcola.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(208, 45)
        Me.ButtonCalcola.TabIndex = 160
        Me.ButtonCalcola.Text = "Show"
        '
        'GBBackground
        '
        Me.GBBackground.Controls.Add(Me.LabelGrigio)
        Me.GBBackground.Controls.Add(Me.Label3)
        Me.GBBackground.Controls.Add(Me.ScrollBarGrigio)
        Me.GBBackground.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBBackground.Location = New System.Drawing.Point(1018, 15)
        Me.GBBackground.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBBackground.Name = "GBBackground"
        Me.GBBackground.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GBBackground.Size = New System.Drawing.Size(235, 105)
        Me.GBBackground.TabIndex = 306
        Me.GBBackground.TabStop = False
        Me.GBBackground.Text = "Illuminant"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(175, 40)
        Me.LabelGrigio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(40, 24)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "100"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 40)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 24)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(20, 70)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(192, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 100
        '
        'pendiceccy
        '
        Me.pendiceccy.AutoSize = True
        Me.pendiceccy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceccy.ForeColor = System.Drawing.Color.Black
        Me.pendiceccy.Location = New System.Drawing.Point(485, 35)
        Me.pendiceccy.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendiceccy.Name = "pendiceccy"
        Me.pendiceccy.Size = New System.Drawing.Size(19, 13)
        Me.pendiceccy.TabIndex = 306
        Me.pendiceccy.Text = "10"
        Me.pendiceccy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendiceccx
        '
        Me.pendiceccx.AutoSize = True
        Me.pendiceccx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceccx.ForeColor = System.Drawing.Color.Black
        Me.pendiceccx.Location = New System.Drawing.Point(978, 298)
        Me.pendiceccx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendiceccx.Name = "pendiceccx"
        Me.pendiceccx.Size = New System.Drawing.Size(19, 13)
        Me.pendiceccx.TabIndex = 306
        Me.pendiceccx.Text = "10"
        Me.pendiceccx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCIELuvstLC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1268, 680)
        Me.Controls.Add(Me.pendiceccx)
        Me.Controls.Add(Me.pendiceccy)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GBBackground)
        Me.Controls.Add(Me.lblb)
        Me.Controls.Add(Me.lbla)
        Me.Controls.Add(Me.lblPiano)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PBMAL)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "frmCIELuvstLC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CIE L*u*v* - Plane at constant lightness"
        CType(Me.PBMAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GBView.ResumeLayout(False)
        Me.GBView.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GBIlluminante.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GBBackground.ResumeLayout(False)
        Me.GBBackground.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents PBMAL As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RBSeparati As System.Windows.Forms.RadioButton
    Friend WithEvents RBContatto As System.Windows.Forms.RadioButton
    Friend WithEvents GBView As System.Windows.Forms.GroupBox
    Friend WithEvents RBW3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBW2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBW1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLst As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarL As System.Windows.Forms.HScrollBar
    Friend WithEvents GBIlluminante As System.Windows.Forms.GroupBox
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents GBBackground As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents pendiceccy As System.Windows.Forms.Label
    Friend WithEvents pendiceccx As System.Windows.Forms.Label
End Class
