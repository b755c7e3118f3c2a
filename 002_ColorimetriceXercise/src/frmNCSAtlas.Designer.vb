<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNCSAtlas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl0x As System.Windows.Forms.Label
    Friend WithEvents lbl1x As System.Windows.Forms.Label
    Friend WithEvents lbl3x As System.Windows.Forms.Label
    Friend WithEvents lbl4x As System.Windows.Forms.Label
    Friend WithEvents lbl5x As System.Windows.Forms.Label
    Friend WithEvents lbl6x As System.Windows.Forms.Label
    Friend WithEvents lbl7x As System.Windows.Forms.Label
    Friend WithEvents lbl8x As System.Windows.Forms.Label
    Friend WithEvents lbl9x As System.Windows.Forms.Label
    Friend WithEvents lbl10x As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNCSAtlas))
        Me.lbl0x = New System.Windows.Forms.Label
        Me.lbl1x = New System.Windows.Forms.Label
        Me.lbl3x = New System.Windows.Forms.Label
        Me.lbl4x = New System.Windows.Forms.Label
        Me.lbl5x = New System.Windows.Forms.Label
        Me.lbl6x = New System.Windows.Forms.Label
        Me.lbl7x = New System.Windows.Forms.Label
        Me.lbl8x = New System.Windows.Forms.Label
        Me.lbl9x = New System.Windows.Forms.Label
        Me.lbl10x = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxTinta = New System.Windows.Forms.ComboBox
        Me.SBTinta = New System.Windows.Forms.HScrollBar
        Me.ButtonCalcola = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelGrigio = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.PBAngle = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lbl2x = New System.Windows.Forms.Label
        Me.lbl1y = New System.Windows.Forms.Label
        Me.lbl0y = New System.Windows.Forms.Label
        Me.lbl2y = New System.Windows.Forms.Label
        Me.lbl3y = New System.Windows.Forms.Label
        Me.lbl4y = New System.Windows.Forms.Label
        Me.lbl5y = New System.Windows.Forms.Label
        Me.lbl6y = New System.Windows.Forms.Label
        Me.lbl7y = New System.Windows.Forms.Label
        Me.lbl8y = New System.Windows.Forms.Label
        Me.lbl9y = New System.Windows.Forms.Label
        Me.lbl10y = New System.Windows.Forms.Label
        Me.PanelTot = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PBAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTot.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl0x
        '
        Me.lbl0x.AutoSize = True
        Me.lbl0x.BackColor = System.Drawing.Color.Transparent
        Me.lbl0x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0x.Location = New System.Drawing.Point(70, 500)
        Me.lbl0x.Name = "lbl0x"
        Me.lbl0x.Size = New System.Drawing.Size(16, 18)
        Me.lbl0x.TabIndex = 260
        Me.lbl0x.Text = "0"
        Me.lbl0x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1x
        '
        Me.lbl1x.AutoSize = True
        Me.lbl1x.BackColor = System.Drawing.Color.Transparent
        Me.lbl1x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1x.Location = New System.Drawing.Point(70, 500)
        Me.lbl1x.Name = "lbl1x"
        Me.lbl1x.Size = New System.Drawing.Size(24, 18)
        Me.lbl1x.TabIndex = 261
        Me.lbl1x.Text = "10"
        Me.lbl1x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3x
        '
        Me.lbl3x.AutoSize = True
        Me.lbl3x.BackColor = System.Drawing.Color.Transparent
        Me.lbl3x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3x.Location = New System.Drawing.Point(70, 500)
        Me.lbl3x.Name = "lbl3x"
        Me.lbl3x.Size = New System.Drawing.Size(24, 18)
        Me.lbl3x.TabIndex = 262
        Me.lbl3x.Text = "30"
        Me.lbl3x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4x
        '
        Me.lbl4x.AutoSize = True
        Me.lbl4x.BackColor = System.Drawing.Color.Transparent
        Me.lbl4x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4x.Location = New System.Drawing.Point(70, 500)
        Me.lbl4x.Name = "lbl4x"
        Me.lbl4x.Size = New System.Drawing.Size(24, 18)
        Me.lbl4x.TabIndex = 263
        Me.lbl4x.Text = "40"
        Me.lbl4x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5x
        '
        Me.lbl5x.AutoSize = True
        Me.lbl5x.BackColor = System.Drawing.Color.Transparent
        Me.lbl5x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5x.Location = New System.Drawing.Point(70, 500)
        Me.lbl5x.Name = "lbl5x"
        Me.lbl5x.Size = New System.Drawing.Size(24, 18)
        Me.lbl5x.TabIndex = 264
        Me.lbl5x.Text = "50"
        Me.lbl5x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6x
        '
        Me.lbl6x.AutoSize = True
        Me.lbl6x.BackColor = System.Drawing.Color.Transparent
        Me.lbl6x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6x.Location = New System.Drawing.Point(70, 500)
        Me.lbl6x.Name = "lbl6x"
        Me.lbl6x.Size = New System.Drawing.Size(24, 18)
        Me.lbl6x.TabIndex = 265
        Me.lbl6x.Text = "60"
        Me.lbl6x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7x
        '
        Me.lbl7x.AutoSize = True
        Me.lbl7x.BackColor = System.Drawing.Color.Transparent
        Me.lbl7x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7x.Location = New System.Drawing.Point(70, 500)
        Me.lbl7x.Name = "lbl7x"
        Me.lbl7x.Size = New System.Drawing.Size(24, 18)
        Me.lbl7x.TabIndex = 266
        Me.lbl7x.Text = "70"
        Me.lbl7x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8x
        '
        Me.lbl8x.AutoSize = True
        Me.lbl8x.BackColor = System.Drawing.Color.Transparent
        Me.lbl8x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8x.Location = New System.Drawing.Point(70, 500)
        Me.lbl8x.Name = "lbl8x"
        Me.lbl8x.Size = New System.Drawing.Size(24, 18)
        Me.lbl8x.TabIndex = 267
        Me.lbl8x.Text = "80"
        Me.lbl8x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9x
        '
        Me.lbl9x.AutoSize = True
        Me.lbl9x.BackColor = System.Drawing.Color.Transparent
        Me.lbl9x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9x.Location = New System.Drawing.Point(70, 500)
        Me.lbl9x.Name = "lbl9x"
        Me.lbl9x.Size = New System.Drawing.Size(24, 18)
        Me.lbl9x.TabIndex = 268
        Me.lbl9x.Text = "90"
        Me.lbl9x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10x
        '
        Me.lbl10x.AutoSize = True
        Me.lbl10x.BackColor = System.Drawing.Color.Transparent
        Me.lbl10x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10x.Location = New System.Drawing.Point(70, 500)
        Me.lbl10x.Name = "lbl10x"
        Me.lbl10x.Size = New System.Drawing.Size(32, 18)
        Me.lbl10x.TabIndex = 269
        Me.lbl10x.Text = "100"
        Me.lbl10x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ComboBoxTinta)
        Me.GroupBox1.Controls.Add(Me.SBTinta)
        Me.GroupBox1.Controls.Add(Me.ButtonCalcola)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 142)
        Me.GroupBox1.TabIndex = 293
        Me.GroupBox1.TabStop = False
        '
        'ComboBoxTinta
        '
        Me.ComboBoxTinta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTinta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTinta.Items.AddRange(New Object() {"Y", "Y10R", "Y20R", "Y30R", "Y40R", "Y50R", "Y60R", "Y70R", "Y80R", "Y90R", "R", "R10B", "R20B", "R30B", "R40B", "R50B", "R60B", "R70B", "R80B", "R90B", "B", "B10G", "B20G", "B30G", "B40G", "B50G", "B60G", "B70G", "B80G", "B90G", "G", "G10Y", "G20Y", "G30Y", "G40Y", "G50Y", "G60Y", "G70Y", "G80Y", "G90Y"})
        Me.ComboBoxTinta.Location = New System.Drawing.Point(15, 23)
        Me.ComboBoxTinta.MaxDropDownItems = 5
        Me.ComboBoxTinta.Name = "ComboBoxTinta"
        Me.ComboBoxTinta.Size = New System.Drawing.Size(140, 26)
        Me.ComboBoxTinta.TabIndex = 300
        '
        'SBTinta
        '
        Me.SBTinta.LargeChange = 1
        Me.SBTinta.Location = New System.Drawing.Point(16, 55)
        Me.SBTinta.Maximum = 39
        Me.SBTinta.Name = "SBTinta"
        Me.SBTinta.Size = New System.Drawing.Size(139, 16)
        Me.SBTinta.TabIndex = 301
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcola.Location = New System.Drawing.Point(15, 83)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(140, 47)
        Me.ButtonCalcola.TabIndex = 299
        Me.ButtonCalcola.Text = "Show"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(127, 56)
        Me.GroupBox3.TabIndex = 302
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(15, 23)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(98, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LabelGrigio)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 65)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(172, 88)
        Me.GroupBox2.TabIndex = 294
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "D65 Illuminant"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(137, 27)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 21)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "100"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 27)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(125, 18)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(16, 56)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(138, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 100
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(656, 322)
        Me.ProgressBar1.Maximum = 21
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(168, 12)
        Me.ProgressBar1.TabIndex = 297
        Me.ProgressBar1.Visible = False
        '
        'PBAngle
        '
        Me.PBAngle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBAngle.Location = New System.Drawing.Point(668, 360)
        Me.PBAngle.Margin = New System.Windows.Forms.Padding(0)
        Me.PBAngle.Name = "PBAngle"
        Me.PBAngle.Size = New System.Drawing.Size(140, 140)
        Me.PBAngle.TabIndex = 299
        Me.PBAngle.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(729, 504)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 18)
        Me.Label1.TabIndex = 300
        Me.Label1.Text = "B"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(729, 339)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 18)
        Me.Label2.TabIndex = 301
        Me.Label2.Text = "Y"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(645, 421)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 18)
        Me.Label19.TabIndex = 302
        Me.Label19.Text = "G"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(811, 421)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 18)
        Me.Label20.TabIndex = 303
        Me.Label20.Text = "R"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2x
        '
        Me.lbl2x.AutoSize = True
        Me.lbl2x.BackColor = System.Drawing.Color.Transparent
        Me.lbl2x.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2x.Location = New System.Drawing.Point(70, 500)
        Me.lbl2x.Name = "lbl2x"
        Me.lbl2x.Size = New System.Drawing.Size(24, 18)
        Me.lbl2x.TabIndex = 304
        Me.lbl2x.Text = "20"
        Me.lbl2x.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1y
        '
        Me.lbl1y.AutoSize = True
        Me.lbl1y.BackColor = System.Drawing.Color.Transparent
        Me.lbl1y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1y.Location = New System.Drawing.Point(21, 482)
        Me.lbl1y.Name = "lbl1y"
        Me.lbl1y.Size = New System.Drawing.Size(24, 18)
        Me.lbl1y.TabIndex = 305
        Me.lbl1y.Text = "10"
        Me.lbl1y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl0y
        '
        Me.lbl0y.AutoSize = True
        Me.lbl0y.BackColor = System.Drawing.Color.Transparent
        Me.lbl0y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl0y.Location = New System.Drawing.Point(17, 500)
        Me.lbl0y.Name = "lbl0y"
        Me.lbl0y.Size = New System.Drawing.Size(16, 18)
        Me.lbl0y.TabIndex = 306
        Me.lbl0y.Text = "0"
        Me.lbl0y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl0y.Visible = False
        '
        'lbl2y
        '
        Me.lbl2y.AutoSize = True
        Me.lbl2y.BackColor = System.Drawing.Color.Transparent
        Me.lbl2y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2y.Location = New System.Drawing.Point(21, 482)
        Me.lbl2y.Name = "lbl2y"
        Me.lbl2y.Size = New System.Drawing.Size(24, 18)
        Me.lbl2y.TabIndex = 307
        Me.lbl2y.Text = "20"
        Me.lbl2y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3y
        '
        Me.lbl3y.AutoSize = True
        Me.lbl3y.BackColor = System.Drawing.Color.Transparent
        Me.lbl3y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3y.Location = New System.Drawing.Point(21, 482)
        Me.lbl3y.Name = "lbl3y"
        Me.lbl3y.Size = New System.Drawing.Size(24, 18)
        Me.lbl3y.TabIndex = 308
        Me.lbl3y.Text = "30"
        Me.lbl3y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4y
        '
        Me.lbl4y.AutoSize = True
        Me.lbl4y.BackColor = System.Drawing.Color.Transparent
        Me.lbl4y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4y.Location = New System.Drawing.Point(21, 482)
        Me.lbl4y.Name = "lbl4y"
        Me.lbl4y.Size = New System.Drawing.Size(24, 18)
        Me.lbl4y.TabIndex = 309
        Me.lbl4y.Text = "40"
        Me.lbl4y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl5y
        '
        Me.lbl5y.AutoSize = True
        Me.lbl5y.BackColor = System.Drawing.Color.Transparent
        Me.lbl5y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5y.Location = New System.Drawing.Point(21, 482)
        Me.lbl5y.Name = "lbl5y"
        Me.lbl5y.Size = New System.Drawing.Size(24, 18)
        Me.lbl5y.TabIndex = 310
        Me.lbl5y.Text = "50"
        Me.lbl5y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl6y
        '
        Me.lbl6y.AutoSize = True
        Me.lbl6y.BackColor = System.Drawing.Color.Transparent
        Me.lbl6y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6y.Location = New System.Drawing.Point(21, 482)
        Me.lbl6y.Name = "lbl6y"
        Me.lbl6y.Size = New System.Drawing.Size(24, 18)
        Me.lbl6y.TabIndex = 311
        Me.lbl6y.Text = "60"
        Me.lbl6y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7y
        '
        Me.lbl7y.AutoSize = True
        Me.lbl7y.BackColor = System.Drawing.Color.Transparent
        Me.lbl7y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7y.Location = New System.Drawing.Point(21, 482)
        Me.lbl7y.Name = "lbl7y"
        Me.lbl7y.Size = New System.Drawing.Size(24, 18)
        Me.lbl7y.TabIndex = 312
        Me.lbl7y.Text = "70"
        Me.lbl7y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl8y
        '
        Me.lbl8y.AutoSize = True
        Me.lbl8y.BackColor = System.Drawing.Color.Transparent
        Me.lbl8y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8y.Location = New System.Drawing.Point(21, 482)
        Me.lbl8y.Name = "lbl8y"
        Me.lbl8y.Size = New System.Drawing.Size(24, 18)
        Me.lbl8y.TabIndex = 313
        Me.lbl8y.Text = "80"
        Me.lbl8y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl9y
        '
        Me.lbl9y.AutoSize = True
        Me.lbl9y.BackColor = System.Drawing.Color.Transparent
        Me.lbl9y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9y.Location = New System.Drawing.Point(21, 482)
        Me.lbl9y.Name = "lbl9y"
        Me.lbl9y.Size = New System.Drawing.Size(24, 18)
        Me.lbl9y.TabIndex = 314
        Me.lbl9y.Text = "90"
        Me.lbl9y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10y
        '
        Me.lbl10y.AutoSize = True
        Me.lbl10y.BackColor = System.Drawing.Color.Transparent
        Me.lbl10y.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10y.Location = New System.Drawing.Point(21, 482)
        Me.lbl10y.Name = "lbl10y"
        Me.lbl10y.Size = New System.Drawing.Size(32, 18)
        Me.lbl10y.TabIndex = 315
        Me.lbl10y.Text = "100"
        Me.lbl10y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelTot
        '
        Me.PanelTot.BackColor = System.Drawing.Color.Transparent
        Me.PanelTot.Controls.Add(Me.GroupBox3)
        Me.PanelTot.Controls.Add(Me.GroupBox2)
        Me.PanelTot.Controls.Add(Me.GroupBox1)
        Me.PanelTot.Location = New System.Drawing.Point(649, 12)
        Me.PanelTot.Name = "PanelTot"
        Me.PanelTot.Size = New System.Drawing.Size(183, 304)
        Me.PanelTot.TabIndex = 316
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(208, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(435, 60)
        Me.Label3.TabIndex = 317
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'frmNCSAtlas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 544)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl0y)
        Me.Controls.Add(Me.PanelTot)
        Me.Controls.Add(Me.lbl10y)
        Me.Controls.Add(Me.lbl9y)
        Me.Controls.Add(Me.lbl8y)
        Me.Controls.Add(Me.lbl7y)
        Me.Controls.Add(Me.lbl6y)
        Me.Controls.Add(Me.lbl5y)
        Me.Controls.Add(Me.lbl4y)
        Me.Controls.Add(Me.lbl3y)
        Me.Controls.Add(Me.lbl2y)
        Me.Controls.Add(Me.lbl1y)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lbl2x)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PBAngle)
        Me.Controls.Add(Me.lbl10x)
        Me.Controls.Add(Me.lbl9x)
        Me.Controls.Add(Me.lbl8x)
        Me.Controls.Add(Me.lbl7x)
        Me.Controls.Add(Me.lbl6x)
        Me.Controls.Add(Me.lbl5x)
        Me.Controls.Add(Me.lbl4x)
        Me.Controls.Add(Me.lbl3x)
        Me.Controls.Add(Me.lbl1x)
        Me.Controls.Add(Me.lbl0x)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(16, 500)
        Me.MaximizeBox = False
        Me.Name = "frmNCSAtlas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NCS atlas"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PBAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTot.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents ComboBoxTinta As System.Windows.Forms.ComboBox
    Friend WithEvents SBTinta As System.Windows.Forms.HScrollBar
    Friend WithEvents PBAngle As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl2x As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents lbl1y As System.Windows.Forms.Label
    Friend WithEvents lbl0y As System.Windows.Forms.Label
    Friend WithEvents lbl2y As System.Windows.Forms.Label
    Friend WithEvents lbl3y As System.Windows.Forms.Label
    Friend WithEvents lbl4y As System.Windows.Forms.Label
    Friend WithEvents lbl5y As System.Windows.Forms.Label
    Friend WithEvents lbl6y As System.Windows.Forms.Label
    Friend WithEvents lbl7y As System.Windows.Forms.Label
    Friend WithEvents lbl8y As System.Windows.Forms.Label
    Friend WithEvents lbl9y As System.Windows.Forms.Label
    Friend WithEvents lbl10y As System.Windows.Forms.Label
    Friend WithEvents PanelTot As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
