<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDINAtlas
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

    Friend WithEvents lblSattigung As System.Windows.Forms.Label
    Friend WithEvents lblS1 As System.Windows.Forms.Label
    Friend WithEvents lblS2 As System.Windows.Forms.Label
    Friend WithEvents lblS3 As System.Windows.Forms.Label
    Friend WithEvents lblS4 As System.Windows.Forms.Label
    Friend WithEvents lblS5 As System.Windows.Forms.Label
    Friend WithEvents lblS6 As System.Windows.Forms.Label
    Friend WithEvents lblS7 As System.Windows.Forms.Label
    Friend WithEvents lblS8 As System.Windows.Forms.Label
    Friend WithEvents lblS9 As System.Windows.Forms.Label
    Friend WithEvents lblS10 As System.Windows.Forms.Label
    Friend WithEvents lblS11 As System.Windows.Forms.Label
    Friend WithEvents lblS12 As System.Windows.Forms.Label
    Friend WithEvents lblS13 As System.Windows.Forms.Label
    Friend WithEvents lblS14 As System.Windows.Forms.Label
    Friend WithEvents lblS15 As System.Windows.Forms.Label
    Friend WithEvents lblS16 As System.Windows.Forms.Label
    Friend WithEvents lblD13 As System.Windows.Forms.Label
    Friend WithEvents lblD11 As System.Windows.Forms.Label
    Friend WithEvents lblD10 As System.Windows.Forms.Label
    Friend WithEvents lblD15 As System.Windows.Forms.Label
    Friend WithEvents lblD16 As System.Windows.Forms.Label
    Friend WithEvents lblD12 As System.Windows.Forms.Label
    Friend WithEvents lblD14 As System.Windows.Forms.Label
    Friend WithEvents lblD3 As System.Windows.Forms.Label
    Friend WithEvents lblD9 As System.Windows.Forms.Label
    Friend WithEvents lblD4 As System.Windows.Forms.Label
    Friend WithEvents lblD1 As System.Windows.Forms.Label
    Friend WithEvents lblD2 As System.Windows.Forms.Label
    Friend WithEvents lblD7 As System.Windows.Forms.Label
    Friend WithEvents lblD8 As System.Windows.Forms.Label
    Friend WithEvents lblD5 As System.Windows.Forms.Label
    Friend WithEvents lblD6 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSattigung = New System.Windows.Forms.Label()
        Me.lblS1 = New System.Windows.Forms.Label()
        Me.lblS2 = New System.Windows.Forms.Label()
        Me.lblS3 = New System.Windows.Forms.Label()
        Me.lblS4 = New System.Windows.Forms.Label()
        Me.lblS5 = New System.Windows.Forms.Label()
        Me.lblS6 = New System.Windows.Forms.Label()
        Me.lblS7 = New System.Windows.Forms.Label()
        Me.lblS8 = New System.Windows.Forms.Label()
        Me.lblS9 = New System.Windows.Forms.Label()
        Me.lblS10 = New System.Windows.Forms.Label()
        Me.lblS11 = New System.Windows.Forms.Label()
        Me.lblS12 = New System.Windows.Forms.Label()
        Me.lblS13 = New System.Windows.Forms.Label()
        Me.lblS14 = New System.Windows.Forms.Label()
        Me.lblS15 = New System.Windows.Forms.Label()
        Me.lblS16 = New System.Windows.Forms.Label()
        Me.lblD13 = New System.Windows.Forms.Label()
        Me.lblD11 = New System.Windows.Forms.Label()
        Me.lblD10 = New System.Windows.Forms.Label()
        Me.lblD15 = New System.Windows.Forms.Label()
        Me.lblD16 = New System.Windows.Forms.Label()
        Me.lblD12 = New System.Windows.Forms.Label()
        Me.lblD14 = New System.Windows.Forms.Label()
        Me.lblD3 = New System.Windows.Forms.Label()
        Me.lblD9 = New System.Windows.Forms.Label()
        Me.lblD4 = New System.Windows.Forms.Label()
        Me.lblD1 = New System.Windows.Forms.Label()
        Me.lblD2 = New System.Windows.Forms.Label()
        Me.lblD7 = New System.Windows.Forms.Label()
        Me.lblD8 = New System.Windows.Forms.Label()
        Me.lblD5 = New System.Windows.Forms.Label()
        Me.lblD6 = New System.Windows.Forms.Label()
        Me.lblDunkelstufe = New System.Windows.Forms.Label()
        Me.ScrollBarDIN = New System.Windows.Forms.HScrollBar()
        Me.LabelDIN = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LabelGrigio = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PanelTot = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PanelTot.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSattigung
        '
        Me.lblSattigung.AutoSize = True
        Me.lblSattigung.BackColor = System.Drawing.Color.Transparent
        Me.lblSattigung.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSattigung.Location = New System.Drawing.Point(757, 494)
        Me.lblSattigung.Name = "lblSattigung"
        Me.lblSattigung.Size = New System.Drawing.Size(69, 18)
        Me.lblSattigung.TabIndex = 259
        Me.lblSattigung.Text = "Sättigung"
        '
        'lblS1
        '
        Me.lblS1.AutoSize = True
        Me.lblS1.BackColor = System.Drawing.Color.Transparent
        Me.lblS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1.Location = New System.Drawing.Point(95, 494)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.Size = New System.Drawing.Size(16, 18)
        Me.lblS1.TabIndex = 260
        Me.lblS1.Text = "1"
        Me.lblS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS2
        '
        Me.lblS2.AutoSize = True
        Me.lblS2.BackColor = System.Drawing.Color.Transparent
        Me.lblS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2.Location = New System.Drawing.Point(95, 494)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.Size = New System.Drawing.Size(16, 18)
        Me.lblS2.TabIndex = 261
        Me.lblS2.Text = "2"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS3
        '
        Me.lblS3.AutoSize = True
        Me.lblS3.BackColor = System.Drawing.Color.Transparent
        Me.lblS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS3.Location = New System.Drawing.Point(95, 494)
        Me.lblS3.Name = "lblS3"
        Me.lblS3.Size = New System.Drawing.Size(16, 18)
        Me.lblS3.TabIndex = 262
        Me.lblS3.Text = "3"
        Me.lblS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS4
        '
        Me.lblS4.AutoSize = True
        Me.lblS4.BackColor = System.Drawing.Color.Transparent
        Me.lblS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS4.Location = New System.Drawing.Point(95, 494)
        Me.lblS4.Name = "lblS4"
        Me.lblS4.Size = New System.Drawing.Size(16, 18)
        Me.lblS4.TabIndex = 263
        Me.lblS4.Text = "4"
        Me.lblS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS5
        '
        Me.lblS5.AutoSize = True
        Me.lblS5.BackColor = System.Drawing.Color.Transparent
        Me.lblS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS5.Location = New System.Drawing.Point(95, 494)
        Me.lblS5.Name = "lblS5"
        Me.lblS5.Size = New System.Drawing.Size(16, 18)
        Me.lblS5.TabIndex = 264
        Me.lblS5.Text = "5"
        Me.lblS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS6
        '
        Me.lblS6.AutoSize = True
        Me.lblS6.BackColor = System.Drawing.Color.Transparent
        Me.lblS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS6.Location = New System.Drawing.Point(95, 494)
        Me.lblS6.Name = "lblS6"
        Me.lblS6.Size = New System.Drawing.Size(16, 18)
        Me.lblS6.TabIndex = 265
        Me.lblS6.Text = "6"
        Me.lblS6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS7
        '
        Me.lblS7.AutoSize = True
        Me.lblS7.BackColor = System.Drawing.Color.Transparent
        Me.lblS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS7.Location = New System.Drawing.Point(95, 494)
        Me.lblS7.Name = "lblS7"
        Me.lblS7.Size = New System.Drawing.Size(16, 18)
        Me.lblS7.TabIndex = 266
        Me.lblS7.Text = "7"
        Me.lblS7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS8
        '
        Me.lblS8.AutoSize = True
        Me.lblS8.BackColor = System.Drawing.Color.Transparent
        Me.lblS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS8.Location = New System.Drawing.Point(95, 494)
        Me.lblS8.Name = "lblS8"
        Me.lblS8.Size = New System.Drawing.Size(16, 18)
        Me.lblS8.TabIndex = 267
        Me.lblS8.Text = "8"
        Me.lblS8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS9
        '
        Me.lblS9.AutoSize = True
        Me.lblS9.BackColor = System.Drawing.Color.Transparent
        Me.lblS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS9.Location = New System.Drawing.Point(95, 494)
        Me.lblS9.Name = "lblS9"
        Me.lblS9.Size = New System.Drawing.Size(16, 18)
        Me.lblS9.TabIndex = 268
        Me.lblS9.Text = "9"
        Me.lblS9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS10
        '
        Me.lblS10.AutoSize = True
        Me.lblS10.BackColor = System.Drawing.Color.Transparent
        Me.lblS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS10.Location = New System.Drawing.Point(95, 494)
        Me.lblS10.Name = "lblS10"
        Me.lblS10.Size = New System.Drawing.Size(24, 18)
        Me.lblS10.TabIndex = 269
        Me.lblS10.Text = "10"
        Me.lblS10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS11
        '
        Me.lblS11.AutoSize = True
        Me.lblS11.BackColor = System.Drawing.Color.Transparent
        Me.lblS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS11.Location = New System.Drawing.Point(95, 494)
        Me.lblS11.Name = "lblS11"
        Me.lblS11.Size = New System.Drawing.Size(24, 18)
        Me.lblS11.TabIndex = 270
        Me.lblS11.Text = "11"
        Me.lblS11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS12
        '
        Me.lblS12.AutoSize = True
        Me.lblS12.BackColor = System.Drawing.Color.Transparent
        Me.lblS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS12.Location = New System.Drawing.Point(95, 494)
        Me.lblS12.Name = "lblS12"
        Me.lblS12.Size = New System.Drawing.Size(24, 18)
        Me.lblS12.TabIndex = 271
        Me.lblS12.Text = "12"
        Me.lblS12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS13
        '
        Me.lblS13.AutoSize = True
        Me.lblS13.BackColor = System.Drawing.Color.Transparent
        Me.lblS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS13.Location = New System.Drawing.Point(95, 494)
        Me.lblS13.Name = "lblS13"
        Me.lblS13.Size = New System.Drawing.Size(24, 18)
        Me.lblS13.TabIndex = 272
        Me.lblS13.Text = "13"
        Me.lblS13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS14
        '
        Me.lblS14.AutoSize = True
        Me.lblS14.BackColor = System.Drawing.Color.Transparent
        Me.lblS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS14.Location = New System.Drawing.Point(95, 494)
        Me.lblS14.Name = "lblS14"
        Me.lblS14.Size = New System.Drawing.Size(24, 18)
        Me.lblS14.TabIndex = 273
        Me.lblS14.Text = "14"
        Me.lblS14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS15
        '
        Me.lblS15.AutoSize = True
        Me.lblS15.BackColor = System.Drawing.Color.Transparent
        Me.lblS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS15.Location = New System.Drawing.Point(95, 494)
        Me.lblS15.Name = "lblS15"
        Me.lblS15.Size = New System.Drawing.Size(24, 18)
        Me.lblS15.TabIndex = 274
        Me.lblS15.Text = "15"
        Me.lblS15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS16
        '
        Me.lblS16.AutoSize = True
        Me.lblS16.BackColor = System.Drawing.Color.Transparent
        Me.lblS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS16.Location = New System.Drawing.Point(95, 494)
        Me.lblS16.Name = "lblS16"
        Me.lblS16.Size = New System.Drawing.Size(24, 18)
        Me.lblS16.TabIndex = 275
        Me.lblS16.Text = "16"
        Me.lblS16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD13
        '
        Me.lblD13.AutoSize = True
        Me.lblD13.BackColor = System.Drawing.Color.Transparent
        Me.lblD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD13.Location = New System.Drawing.Point(40, 495)
        Me.lblD13.Name = "lblD13"
        Me.lblD13.Size = New System.Drawing.Size(16, 18)
        Me.lblD13.TabIndex = 291
        Me.lblD13.Text = "2"
        Me.lblD13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD11
        '
        Me.lblD11.AutoSize = True
        Me.lblD11.BackColor = System.Drawing.Color.Transparent
        Me.lblD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD11.Location = New System.Drawing.Point(40, 495)
        Me.lblD11.Name = "lblD11"
        Me.lblD11.Size = New System.Drawing.Size(16, 18)
        Me.lblD11.TabIndex = 290
        Me.lblD11.Text = "3"
        Me.lblD11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD10
        '
        Me.lblD10.AutoSize = True
        Me.lblD10.BackColor = System.Drawing.Color.Transparent
        Me.lblD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD10.Location = New System.Drawing.Point(40, 495)
        Me.lblD10.Name = "lblD10"
        Me.lblD10.Size = New System.Drawing.Size(28, 18)
        Me.lblD10.TabIndex = 289
        Me.lblD10.Text = "3.5"
        Me.lblD10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD15
        '
        Me.lblD15.AutoSize = True
        Me.lblD15.BackColor = System.Drawing.Color.Transparent
        Me.lblD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD15.Location = New System.Drawing.Point(40, 495)
        Me.lblD15.Name = "lblD15"
        Me.lblD15.Size = New System.Drawing.Size(16, 18)
        Me.lblD15.TabIndex = 288
        Me.lblD15.Text = "1"
        Me.lblD15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD16
        '
        Me.lblD16.AutoSize = True
        Me.lblD16.BackColor = System.Drawing.Color.Transparent
        Me.lblD16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD16.Location = New System.Drawing.Point(40, 495)
        Me.lblD16.Name = "lblD16"
        Me.lblD16.Size = New System.Drawing.Size(28, 18)
        Me.lblD16.TabIndex = 287
        Me.lblD16.Text = "0.5"
        Me.lblD16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD12
        '
        Me.lblD12.AutoSize = True
        Me.lblD12.BackColor = System.Drawing.Color.Transparent
        Me.lblD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD12.Location = New System.Drawing.Point(40, 495)
        Me.lblD12.Name = "lblD12"
        Me.lblD12.Size = New System.Drawing.Size(28, 18)
        Me.lblD12.TabIndex = 286
        Me.lblD12.Text = "2.5"
        Me.lblD12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD14
        '
        Me.lblD14.AutoSize = True
        Me.lblD14.BackColor = System.Drawing.Color.Transparent
        Me.lblD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD14.Location = New System.Drawing.Point(40, 495)
        Me.lblD14.Name = "lblD14"
        Me.lblD14.Size = New System.Drawing.Size(28, 18)
        Me.lblD14.TabIndex = 285
        Me.lblD14.Text = "1.5"
        Me.lblD14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3
        '
        Me.lblD3.AutoSize = True
        Me.lblD3.BackColor = System.Drawing.Color.Transparent
        Me.lblD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD3.Location = New System.Drawing.Point(40, 495)
        Me.lblD3.Name = "lblD3"
        Me.lblD3.Size = New System.Drawing.Size(16, 18)
        Me.lblD3.TabIndex = 284
        Me.lblD3.Text = "7"
        Me.lblD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD9
        '
        Me.lblD9.AutoSize = True
        Me.lblD9.BackColor = System.Drawing.Color.Transparent
        Me.lblD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD9.Location = New System.Drawing.Point(40, 495)
        Me.lblD9.Name = "lblD9"
        Me.lblD9.Size = New System.Drawing.Size(16, 18)
        Me.lblD9.TabIndex = 283
        Me.lblD9.Text = "4"
        Me.lblD9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD4
        '
        Me.lblD4.AutoSize = True
        Me.lblD4.BackColor = System.Drawing.Color.Transparent
        Me.lblD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD4.Location = New System.Drawing.Point(40, 495)
        Me.lblD4.Name = "lblD4"
        Me.lblD4.Size = New System.Drawing.Size(28, 18)
        Me.lblD4.TabIndex = 282
        Me.lblD4.Text = "6.5"
        Me.lblD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1
        '
        Me.lblD1.AutoSize = True
        Me.lblD1.BackColor = System.Drawing.Color.Transparent
        Me.lblD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD1.Location = New System.Drawing.Point(40, 495)
        Me.lblD1.Name = "lblD1"
        Me.lblD1.Size = New System.Drawing.Size(16, 18)
        Me.lblD1.TabIndex = 281
        Me.lblD1.Text = "8"
        Me.lblD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD2
        '
        Me.lblD2.AutoSize = True
        Me.lblD2.BackColor = System.Drawing.Color.Transparent
        Me.lblD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD2.Location = New System.Drawing.Point(40, 495)
        Me.lblD2.Name = "lblD2"
        Me.lblD2.Size = New System.Drawing.Size(28, 18)
        Me.lblD2.TabIndex = 280
        Me.lblD2.Text = "7.5"
        Me.lblD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD7
        '
        Me.lblD7.AutoSize = True
        Me.lblD7.BackColor = System.Drawing.Color.Transparent
        Me.lblD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD7.Location = New System.Drawing.Point(40, 495)
        Me.lblD7.Name = "lblD7"
        Me.lblD7.Size = New System.Drawing.Size(16, 18)
        Me.lblD7.TabIndex = 279
        Me.lblD7.Text = "5"
        Me.lblD7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD8
        '
        Me.lblD8.AutoSize = True
        Me.lblD8.BackColor = System.Drawing.Color.Transparent
        Me.lblD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD8.Location = New System.Drawing.Point(40, 495)
        Me.lblD8.Name = "lblD8"
        Me.lblD8.Size = New System.Drawing.Size(28, 18)
        Me.lblD8.TabIndex = 278
        Me.lblD8.Text = "4.5"
        Me.lblD8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD5
        '
        Me.lblD5.AutoSize = True
        Me.lblD5.BackColor = System.Drawing.Color.Transparent
        Me.lblD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD5.Location = New System.Drawing.Point(40, 495)
        Me.lblD5.Name = "lblD5"
        Me.lblD5.Size = New System.Drawing.Size(16, 18)
        Me.lblD5.TabIndex = 277
        Me.lblD5.Text = "6"
        Me.lblD5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD6
        '
        Me.lblD6.AutoSize = True
        Me.lblD6.BackColor = System.Drawing.Color.Transparent
        Me.lblD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD6.Location = New System.Drawing.Point(40, 495)
        Me.lblD6.Name = "lblD6"
        Me.lblD6.Size = New System.Drawing.Size(28, 18)
        Me.lblD6.TabIndex = 276
        Me.lblD6.Text = "5.5"
        Me.lblD6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDunkelstufe
        '
        Me.lblDunkelstufe.AutoSize = True
        Me.lblDunkelstufe.BackColor = System.Drawing.Color.Transparent
        Me.lblDunkelstufe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDunkelstufe.Location = New System.Drawing.Point(105, 12)
        Me.lblDunkelstufe.Name = "lblDunkelstufe"
        Me.lblDunkelstufe.Size = New System.Drawing.Size(86, 18)
        Me.lblDunkelstufe.TabIndex = 298
        Me.lblDunkelstufe.Text = "Dunkelstufe"
        Me.lblDunkelstufe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScrollBarDIN
        '
        Me.ScrollBarDIN.LargeChange = 1
        Me.ScrollBarDIN.Location = New System.Drawing.Point(7, 64)
        Me.ScrollBarDIN.Maximum = 24
        Me.ScrollBarDIN.Minimum = 1
        Me.ScrollBarDIN.Name = "ScrollBarDIN"
        Me.ScrollBarDIN.Size = New System.Drawing.Size(155, 16)
        Me.ScrollBarDIN.TabIndex = 256
        Me.ScrollBarDIN.Value = 1
        '
        'LabelDIN
        '
        Me.LabelDIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDIN.Location = New System.Drawing.Point(93, 32)
        Me.LabelDIN.Name = "LabelDIN"
        Me.LabelDIN.Size = New System.Drawing.Size(32, 18)
        Me.LabelDIN.TabIndex = 257
        Me.LabelDIN.Text = "1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(81, 18)
        Me.Label35.TabIndex = 292
        Me.Label35.Text = "Farbton T="
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcola.Location = New System.Drawing.Point(8, 96)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(154, 48)
        Me.ButtonCalcola.TabIndex = 299
        Me.ButtonCalcola.Text = "Show"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ButtonCalcola)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.LabelDIN)
        Me.GroupBox1.Controls.Add(Me.ScrollBarDIN)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 161)
        Me.GroupBox1.TabIndex = 293
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CIE '31 Observer"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(9, 56)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(154, 16)
        Me.ScrollBarGrigio.TabIndex = 104
        Me.ScrollBarGrigio.Value = 100
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(125, 18)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "Background level:"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(131, 32)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 16)
        Me.LabelGrigio.TabIndex = 105
        Me.LabelGrigio.Text = "100"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LabelGrigio)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(172, 88)
        Me.GroupBox2.TabIndex = 294
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "C Illuminant"
        '
        'PanelTot
        '
        Me.PanelTot.BackColor = System.Drawing.Color.Transparent
        Me.PanelTot.Controls.Add(Me.GroupBox2)
        Me.PanelTot.Controls.Add(Me.GroupBox1)
        Me.PanelTot.Location = New System.Drawing.Point(807, 12)
        Me.PanelTot.Name = "PanelTot"
        Me.PanelTot.Size = New System.Drawing.Size(195, 289)
        Me.PanelTot.TabIndex = 299
        '
        'frmDINAtlas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.PanelTot)
        Me.Controls.Add(Me.lblDunkelstufe)
        Me.Controls.Add(Me.lblD13)
        Me.Controls.Add(Me.lblD11)
        Me.Controls.Add(Me.lblD10)
        Me.Controls.Add(Me.lblD15)
        Me.Controls.Add(Me.lblD16)
        Me.Controls.Add(Me.lblD12)
        Me.Controls.Add(Me.lblD14)
        Me.Controls.Add(Me.lblD3)
        Me.Controls.Add(Me.lblD9)
        Me.Controls.Add(Me.lblD4)
        Me.Controls.Add(Me.lblD1)
        Me.Controls.Add(Me.lblD2)
        Me.Controls.Add(Me.lblD7)
        Me.Controls.Add(Me.lblD8)
        Me.Controls.Add(Me.lblD5)
        Me.Controls.Add(Me.lblD6)
        Me.Controls.Add(Me.lblS16)
        Me.Controls.Add(Me.lblS15)
        Me.Controls.Add(Me.lblS14)
        Me.Controls.Add(Me.lblS13)
        Me.Controls.Add(Me.lblS12)
        Me.Controls.Add(Me.lblS11)
        Me.Controls.Add(Me.lblS10)
        Me.Controls.Add(Me.lblS9)
        Me.Controls.Add(Me.lblS8)
        Me.Controls.Add(Me.lblS7)
        Me.Controls.Add(Me.lblS6)
        Me.Controls.Add(Me.lblS5)
        Me.Controls.Add(Me.lblS4)
        Me.Controls.Add(Me.lblS3)
        Me.Controls.Add(Me.lblS2)
        Me.Controls.Add(Me.lblS1)
        Me.Controls.Add(Me.lblSattigung)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmDINAtlas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DIN atlas"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelTot.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDunkelstufe As System.Windows.Forms.Label
    Friend WithEvents ScrollBarDIN As System.Windows.Forms.HScrollBar
    Friend WithEvents LabelDIN As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelTot As System.Windows.Forms.Panel
End Class
