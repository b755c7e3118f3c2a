<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOSAAtlas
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelPiano = New System.Windows.Forms.Label()
        Me.LjgScrollBar = New System.Windows.Forms.HScrollBar()
        Me.LabelValue = New System.Windows.Forms.Label()
        Me.RBLgm = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.RBLg = New System.Windows.Forms.RadioButton()
        Me.RBLjm = New System.Windows.Forms.RadioButton()
        Me.RBjgm = New System.Windows.Forms.RadioButton()
        Me.RBg = New System.Windows.Forms.RadioButton()
        Me.RBj = New System.Windows.Forms.RadioButton()
        Me.RBLj = New System.Windows.Forms.RadioButton()
        Me.RBjg = New System.Windows.Forms.RadioButton()
        Me.RBL = New System.Windows.Forms.RadioButton()
        Me.lbl0y = New System.Windows.Forms.Label()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.lbl0x = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblX2 = New System.Windows.Forms.Label()
        Me.PanelTot = New System.Windows.Forms.Panel()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelTot.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 18)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "Background level:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelGrigio)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(172, 92)
        Me.GroupBox3.TabIndex = 1306
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "D65 Illuminant"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(134, 29)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 18)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "100"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(9, 58)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(157, 18)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 100
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelPiano)
        Me.GroupBox2.Controls.Add(Me.LjgScrollBar)
        Me.GroupBox2.Controls.Add(Me.LabelValue)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 101)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(172, 92)
        Me.GroupBox2.TabIndex = 1307
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CIE '64 Observer"
        '
        'LabelPiano
        '
        Me.LabelPiano.AutoSize = True
        Me.LabelPiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPiano.Location = New System.Drawing.Point(11, 33)
        Me.LabelPiano.Name = "LabelPiano"
        Me.LabelPiano.Size = New System.Drawing.Size(25, 18)
        Me.LabelPiano.TabIndex = 767
        Me.LabelPiano.Text = "L="
        Me.LabelPiano.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LjgScrollBar
        '
        Me.LjgScrollBar.LargeChange = 1
        Me.LjgScrollBar.Location = New System.Drawing.Point(9, 60)
        Me.LjgScrollBar.Maximum = 5
        Me.LjgScrollBar.Minimum = -7
        Me.LjgScrollBar.Name = "LjgScrollBar"
        Me.LjgScrollBar.Size = New System.Drawing.Size(157, 16)
        Me.LjgScrollBar.TabIndex = 766
        Me.LjgScrollBar.Value = -7
        '
        'LabelValue
        '
        Me.LabelValue.AutoSize = True
        Me.LabelValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValue.Location = New System.Drawing.Point(96, 33)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.Size = New System.Drawing.Size(21, 18)
        Me.LabelValue.TabIndex = 768
        Me.LabelValue.Text = "-7"
        Me.LabelValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBLgm
        '
        Me.RBLgm.Checked = True
        Me.RBLgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLgm.Location = New System.Drawing.Point(14, 231)
        Me.RBLgm.Name = "RBLgm"
        Me.RBLgm.Size = New System.Drawing.Size(61, 25)
        Me.RBLgm.TabIndex = 780
        Me.RBLgm.TabStop = True
        Me.RBLgm.Text = "L - g"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(82, 231)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(76, 25)
        Me.Label44.TabIndex = 779
        Me.Label44.Text = "=constant"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(82, 207)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 20)
        Me.Label40.TabIndex = 775
        Me.Label40.Text = "=constant"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(82, 179)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 24)
        Me.Label41.TabIndex = 774
        Me.Label41.Text = "=constant"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(82, 152)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(76, 25)
        Me.Label42.TabIndex = 773
        Me.Label42.Text = "=constant"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(82, 126)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(76, 25)
        Me.Label43.TabIndex = 772
        Me.Label43.Text = "=constant"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(82, 100)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 24)
        Me.Label39.TabIndex = 771
        Me.Label39.Text = "=constant"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RBLgm)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.RBLg)
        Me.GroupBox1.Controls.Add(Me.RBLjm)
        Me.GroupBox1.Controls.Add(Me.RBjgm)
        Me.GroupBox1.Controls.Add(Me.RBg)
        Me.GroupBox1.Controls.Add(Me.RBj)
        Me.GroupBox1.Controls.Add(Me.RBLj)
        Me.GroupBox1.Controls.Add(Me.RBjg)
        Me.GroupBox1.Controls.Add(Me.RBL)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 199)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 262)
        Me.GroupBox1.TabIndex = 1308
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Plane equation"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(82, 73)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(76, 25)
        Me.Label38.TabIndex = 770
        Me.Label38.Text = "=constant"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(82, 47)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(76, 25)
        Me.Label37.TabIndex = 769
        Me.Label37.Text = "=constant"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(82, 21)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(76, 24)
        Me.Label36.TabIndex = 768
        Me.Label36.Text = "=constant"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RBLg
        '
        Me.RBLg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLg.Location = New System.Drawing.Point(14, 205)
        Me.RBLg.Name = "RBLg"
        Me.RBLg.Size = New System.Drawing.Size(61, 25)
        Me.RBLg.TabIndex = 8
        Me.RBLg.Text = "L + g"
        '
        'RBLjm
        '
        Me.RBLjm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLjm.Location = New System.Drawing.Point(14, 179)
        Me.RBLjm.Name = "RBLjm"
        Me.RBLjm.Size = New System.Drawing.Size(61, 24)
        Me.RBLjm.TabIndex = 7
        Me.RBLjm.Text = "L - j"
        '
        'RBjgm
        '
        Me.RBjgm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBjgm.Location = New System.Drawing.Point(14, 126)
        Me.RBjgm.Name = "RBjgm"
        Me.RBjgm.Size = New System.Drawing.Size(61, 25)
        Me.RBjgm.TabIndex = 6
        Me.RBjgm.Text = "j - g"
        '
        'RBg
        '
        Me.RBg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBg.Location = New System.Drawing.Point(14, 73)
        Me.RBg.Name = "RBg"
        Me.RBg.Size = New System.Drawing.Size(61, 25)
        Me.RBg.TabIndex = 5
        Me.RBg.Text = "g"
        '
        'RBj
        '
        Me.RBj.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBj.Location = New System.Drawing.Point(14, 47)
        Me.RBj.Name = "RBj"
        Me.RBj.Size = New System.Drawing.Size(61, 25)
        Me.RBj.TabIndex = 4
        Me.RBj.Text = "j"
        '
        'RBLj
        '
        Me.RBLj.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLj.Location = New System.Drawing.Point(14, 152)
        Me.RBLj.Name = "RBLj"
        Me.RBLj.Size = New System.Drawing.Size(61, 25)
        Me.RBLj.TabIndex = 2
        Me.RBLj.Text = "L + j"
        '
        'RBjg
        '
        Me.RBjg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBjg.Location = New System.Drawing.Point(14, 100)
        Me.RBjg.Name = "RBjg"
        Me.RBjg.Size = New System.Drawing.Size(61, 24)
        Me.RBjg.TabIndex = 1
        Me.RBjg.Text = "j + g"
        '
        'RBL
        '
        Me.RBL.Checked = True
        Me.RBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBL.Location = New System.Drawing.Point(14, 21)
        Me.RBL.Name = "RBL"
        Me.RBL.Size = New System.Drawing.Size(61, 24)
        Me.RBL.TabIndex = 0
        Me.RBL.TabStop = True
        Me.RBL.Text = "L"
        '
        'lbl0y
        '
        Me.lbl0y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0y.Location = New System.Drawing.Point(32, 515)
        Me.lbl0y.Name = "lbl0y"
        Me.lbl0y.Size = New System.Drawing.Size(14, 20)
        Me.lbl0y.TabIndex = 1314
        Me.lbl0y.Text = "0"
        Me.lbl0y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Location = New System.Drawing.Point(3, 467)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(172, 43)
        Me.ButtonCalcola.TabIndex = 1316
        Me.ButtonCalcola.Text = "Show"
        Me.ButtonCalcola.UseVisualStyleBackColor = True
        '
        'lbl0x
        '
        Me.lbl0x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0x.Location = New System.Drawing.Point(12, 515)
        Me.lbl0x.Name = "lbl0x"
        Me.lbl0x.Size = New System.Drawing.Size(14, 20)
        Me.lbl0x.TabIndex = 1318
        Me.lbl0x.Text = "0"
        Me.lbl0x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY
        '
        Me.lblY.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.Location = New System.Drawing.Point(12, 9)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(14, 20)
        Me.lblY.TabIndex = 1319
        Me.lblY.Text = "Y"
        Me.lblY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX
        '
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(32, 9)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(14, 20)
        Me.lblX.TabIndex = 1320
        Me.lblX.Text = "X"
        Me.lblX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX2
        '
        Me.lblX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX2.Location = New System.Drawing.Point(52, 9)
        Me.lblX2.Name = "lblX2"
        Me.lblX2.Size = New System.Drawing.Size(14, 20)
        Me.lblX2.TabIndex = 1321
        Me.lblX2.Text = "Z"
        Me.lblX2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblX2.Visible = False
        '
        'PanelTot
        '
        Me.PanelTot.BackColor = System.Drawing.Color.Transparent
        Me.PanelTot.Controls.Add(Me.GroupBox3)
        Me.PanelTot.Controls.Add(Me.GroupBox2)
        Me.PanelTot.Controls.Add(Me.GroupBox1)
        Me.PanelTot.Controls.Add(Me.ButtonCalcola)
        Me.PanelTot.Location = New System.Drawing.Point(632, 12)
        Me.PanelTot.Name = "PanelTot"
        Me.PanelTot.Size = New System.Drawing.Size(186, 523)
        Me.PanelTot.TabIndex = 1322
        '
        'frmOSAAtlas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(830, 544)
        Me.Controls.Add(Me.PanelTot)
        Me.Controls.Add(Me.lblX2)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.lblY)
        Me.Controls.Add(Me.lbl0x)
        Me.Controls.Add(Me.lbl0y)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmOSAAtlas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OSA atlas"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.PanelTot.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPiano As System.Windows.Forms.Label
    Friend WithEvents LjgScrollBar As System.Windows.Forms.HScrollBar
    Friend WithEvents LabelValue As System.Windows.Forms.Label
    Friend WithEvents RBLgm As System.Windows.Forms.RadioButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents RBLg As System.Windows.Forms.RadioButton
    Friend WithEvents RBLjm As System.Windows.Forms.RadioButton
    Friend WithEvents RBjgm As System.Windows.Forms.RadioButton
    Friend WithEvents RBg As System.Windows.Forms.RadioButton
    Friend WithEvents RBj As System.Windows.Forms.RadioButton
    Friend WithEvents RBLj As System.Windows.Forms.RadioButton
    Friend WithEvents RBjg As System.Windows.Forms.RadioButton
    Friend WithEvents RBL As System.Windows.Forms.RadioButton
    Friend WithEvents lbl0y As System.Windows.Forms.Label
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents lbl0x As System.Windows.Forms.Label
    Friend WithEvents lblY As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblX2 As System.Windows.Forms.Label
    Friend WithEvents PanelTot As System.Windows.Forms.Panel
End Class
