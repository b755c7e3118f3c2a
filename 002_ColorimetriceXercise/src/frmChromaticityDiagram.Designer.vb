<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChromaticityDiagram
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RB11 = New System.Windows.Forms.RadioButton()
        Me.RB10 = New System.Windows.Forms.RadioButton()
        Me.RB9 = New System.Windows.Forms.RadioButton()
        Me.RB8 = New System.Windows.Forms.RadioButton()
        Me.RB7 = New System.Windows.Forms.RadioButton()
        Me.RB6 = New System.Windows.Forms.RadioButton()
        Me.RB5 = New System.Windows.Forms.RadioButton()
        Me.RB4 = New System.Windows.Forms.RadioButton()
        Me.RB3 = New System.Windows.Forms.RadioButton()
        Me.RB2 = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.Labely = New System.Windows.Forms.Label()
        Me.Labelx = New System.Windows.Forms.Label()
        Me.PBGrafico = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB4 = New System.Windows.Forms.CheckBox()
        Me.ButtonVisualizza = New System.Windows.Forms.Button()
        Me.CB3 = New System.Windows.Forms.CheckBox()
        Me.CB2 = New System.Windows.Forms.CheckBox()
        Me.CB1 = New System.Windows.Forms.CheckBox()
        Me.PNVal = New System.Windows.Forms.Panel()
        Me.txtPv = New System.Windows.Forms.TextBox()
        Me.txtSv = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PNVal.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RB11)
        Me.GroupBox3.Controls.Add(Me.RB10)
        Me.GroupBox3.Controls.Add(Me.RB9)
        Me.GroupBox3.Controls.Add(Me.RB8)
        Me.GroupBox3.Controls.Add(Me.RB7)
        Me.GroupBox3.Controls.Add(Me.RB6)
        Me.GroupBox3.Controls.Add(Me.RB5)
        Me.GroupBox3.Controls.Add(Me.RB4)
        Me.GroupBox3.Controls.Add(Me.RB3)
        Me.GroupBox3.Controls.Add(Me.RB2)
        Me.GroupBox3.Controls.Add(Me.RB1)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(424, 196)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'RB11
        '
        Me.RB11.AutoSize = True
        Me.RB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB11.Location = New System.Drawing.Point(222, 60)
        Me.RB11.Name = "RB11"
        Me.RB11.Size = New System.Drawing.Size(135, 22)
        Me.RB11.TabIndex = 43
        Me.RB11.Text = "(u',v') CIE (1976)"
        '
        'RB10
        '
        Me.RB10.AutoSize = True
        Me.RB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB10.Location = New System.Drawing.Point(222, 39)
        Me.RB10.Name = "RB10"
        Me.RB10.Size = New System.Drawing.Size(191, 22)
        Me.RB10.TabIndex = 42
        Me.RB10.Text = "Sugiyama-Fukuda (1959)"
        '
        'RB9
        '
        Me.RB9.AutoSize = True
        Me.RB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB9.Location = New System.Drawing.Point(222, 18)
        Me.RB9.Name = "RB9"
        Me.RB9.Size = New System.Drawing.Size(103, 22)
        Me.RB9.TabIndex = 41
        Me.RB9.Text = "OSA (1963)"
        '
        'RB8
        '
        Me.RB8.AutoSize = True
        Me.RB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB8.Location = New System.Drawing.Point(10, 165)
        Me.RB8.Name = "RB8"
        Me.RB8.Size = New System.Drawing.Size(152, 22)
        Me.RB8.TabIndex = 40
        Me.RB8.Text = "Neugebauer (1949)"
        Me.RB8.Visible = False
        '
        'RB7
        '
        Me.RB7.AutoSize = True
        Me.RB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB7.Location = New System.Drawing.Point(10, 144)
        Me.RB7.Name = "RB7"
        Me.RB7.Size = New System.Drawing.Size(139, 22)
        Me.RB7.TabIndex = 39
        Me.RB7.Text = "MacAdam (1937)"
        '
        'RB6
        '
        Me.RB6.AutoSize = True
        Me.RB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB6.Location = New System.Drawing.Point(10, 123)
        Me.RB6.Name = "RB6"
        Me.RB6.Size = New System.Drawing.Size(116, 22)
        Me.RB6.TabIndex = 38
        Me.RB6.Text = "Hunter (1941)"
        '
        'RB5
        '
        Me.RB5.AutoSize = True
        Me.RB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB5.Location = New System.Drawing.Point(10, 102)
        Me.RB5.Name = "RB5"
        Me.RB5.Size = New System.Drawing.Size(147, 22)
        Me.RB5.TabIndex = 37
        Me.RB5.Text = "Farnsworth (1944)"
        '
        'RB4
        '
        Me.RB4.AutoSize = True
        Me.RB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB4.Location = New System.Drawing.Point(10, 81)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(214, 22)
        Me.RB4.TabIndex = 36
        Me.RB4.Text = "Breckenridge-Schaub (1939)"
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB3.Location = New System.Drawing.Point(10, 60)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(104, 22)
        Me.RB3.TabIndex = 35
        Me.RB3.Text = "Judd (1935)"
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(10, 39)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(127, 22)
        Me.RB2.TabIndex = 34
        Me.RB2.Text = "(r,g) CIE (1931)"
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Checked = True
        Me.RB1.Location = New System.Drawing.Point(10, 18)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(128, 22)
        Me.RB1.TabIndex = 33
        Me.RB1.TabStop = True
        Me.RB1.Text = "(x,y) CIE (1931)"
        '
        'Labely
        '
        Me.Labely.AutoSize = True
        Me.Labely.BackColor = System.Drawing.Color.White
        Me.Labely.Location = New System.Drawing.Point(19, 220)
        Me.Labely.Name = "Labely"
        Me.Labely.Size = New System.Drawing.Size(15, 18)
        Me.Labely.TabIndex = 15
        Me.Labely.Text = "y"
        Me.Labely.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelx
        '
        Me.Labelx.AutoSize = True
        Me.Labelx.BackColor = System.Drawing.Color.White
        Me.Labelx.Location = New System.Drawing.Point(636, 613)
        Me.Labelx.Name = "Labelx"
        Me.Labelx.Size = New System.Drawing.Size(15, 18)
        Me.Labelx.TabIndex = 14
        Me.Labelx.Text = "x"
        Me.Labelx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBGrafico
        '
        Me.PBGrafico.BackColor = System.Drawing.Color.White
        Me.PBGrafico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGrafico.Location = New System.Drawing.Point(8, 210)
        Me.PBGrafico.Name = "PBGrafico"
        Me.PBGrafico.Size = New System.Drawing.Size(654, 427)
        Me.PBGrafico.TabIndex = 15
        Me.PBGrafico.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 643)
        Me.ProgressBar1.Maximum = 80
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(654, 10)
        Me.ProgressBar1.TabIndex = 24
        Me.ProgressBar1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB4)
        Me.GroupBox1.Controls.Add(Me.ButtonVisualizza)
        Me.GroupBox1.Controls.Add(Me.CB3)
        Me.GroupBox1.Controls.Add(Me.CB2)
        Me.GroupBox1.Controls.Add(Me.CB1)
        Me.GroupBox1.Controls.Add(Me.PNVal)
        Me.GroupBox1.Location = New System.Drawing.Point(438, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 196)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'CB4
        '
        Me.CB4.Location = New System.Drawing.Point(16, 84)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(192, 24)
        Me.CB4.TabIndex = 40
        Me.CB4.Text = "Point (x,y)"
        '
        'ButtonVisualizza
        '
        Me.ButtonVisualizza.Location = New System.Drawing.Point(16, 153)
        Me.ButtonVisualizza.Name = "ButtonVisualizza"
        Me.ButtonVisualizza.Size = New System.Drawing.Size(184, 36)
        Me.ButtonVisualizza.TabIndex = 39
        Me.ButtonVisualizza.Text = "Show graph"
        '
        'CB3
        '
        Me.CB3.Location = New System.Drawing.Point(16, 63)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(192, 25)
        Me.CB3.TabIndex = 2
        Me.CB3.Text = "Planckian locus"
        '
        'CB2
        '
        Me.CB2.Location = New System.Drawing.Point(16, 42)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(192, 24)
        Me.CB2.TabIndex = 1
        Me.CB2.Text = "Monitor RGB region"
        '
        'CB1
        '
        Me.CB1.Location = New System.Drawing.Point(16, 21)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(192, 21)
        Me.CB1.TabIndex = 0
        Me.CB1.Text = "MacAdam ellipses"
        '
        'PNVal
        '
        Me.PNVal.Controls.Add(Me.txtPv)
        Me.PNVal.Controls.Add(Me.txtSv)
        Me.PNVal.Controls.Add(Me.Label1)
        Me.PNVal.Controls.Add(Me.Label2)
        Me.PNVal.Location = New System.Drawing.Point(10, 112)
        Me.PNVal.Name = "PNVal"
        Me.PNVal.Size = New System.Drawing.Size(200, 35)
        Me.PNVal.TabIndex = 27
        Me.PNVal.Visible = False
        '
        'txtPv
        '
        Me.txtPv.Location = New System.Drawing.Point(32, 7)
        Me.txtPv.Name = "txtPv"
        Me.txtPv.Size = New System.Drawing.Size(64, 24)
        Me.txtPv.TabIndex = 43
        Me.txtPv.Text = "0.1"
        Me.txtPv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSv
        '
        Me.txtSv.Location = New System.Drawing.Point(124, 7)
        Me.txtSv.Name = "txtSv"
        Me.txtSv.Size = New System.Drawing.Size(64, 24)
        Me.txtSv.TabIndex = 44
        Me.txtSv.Text = "0.5"
        Me.txtSv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 18)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "x"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(103, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 18)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "y"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(598, 215)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 101
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'frmChromaticityDiagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(674, 655)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Labelx)
        Me.Controls.Add(Me.Labely)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PBGrafico)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmChromaticityDiagram"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chromaticity diagrams"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.PNVal.ResumeLayout(False)
        Me.PNVal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Labelx As System.Windows.Forms.Label
    Friend WithEvents Labely As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PBGrafico As System.Windows.Forms.PictureBox
    Friend WithEvents RB3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB5 As System.Windows.Forms.RadioButton
    Friend WithEvents RB6 As System.Windows.Forms.RadioButton
    Friend WithEvents RB8 As System.Windows.Forms.RadioButton
    Friend WithEvents RB9 As System.Windows.Forms.RadioButton
    Friend WithEvents RB10 As System.Windows.Forms.RadioButton
    Friend WithEvents RB7 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents RB11 As System.Windows.Forms.RadioButton
    Friend WithEvents CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonVisualizza As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSv As System.Windows.Forms.TextBox
    Friend WithEvents txtPv As System.Windows.Forms.TextBox
    Friend WithEvents PNVal As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As Button
End Class
