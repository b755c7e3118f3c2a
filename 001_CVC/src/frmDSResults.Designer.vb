<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDSResults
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GBLight = New System.Windows.Forms.GroupBox
        Me.ButtonShowNonFlR = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSimDLycc = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSimDLxcc = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.pendice1 = New System.Windows.Forms.Label
        Me.pendice2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtuvDist = New System.Windows.Forms.TextBox
        Me.LVVisReg = New System.Windows.Forms.ListView
        Me.ColumnPatch = New System.Windows.Forms.ColumnHeader
        Me.ColumnDE76ab = New System.Windows.Forms.ColumnHeader
        Me.ColumnDE76uv = New System.Windows.Forms.ColumnHeader
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonShowUVTRFBeta = New System.Windows.Forms.Button
        Me.ButtonShowUVRFEF = New System.Windows.Forms.Button
        Me.ButtonShowUVFRFQ = New System.Windows.Forms.Button
        Me.ButtonShowUVRRFBeta = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtVisRegGrade = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUVRegGrade = New System.Windows.Forms.TextBox
        Me.LVUVReg = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.GBLight.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text files |*.txt"
        '
        'GBLight
        '
        Me.GBLight.Controls.Add(Me.ButtonShowNonFlR)
        Me.GBLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLight.Location = New System.Drawing.Point(11, 11)
        Me.GBLight.Margin = New System.Windows.Forms.Padding(2)
        Me.GBLight.Name = "GBLight"
        Me.GBLight.Padding = New System.Windows.Forms.Padding(2)
        Me.GBLight.Size = New System.Drawing.Size(193, 95)
        Me.GBLight.TabIndex = 105
        Me.GBLight.TabStop = False
        Me.GBLight.Text = "Visible-spectrum analysis "
        '
        'ButtonShowNonFlR
        '
        Me.ButtonShowNonFlR.Location = New System.Drawing.Point(5, 22)
        Me.ButtonShowNonFlR.Name = "ButtonShowNonFlR"
        Me.ButtonShowNonFlR.Size = New System.Drawing.Size(183, 64)
        Me.ButtonShowNonFlR.TabIndex = 319
        Me.ButtonShowNonFlR.Text = "Show non-fluorescent metameric reflectance factors"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 110)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(285, 60)
        Me.GroupBox1.TabIndex = 106
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Chromaticity of the daylight simulator"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtSimDLycc)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtSimDLxcc)
        Me.Panel1.Location = New System.Drawing.Point(4, 20)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 32)
        Me.Panel1.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 9)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "10"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'txtSimDLycc
        '
        Me.txtSimDLycc.Location = New System.Drawing.Point(185, 6)
        Me.txtSimDLycc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSimDLycc.Name = "txtSimDLycc"
        Me.txtSimDLycc.ReadOnly = True
        Me.txtSimDLycc.Size = New System.Drawing.Size(69, 24)
        Me.txtSimDLycc.TabIndex = 56
        Me.txtSimDLycc.Text = "0.31919"
        Me.txtSimDLycc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(149, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 9)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "10"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "x"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(137, 7)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 18)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "y"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSimDLxcc
        '
        Me.txtSimDLxcc.Location = New System.Drawing.Point(49, 6)
        Me.txtSimDLxcc.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSimDLxcc.Name = "txtSimDLxcc"
        Me.txtSimDLxcc.ReadOnly = True
        Me.txtSimDLxcc.Size = New System.Drawing.Size(69, 24)
        Me.txtSimDLxcc.TabIndex = 55
        Me.txtSimDLxcc.Text = "0.31033"
        Me.txtSimDLxcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.pendice1)
        Me.GroupBox4.Controls.Add(Me.pendice2)
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(301, 110)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(518, 60)
        Me.GroupBox4.TabIndex = 107
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Chromaticity distance between simulated and simulator in (u'     , v'    ) diagram"
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.BackColor = System.Drawing.Color.Transparent
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(407, 11)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(13, 9)
        Me.pendice1.TabIndex = 323
        Me.pendice1.Text = "10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.Transparent
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(445, 11)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(13, 9)
        Me.pendice2.TabIndex = 324
        Me.pendice2.Text = "10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.txtuvDist)
        Me.Panel3.Location = New System.Drawing.Point(4, 20)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(315, 32)
        Me.Panel3.TabIndex = 52
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(137, 7)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(173, 18)
        Me.Label8.TabIndex = 57
        Me.Label8.Text = "(allowable range < 0.015)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtuvDist
        '
        Me.txtuvDist.Location = New System.Drawing.Point(49, 6)
        Me.txtuvDist.Margin = New System.Windows.Forms.Padding(2)
        Me.txtuvDist.Name = "txtuvDist"
        Me.txtuvDist.ReadOnly = True
        Me.txtuvDist.Size = New System.Drawing.Size(69, 24)
        Me.txtuvDist.TabIndex = 55
        Me.txtuvDist.Text = "0.00733"
        Me.txtuvDist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LVVisReg
        '
        Me.LVVisReg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnPatch, Me.ColumnDE76ab, Me.ColumnDE76uv})
        Me.LVVisReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVVisReg.GridLines = True
        Me.LVVisReg.Location = New System.Drawing.Point(5, 22)
        Me.LVVisReg.MultiSelect = False
        Me.LVVisReg.Name = "LVVisReg"
        Me.LVVisReg.Size = New System.Drawing.Size(291, 163)
        Me.LVVisReg.TabIndex = 317
        Me.LVVisReg.UseCompatibleStateImageBehavior = False
        Me.LVVisReg.View = System.Windows.Forms.View.Details
        '
        'ColumnPatch
        '
        Me.ColumnPatch.Text = "Metamer"
        Me.ColumnPatch.Width = 81
        '
        'ColumnDE76ab
        '
        Me.ColumnDE76ab.Text = "ΔE* (ab,10)"
        Me.ColumnDE76ab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnDE76ab.Width = 96
        '
        'ColumnDE76uv
        '
        Me.ColumnDE76uv.Text = "ΔE* (uv,10)"
        Me.ColumnDE76uv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnDE76uv.Width = 106
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ButtonShowUVTRFBeta)
        Me.GroupBox5.Controls.Add(Me.ButtonShowUVRFEF)
        Me.GroupBox5.Controls.Add(Me.ButtonShowUVFRFQ)
        Me.GroupBox5.Controls.Add(Me.ButtonShowUVRRFBeta)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(208, 11)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(611, 95)
        Me.GroupBox5.TabIndex = 320
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "UV-spectrum analysis"
        '
        'ButtonShowUVTRFBeta
        '
        Me.ButtonShowUVTRFBeta.Location = New System.Drawing.Point(455, 22)
        Me.ButtonShowUVTRFBeta.Name = "ButtonShowUVTRFBeta"
        Me.ButtonShowUVTRFBeta.Size = New System.Drawing.Size(144, 64)
        Me.ButtonShowUVTRFBeta.TabIndex = 322
        Me.ButtonShowUVTRFBeta.Text = "Show total radiance factor βT(λ)"
        '
        'ButtonShowUVRFEF
        '
        Me.ButtonShowUVRFEF.Location = New System.Drawing.Point(305, 22)
        Me.ButtonShowUVRFEF.Name = "ButtonShowUVRFEF"
        Me.ButtonShowUVRFEF.Size = New System.Drawing.Size(144, 64)
        Me.ButtonShowUVRFEF.TabIndex = 321
        Me.ButtonShowUVRFEF.Text = "Show radiant fluorescent emission F(λ)"
        '
        'ButtonShowUVFRFQ
        '
        Me.ButtonShowUVFRFQ.Location = New System.Drawing.Point(155, 22)
        Me.ButtonShowUVFRFQ.Name = "ButtonShowUVFRFQ"
        Me.ButtonShowUVFRFQ.Size = New System.Drawing.Size(144, 64)
        Me.ButtonShowUVFRFQ.TabIndex = 320
        Me.ButtonShowUVFRFQ.Text = "Show fluorescent radiance factor Q(λ)Δλ"
        '
        'ButtonShowUVRRFBeta
        '
        Me.ButtonShowUVRRFBeta.Location = New System.Drawing.Point(5, 22)
        Me.ButtonShowUVRRFBeta.Name = "ButtonShowUVRRFBeta"
        Me.ButtonShowUVRRFBeta.Size = New System.Drawing.Size(144, 64)
        Me.ButtonShowUVRRFBeta.TabIndex = 319
        Me.ButtonShowUVRRFBeta.Text = "Show reflected radiance factor βR(λ)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel2)
        Me.GroupBox6.Controls.Add(Me.LVVisReg)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(302, 236)
        Me.GroupBox6.TabIndex = 321
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Evaluation of the visible region"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txtVisRegGrade)
        Me.Panel2.Location = New System.Drawing.Point(4, 190)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(263, 32)
        Me.Panel2.TabIndex = 318
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 8)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 18)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Grade"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtVisRegGrade
        '
        Me.txtVisRegGrade.Location = New System.Drawing.Point(55, 5)
        Me.txtVisRegGrade.Margin = New System.Windows.Forms.Padding(2)
        Me.txtVisRegGrade.Name = "txtVisRegGrade"
        Me.txtVisRegGrade.ReadOnly = True
        Me.txtVisRegGrade.Size = New System.Drawing.Size(69, 24)
        Me.txtVisRegGrade.TabIndex = 55
        Me.txtVisRegGrade.Text = "X"
        Me.txtVisRegGrade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel4)
        Me.GroupBox7.Controls.Add(Me.LVUVReg)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(318, 174)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(302, 236)
        Me.GroupBox7.TabIndex = 322
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Evaluation of the ultraviolet region"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.txtUVRegGrade)
        Me.Panel4.Location = New System.Drawing.Point(5, 190)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(263, 32)
        Me.Panel4.TabIndex = 319
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 18)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Grade"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUVRegGrade
        '
        Me.txtUVRegGrade.Location = New System.Drawing.Point(55, 5)
        Me.txtUVRegGrade.Margin = New System.Windows.Forms.Padding(2)
        Me.txtUVRegGrade.Name = "txtUVRegGrade"
        Me.txtUVRegGrade.ReadOnly = True
        Me.txtUVRegGrade.Size = New System.Drawing.Size(69, 24)
        Me.txtUVRegGrade.TabIndex = 55
        Me.txtUVRegGrade.Text = "X"
        Me.txtUVRegGrade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LVUVReg
        '
        Me.LVUVReg.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LVUVReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVUVReg.GridLines = True
        Me.LVUVReg.Location = New System.Drawing.Point(5, 22)
        Me.LVUVReg.MultiSelect = False
        Me.LVUVReg.Name = "LVUVReg"
        Me.LVUVReg.Size = New System.Drawing.Size(291, 163)
        Me.LVUVReg.TabIndex = 317
        Me.LVUVReg.UseCompatibleStateImageBehavior = False
        Me.LVUVReg.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Metamer"
        Me.ColumnHeader1.Width = 81
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ΔE* (ab,10)"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 96
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ΔE* (uv,10)"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 106
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(763, 375)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(56, 50)
        Me.ButtonOK.TabIndex = 323
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frmDSResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(834, 438)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBLight)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmDSResults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daylight simulator"
        Me.GBLight.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GBLight As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSimDLycc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSimDLxcc As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtuvDist As System.Windows.Forms.TextBox
    Friend WithEvents LVVisReg As System.Windows.Forms.ListView
    Friend WithEvents ColumnPatch As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnDE76ab As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnDE76uv As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonShowNonFlR As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonShowUVFRFQ As System.Windows.Forms.Button
    Friend WithEvents ButtonShowUVRRFBeta As System.Windows.Forms.Button
    Friend WithEvents ButtonShowUVTRFBeta As System.Windows.Forms.Button
    Friend WithEvents ButtonShowUVRFEF As System.Windows.Forms.Button
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LVUVReg As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtVisRegGrade As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUVRegGrade As System.Windows.Forms.TextBox
End Class
