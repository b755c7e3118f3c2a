<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMunsellAtlas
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

    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblChroma As System.Windows.Forms.Label
    Friend WithEvents lblC1 As System.Windows.Forms.Label
    Friend WithEvents lblC2 As System.Windows.Forms.Label
    Friend WithEvents lblC3 As System.Windows.Forms.Label
    Friend WithEvents lblC4 As System.Windows.Forms.Label
    Friend WithEvents lblC5 As System.Windows.Forms.Label
    Friend WithEvents lblC6 As System.Windows.Forms.Label
    Friend WithEvents lblC7 As System.Windows.Forms.Label
    Friend WithEvents lblC8 As System.Windows.Forms.Label
    Friend WithEvents lblV1 As System.Windows.Forms.Label
    Friend WithEvents lblV3 As System.Windows.Forms.Label
    Friend WithEvents lblV4 As System.Windows.Forms.Label
    Friend WithEvents lblV5 As System.Windows.Forms.Label
    Friend WithEvents lblV6 As System.Windows.Forms.Label
    Friend WithEvents lblV7 As System.Windows.Forms.Label
    Friend WithEvents lblV8 As System.Windows.Forms.Label
    Friend WithEvents lblV10 As System.Windows.Forms.Label
    Friend WithEvents lblV9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxTinta As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PanelTot As System.Windows.Forms.Panel
    Friend WithEvents SBTinta As System.Windows.Forms.HScrollBar
    Friend WithEvents lblV0 As System.Windows.Forms.Label
    Friend WithEvents lblV2 As System.Windows.Forms.Label
    Friend WithEvents lblC9 As System.Windows.Forms.Label
    Friend WithEvents lblC10 As System.Windows.Forms.Label
    Friend WithEvents lblC11 As System.Windows.Forms.Label
    Friend WithEvents lblC12 As System.Windows.Forms.Label
    Friend WithEvents lblC13 As System.Windows.Forms.Label
    Friend WithEvents lblC14 As System.Windows.Forms.Label
    Friend WithEvents lblC15 As System.Windows.Forms.Label
    Friend WithEvents lblC16 As System.Windows.Forms.Label
    Friend WithEvents lblC17 As System.Windows.Forms.Label
    Friend WithEvents lblC18 As System.Windows.Forms.Label
    Friend WithEvents lblC19 As System.Windows.Forms.Label
    Friend WithEvents lblC20 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblChroma = New System.Windows.Forms.Label
        Me.lblC1 = New System.Windows.Forms.Label
        Me.lblC2 = New System.Windows.Forms.Label
        Me.lblC3 = New System.Windows.Forms.Label
        Me.lblC4 = New System.Windows.Forms.Label
        Me.lblC5 = New System.Windows.Forms.Label
        Me.lblC6 = New System.Windows.Forms.Label
        Me.lblC7 = New System.Windows.Forms.Label
        Me.lblC8 = New System.Windows.Forms.Label
        Me.lblV1 = New System.Windows.Forms.Label
        Me.lblV3 = New System.Windows.Forms.Label
        Me.lblV4 = New System.Windows.Forms.Label
        Me.lblV5 = New System.Windows.Forms.Label
        Me.lblV6 = New System.Windows.Forms.Label
        Me.lblV7 = New System.Windows.Forms.Label
        Me.lblV8 = New System.Windows.Forms.Label
        Me.lblV10 = New System.Windows.Forms.Label
        Me.lblV9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SBTinta = New System.Windows.Forms.HScrollBar
        Me.ComboBoxTinta = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.PanelTot = New System.Windows.Forms.Panel
        Me.ButtonCalcola = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelGrigio = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar
        Me.lblV0 = New System.Windows.Forms.Label
        Me.lblV2 = New System.Windows.Forms.Label
        Me.lblC9 = New System.Windows.Forms.Label
        Me.lblC10 = New System.Windows.Forms.Label
        Me.lblC11 = New System.Windows.Forms.Label
        Me.lblC12 = New System.Windows.Forms.Label
        Me.lblC13 = New System.Windows.Forms.Label
        Me.lblC14 = New System.Windows.Forms.Label
        Me.lblC15 = New System.Windows.Forms.Label
        Me.lblC16 = New System.Windows.Forms.Label
        Me.lblC17 = New System.Windows.Forms.Label
        Me.lblC18 = New System.Windows.Forms.Label
        Me.lblC19 = New System.Windows.Forms.Label
        Me.lblC20 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblC0 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.PanelTot.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.BackColor = System.Drawing.Color.Transparent
        Me.lblValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.Location = New System.Drawing.Point(8, 9)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(44, 18)
        Me.lblValue.TabIndex = 79
        Me.lblValue.Text = "Value"
        Me.lblValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChroma
        '
        Me.lblChroma.AutoSize = True
        Me.lblChroma.BackColor = System.Drawing.Color.Transparent
        Me.lblChroma.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChroma.Location = New System.Drawing.Point(889, 410)
        Me.lblChroma.Name = "lblChroma"
        Me.lblChroma.Size = New System.Drawing.Size(62, 18)
        Me.lblChroma.TabIndex = 80
        Me.lblChroma.Text = "Chroma"
        Me.lblChroma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC1
        '
        Me.lblC1.AutoSize = True
        Me.lblC1.BackColor = System.Drawing.Color.Transparent
        Me.lblC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC1.Location = New System.Drawing.Point(48, 466)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(20, 18)
        Me.lblC1.TabIndex = 81
        Me.lblC1.Text = "/2"
        Me.lblC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC2
        '
        Me.lblC2.AutoSize = True
        Me.lblC2.BackColor = System.Drawing.Color.Transparent
        Me.lblC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC2.Location = New System.Drawing.Point(48, 466)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(20, 18)
        Me.lblC2.TabIndex = 82
        Me.lblC2.Text = "/4"
        Me.lblC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC3
        '
        Me.lblC3.AutoSize = True
        Me.lblC3.BackColor = System.Drawing.Color.Transparent
        Me.lblC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC3.Location = New System.Drawing.Point(48, 466)
        Me.lblC3.Name = "lblC3"
        Me.lblC3.Size = New System.Drawing.Size(20, 18)
        Me.lblC3.TabIndex = 83
        Me.lblC3.Text = "/6"
        Me.lblC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC4
        '
        Me.lblC4.AutoSize = True
        Me.lblC4.BackColor = System.Drawing.Color.Transparent
        Me.lblC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC4.Location = New System.Drawing.Point(48, 466)
        Me.lblC4.Name = "lblC4"
        Me.lblC4.Size = New System.Drawing.Size(20, 18)
        Me.lblC4.TabIndex = 84
        Me.lblC4.Text = "/8"
        Me.lblC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC5
        '
        Me.lblC5.AutoSize = True
        Me.lblC5.BackColor = System.Drawing.Color.Transparent
        Me.lblC5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC5.Location = New System.Drawing.Point(48, 466)
        Me.lblC5.Name = "lblC5"
        Me.lblC5.Size = New System.Drawing.Size(28, 18)
        Me.lblC5.TabIndex = 85
        Me.lblC5.Text = "/10"
        Me.lblC5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC6
        '
        Me.lblC6.AutoSize = True
        Me.lblC6.BackColor = System.Drawing.Color.Transparent
        Me.lblC6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC6.Location = New System.Drawing.Point(48, 466)
        Me.lblC6.Name = "lblC6"
        Me.lblC6.Size = New System.Drawing.Size(28, 18)
        Me.lblC6.TabIndex = 86
        Me.lblC6.Text = "/12"
        Me.lblC6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC7
        '
        Me.lblC7.AutoSize = True
        Me.lblC7.BackColor = System.Drawing.Color.Transparent
        Me.lblC7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC7.Location = New System.Drawing.Point(48, 466)
        Me.lblC7.Name = "lblC7"
        Me.lblC7.Size = New System.Drawing.Size(28, 18)
        Me.lblC7.TabIndex = 87
        Me.lblC7.Text = "/14"
        Me.lblC7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC8
        '
        Me.lblC8.AutoSize = True
        Me.lblC8.BackColor = System.Drawing.Color.Transparent
        Me.lblC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC8.Location = New System.Drawing.Point(48, 466)
        Me.lblC8.Name = "lblC8"
        Me.lblC8.Size = New System.Drawing.Size(28, 18)
        Me.lblC8.TabIndex = 88
        Me.lblC8.Text = "/16"
        Me.lblC8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV1
        '
        Me.lblV1.AutoSize = True
        Me.lblV1.BackColor = System.Drawing.Color.Transparent
        Me.lblV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV1.Location = New System.Drawing.Point(8, 434)
        Me.lblV1.Name = "lblV1"
        Me.lblV1.Size = New System.Drawing.Size(20, 18)
        Me.lblV1.TabIndex = 89
        Me.lblV1.Text = "1/"
        Me.lblV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV3
        '
        Me.lblV3.AutoSize = True
        Me.lblV3.BackColor = System.Drawing.Color.Transparent
        Me.lblV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV3.Location = New System.Drawing.Point(8, 434)
        Me.lblV3.Name = "lblV3"
        Me.lblV3.Size = New System.Drawing.Size(20, 18)
        Me.lblV3.TabIndex = 90
        Me.lblV3.Text = "3/"
        Me.lblV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV4
        '
        Me.lblV4.AutoSize = True
        Me.lblV4.BackColor = System.Drawing.Color.Transparent
        Me.lblV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV4.Location = New System.Drawing.Point(8, 434)
        Me.lblV4.Name = "lblV4"
        Me.lblV4.Size = New System.Drawing.Size(20, 18)
        Me.lblV4.TabIndex = 91
        Me.lblV4.Text = "4/"
        Me.lblV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV5
        '
        Me.lblV5.AutoSize = True
        Me.lblV5.BackColor = System.Drawing.Color.Transparent
        Me.lblV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV5.Location = New System.Drawing.Point(8, 434)
        Me.lblV5.Name = "lblV5"
        Me.lblV5.Size = New System.Drawing.Size(20, 18)
        Me.lblV5.TabIndex = 92
        Me.lblV5.Text = "5/"
        Me.lblV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV6
        '
        Me.lblV6.AutoSize = True
        Me.lblV6.BackColor = System.Drawing.Color.Transparent
        Me.lblV6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV6.Location = New System.Drawing.Point(8, 434)
        Me.lblV6.Name = "lblV6"
        Me.lblV6.Size = New System.Drawing.Size(20, 18)
        Me.lblV6.TabIndex = 93
        Me.lblV6.Text = "6/"
        Me.lblV6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV7
        '
        Me.lblV7.AutoSize = True
        Me.lblV7.BackColor = System.Drawing.Color.Transparent
        Me.lblV7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV7.Location = New System.Drawing.Point(8, 434)
        Me.lblV7.Name = "lblV7"
        Me.lblV7.Size = New System.Drawing.Size(20, 18)
        Me.lblV7.TabIndex = 94
        Me.lblV7.Text = "7/"
        Me.lblV7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV8
        '
        Me.lblV8.AutoSize = True
        Me.lblV8.BackColor = System.Drawing.Color.Transparent
        Me.lblV8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV8.Location = New System.Drawing.Point(8, 434)
        Me.lblV8.Name = "lblV8"
        Me.lblV8.Size = New System.Drawing.Size(20, 18)
        Me.lblV8.TabIndex = 95
        Me.lblV8.Text = "8/"
        Me.lblV8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV10
        '
        Me.lblV10.AutoSize = True
        Me.lblV10.BackColor = System.Drawing.Color.Transparent
        Me.lblV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV10.Location = New System.Drawing.Point(8, 434)
        Me.lblV10.Name = "lblV10"
        Me.lblV10.Size = New System.Drawing.Size(28, 18)
        Me.lblV10.TabIndex = 96
        Me.lblV10.Text = "10/"
        Me.lblV10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV9
        '
        Me.lblV9.AutoSize = True
        Me.lblV9.BackColor = System.Drawing.Color.Transparent
        Me.lblV9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV9.Location = New System.Drawing.Point(8, 434)
        Me.lblV9.Name = "lblV9"
        Me.lblV9.Size = New System.Drawing.Size(20, 18)
        Me.lblV9.TabIndex = 97
        Me.lblV9.Text = "9/"
        Me.lblV9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SBTinta)
        Me.GroupBox2.Controls.Add(Me.ComboBoxTinta)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(165, 96)
        Me.GroupBox2.TabIndex = 100
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Hue"
        '
        'SBTinta
        '
        Me.SBTinta.LargeChange = 1
        Me.SBTinta.Location = New System.Drawing.Point(16, 64)
        Me.SBTinta.Maximum = 39
        Me.SBTinta.Name = "SBTinta"
        Me.SBTinta.Size = New System.Drawing.Size(136, 16)
        Me.SBTinta.TabIndex = 107
        '
        'ComboBoxTinta
        '
        Me.ComboBoxTinta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTinta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTinta.Items.AddRange(New Object() {"2.5R", "5.0R", "7.5R", "10.0R", "2.5YR", "5.0YR", "7.5YR", "10.0YR", "2.5Y", "5.0Y", "7.5Y", "10.0Y", "2.5GY", "5.0GY", "7.5GY", "10.0GY", "2.5G", "5.0G", "7.5G", "10.0G", "2.5BG", "5.0BG", "7.5BG", "10.0BG", "2.5B", "5.0B", "7.5B", "10.0B", "2.5PB", "5.0PB", "7.5PB", "10.0PB", "2.5P", "5.0P", "7.5P", "10.0P", "2.5RP", "5.0RP", "7.5RP", "10.0RP"})
        Me.ComboBoxTinta.Location = New System.Drawing.Point(16, 32)
        Me.ComboBoxTinta.MaxDropDownItems = 5
        Me.ComboBoxTinta.Name = "ComboBoxTinta"
        Me.ComboBoxTinta.Size = New System.Drawing.Size(136, 26)
        Me.ComboBoxTinta.TabIndex = 103
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 24)
        Me.Label21.TabIndex = 102
        Me.Label21.Text = "CIE '31 Observer"
        '
        'PanelTot
        '
        Me.PanelTot.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelTot.BackColor = System.Drawing.Color.Transparent
        Me.PanelTot.Controls.Add(Me.ButtonCalcola)
        Me.PanelTot.Controls.Add(Me.GroupBox1)
        Me.PanelTot.Controls.Add(Me.GroupBox2)
        Me.PanelTot.Controls.Add(Me.Label21)
        Me.PanelTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTot.Location = New System.Drawing.Point(811, 8)
        Me.PanelTot.Name = "PanelTot"
        Me.PanelTot.Size = New System.Drawing.Size(195, 289)
        Me.PanelTot.TabIndex = 104
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcola.Location = New System.Drawing.Point(19, 232)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(165, 48)
        Me.ButtonCalcola.TabIndex = 161
        Me.ButtonCalcola.Text = "Show"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelGrigio)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(19, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 88)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "C Illuminant"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(128, 32)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 18)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "100"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 18)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(16, 56)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(136, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 100
        '
        'lblV0
        '
        Me.lblV0.AutoSize = True
        Me.lblV0.BackColor = System.Drawing.Color.Transparent
        Me.lblV0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV0.Location = New System.Drawing.Point(8, 434)
        Me.lblV0.Name = "lblV0"
        Me.lblV0.Size = New System.Drawing.Size(20, 18)
        Me.lblV0.TabIndex = 115
        Me.lblV0.Text = "0/"
        Me.lblV0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblV2
        '
        Me.lblV2.AutoSize = True
        Me.lblV2.BackColor = System.Drawing.Color.Transparent
        Me.lblV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV2.Location = New System.Drawing.Point(8, 434)
        Me.lblV2.Name = "lblV2"
        Me.lblV2.Size = New System.Drawing.Size(20, 18)
        Me.lblV2.TabIndex = 116
        Me.lblV2.Text = "2/"
        Me.lblV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC9
        '
        Me.lblC9.AutoSize = True
        Me.lblC9.BackColor = System.Drawing.Color.Transparent
        Me.lblC9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC9.Location = New System.Drawing.Point(48, 466)
        Me.lblC9.Name = "lblC9"
        Me.lblC9.Size = New System.Drawing.Size(28, 18)
        Me.lblC9.TabIndex = 118
        Me.lblC9.Text = "/18"
        Me.lblC9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC10
        '
        Me.lblC10.AutoSize = True
        Me.lblC10.BackColor = System.Drawing.Color.Transparent
        Me.lblC10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC10.Location = New System.Drawing.Point(48, 466)
        Me.lblC10.Name = "lblC10"
        Me.lblC10.Size = New System.Drawing.Size(28, 18)
        Me.lblC10.TabIndex = 119
        Me.lblC10.Text = "/20"
        Me.lblC10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC11
        '
        Me.lblC11.AutoSize = True
        Me.lblC11.BackColor = System.Drawing.Color.Transparent
        Me.lblC11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC11.Location = New System.Drawing.Point(48, 466)
        Me.lblC11.Name = "lblC11"
        Me.lblC11.Size = New System.Drawing.Size(28, 18)
        Me.lblC11.TabIndex = 120
        Me.lblC11.Text = "/22"
        Me.lblC11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC12
        '
        Me.lblC12.AutoSize = True
        Me.lblC12.BackColor = System.Drawing.Color.Transparent
        Me.lblC12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC12.Location = New System.Drawing.Point(48, 466)
        Me.lblC12.Name = "lblC12"
        Me.lblC12.Size = New System.Drawing.Size(28, 18)
        Me.lblC12.TabIndex = 121
        Me.lblC12.Text = "/24"
        Me.lblC12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC13
        '
        Me.lblC13.AutoSize = True
        Me.lblC13.BackColor = System.Drawing.Color.Transparent
        Me.lblC13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC13.Location = New System.Drawing.Point(48, 466)
        Me.lblC13.Name = "lblC13"
        Me.lblC13.Size = New System.Drawing.Size(28, 18)
        Me.lblC13.TabIndex = 122
        Me.lblC13.Text = "/26"
        Me.lblC13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC14
        '
        Me.lblC14.AutoSize = True
        Me.lblC14.BackColor = System.Drawing.Color.Transparent
        Me.lblC14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC14.Location = New System.Drawing.Point(48, 466)
        Me.lblC14.Name = "lblC14"
        Me.lblC14.Size = New System.Drawing.Size(28, 18)
        Me.lblC14.TabIndex = 123
        Me.lblC14.Text = "/28"
        Me.lblC14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC15
        '
        Me.lblC15.AutoSize = True
        Me.lblC15.BackColor = System.Drawing.Color.Transparent
        Me.lblC15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC15.Location = New System.Drawing.Point(48, 466)
        Me.lblC15.Name = "lblC15"
        Me.lblC15.Size = New System.Drawing.Size(28, 18)
        Me.lblC15.TabIndex = 124
        Me.lblC15.Text = "/30"
        Me.lblC15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC16
        '
        Me.lblC16.AutoSize = True
        Me.lblC16.BackColor = System.Drawing.Color.Transparent
        Me.lblC16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC16.Location = New System.Drawing.Point(48, 466)
        Me.lblC16.Name = "lblC16"
        Me.lblC16.Size = New System.Drawing.Size(28, 18)
        Me.lblC16.TabIndex = 125
        Me.lblC16.Text = "/32"
        Me.lblC16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC17
        '
        Me.lblC17.AutoSize = True
        Me.lblC17.BackColor = System.Drawing.Color.Transparent
        Me.lblC17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC17.Location = New System.Drawing.Point(48, 466)
        Me.lblC17.Name = "lblC17"
        Me.lblC17.Size = New System.Drawing.Size(28, 18)
        Me.lblC17.TabIndex = 126
        Me.lblC17.Text = "/34"
        Me.lblC17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC18
        '
        Me.lblC18.AutoSize = True
        Me.lblC18.BackColor = System.Drawing.Color.Transparent
        Me.lblC18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC18.Location = New System.Drawing.Point(48, 466)
        Me.lblC18.Name = "lblC18"
        Me.lblC18.Size = New System.Drawing.Size(28, 18)
        Me.lblC18.TabIndex = 127
        Me.lblC18.Text = "/36"
        Me.lblC18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC19
        '
        Me.lblC19.AutoSize = True
        Me.lblC19.BackColor = System.Drawing.Color.Transparent
        Me.lblC19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC19.Location = New System.Drawing.Point(48, 466)
        Me.lblC19.Name = "lblC19"
        Me.lblC19.Size = New System.Drawing.Size(28, 18)
        Me.lblC19.TabIndex = 128
        Me.lblC19.Text = "/38"
        Me.lblC19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC20
        '
        Me.lblC20.AutoSize = True
        Me.lblC20.BackColor = System.Drawing.Color.Transparent
        Me.lblC20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC20.Location = New System.Drawing.Point(48, 466)
        Me.lblC20.Name = "lblC20"
        Me.lblC20.Size = New System.Drawing.Size(28, 18)
        Me.lblC20.TabIndex = 129
        Me.lblC20.Text = "/40"
        Me.lblC20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(120, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(496, 32)
        Me.Label37.TabIndex = 130
        Me.Label37.Text = "Newhall-Nickerson-Judd renotation"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC0
        '
        Me.lblC0.AutoSize = True
        Me.lblC0.BackColor = System.Drawing.Color.Transparent
        Me.lblC0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC0.Location = New System.Drawing.Point(48, 466)
        Me.lblC0.Name = "lblC0"
        Me.lblC0.Size = New System.Drawing.Size(20, 18)
        Me.lblC0.TabIndex = 131
        Me.lblC0.Text = "0/"
        Me.lblC0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMunsellAtlas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.lblC0)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.lblChroma)
        Me.Controls.Add(Me.lblC10)
        Me.Controls.Add(Me.lblC9)
        Me.Controls.Add(Me.lblV2)
        Me.Controls.Add(Me.lblV0)
        Me.Controls.Add(Me.PanelTot)
        Me.Controls.Add(Me.lblV9)
        Me.Controls.Add(Me.lblV10)
        Me.Controls.Add(Me.lblV8)
        Me.Controls.Add(Me.lblV7)
        Me.Controls.Add(Me.lblV6)
        Me.Controls.Add(Me.lblV5)
        Me.Controls.Add(Me.lblV4)
        Me.Controls.Add(Me.lblV3)
        Me.Controls.Add(Me.lblV1)
        Me.Controls.Add(Me.lblC8)
        Me.Controls.Add(Me.lblC7)
        Me.Controls.Add(Me.lblC6)
        Me.Controls.Add(Me.lblC5)
        Me.Controls.Add(Me.lblC4)
        Me.Controls.Add(Me.lblC3)
        Me.Controls.Add(Me.lblC2)
        Me.Controls.Add(Me.lblC1)
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.lblC20)
        Me.Controls.Add(Me.lblC19)
        Me.Controls.Add(Me.lblC18)
        Me.Controls.Add(Me.lblC17)
        Me.Controls.Add(Me.lblC16)
        Me.Controls.Add(Me.lblC15)
        Me.Controls.Add(Me.lblC14)
        Me.Controls.Add(Me.lblC13)
        Me.Controls.Add(Me.lblC12)
        Me.Controls.Add(Me.lblC11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(48, 466)
        Me.MaximizeBox = False
        Me.Name = "frmMunsellAtlas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Munsell atlas"
        Me.GroupBox2.ResumeLayout(False)
        Me.PanelTot.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents lblC0 As System.Windows.Forms.Label
End Class
