<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLandoltC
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblRU = New System.Windows.Forms.Label()
        Me.lblBU = New System.Windows.Forms.Label()
        Me.lblGU = New System.Windows.Forms.Label()
        Me.SBsupB = New System.Windows.Forms.HScrollBar()
        Me.SBsupG = New System.Windows.Forms.HScrollBar()
        Me.SBsupR = New System.Windows.Forms.HScrollBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SBColoreSuperiore = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblRL = New System.Windows.Forms.Label()
        Me.lblBL = New System.Windows.Forms.Label()
        Me.lblGL = New System.Windows.Forms.Label()
        Me.SBinfB = New System.Windows.Forms.HScrollBar()
        Me.SBinfG = New System.Windows.Forms.HScrollBar()
        Me.SBinfR = New System.Windows.Forms.HScrollBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SBColoreInferiore = New System.Windows.Forms.HScrollBar()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblRC = New System.Windows.Forms.Label()
        Me.lblBC = New System.Windows.Forms.Label()
        Me.lblGC = New System.Windows.Forms.Label()
        Me.SBcB = New System.Windows.Forms.HScrollBar()
        Me.SBcG = New System.Windows.Forms.HScrollBar()
        Me.SBcR = New System.Windows.Forms.HScrollBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SBC = New System.Windows.Forms.HScrollBar()
        Me.PBCL = New System.Windows.Forms.PictureBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PBCL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblRU)
        Me.GroupBox1.Controls.Add(Me.lblBU)
        Me.GroupBox1.Controls.Add(Me.lblGU)
        Me.GroupBox1.Controls.Add(Me.SBsupB)
        Me.GroupBox1.Controls.Add(Me.SBsupG)
        Me.GroupBox1.Controls.Add(Me.SBsupR)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.SBColoreSuperiore)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(741, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(253, 164)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Upper side colour"
        '
        'lblRU
        '
        Me.lblRU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRU.Location = New System.Drawing.Point(180, 49)
        Me.lblRU.Name = "lblRU"
        Me.lblRU.Size = New System.Drawing.Size(64, 24)
        Me.lblRU.TabIndex = 15
        Me.lblRU.Text = "0"
        Me.lblRU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBU
        '
        Me.lblBU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBU.Location = New System.Drawing.Point(180, 121)
        Me.lblBU.Name = "lblBU"
        Me.lblBU.Size = New System.Drawing.Size(64, 25)
        Me.lblBU.TabIndex = 14
        Me.lblBU.Text = "0"
        Me.lblBU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGU
        '
        Me.lblGU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGU.Location = New System.Drawing.Point(180, 84)
        Me.lblGU.Name = "lblGU"
        Me.lblGU.Size = New System.Drawing.Size(64, 24)
        Me.lblGU.TabIndex = 13
        Me.lblGU.Text = "0"
        Me.lblGU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SBsupB
        '
        Me.SBsupB.LargeChange = 1
        Me.SBsupB.Location = New System.Drawing.Point(24, 129)
        Me.SBsupB.Maximum = 255
        Me.SBsupB.Name = "SBsupB"
        Me.SBsupB.Size = New System.Drawing.Size(128, 17)
        Me.SBsupB.TabIndex = 2
        '
        'SBsupG
        '
        Me.SBsupG.LargeChange = 1
        Me.SBsupG.Location = New System.Drawing.Point(24, 89)
        Me.SBsupG.Maximum = 255
        Me.SBsupG.Name = "SBsupG"
        Me.SBsupG.Size = New System.Drawing.Size(128, 16)
        Me.SBsupG.TabIndex = 1
        '
        'SBsupR
        '
        Me.SBsupR.LargeChange = 1
        Me.SBsupR.Location = New System.Drawing.Point(24, 49)
        Me.SBsupR.Maximum = 255
        Me.SBsupR.Name = "SBsupR"
        Me.SBsupR.Size = New System.Drawing.Size(128, 16)
        Me.SBsupR.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Blue"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Green"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Red"
        '
        'SBColoreSuperiore
        '
        Me.SBColoreSuperiore.LargeChange = 1
        Me.SBColoreSuperiore.Location = New System.Drawing.Point(8, 49)
        Me.SBColoreSuperiore.Maximum = 100000
        Me.SBColoreSuperiore.Name = "SBColoreSuperiore"
        Me.SBColoreSuperiore.Size = New System.Drawing.Size(160, 96)
        Me.SBColoreSuperiore.TabIndex = 6
        Me.SBColoreSuperiore.Value = 50000
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblRL)
        Me.GroupBox2.Controls.Add(Me.lblBL)
        Me.GroupBox2.Controls.Add(Me.lblGL)
        Me.GroupBox2.Controls.Add(Me.SBinfB)
        Me.GroupBox2.Controls.Add(Me.SBinfG)
        Me.GroupBox2.Controls.Add(Me.SBinfR)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.SBColoreInferiore)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(741, 184)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 164)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lower side colour"
        '
        'lblRL
        '
        Me.lblRL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRL.Location = New System.Drawing.Point(180, 52)
        Me.lblRL.Name = "lblRL"
        Me.lblRL.Size = New System.Drawing.Size(64, 23)
        Me.lblRL.TabIndex = 18
        Me.lblRL.Text = "0"
        Me.lblRL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBL
        '
        Me.lblBL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBL.Location = New System.Drawing.Point(180, 124)
        Me.lblBL.Name = "lblBL"
        Me.lblBL.Size = New System.Drawing.Size(64, 24)
        Me.lblBL.TabIndex = 17
        Me.lblBL.Text = "0"
        Me.lblBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGL
        '
        Me.lblGL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGL.Location = New System.Drawing.Point(180, 87)
        Me.lblGL.Name = "lblGL"
        Me.lblGL.Size = New System.Drawing.Size(64, 24)
        Me.lblGL.TabIndex = 16
        Me.lblGL.Text = "0"
        Me.lblGL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SBinfB
        '
        Me.SBinfB.LargeChange = 1
        Me.SBinfB.Location = New System.Drawing.Point(24, 132)
        Me.SBinfB.Maximum = 255
        Me.SBinfB.Name = "SBinfB"
        Me.SBinfB.Size = New System.Drawing.Size(128, 16)
        Me.SBinfB.TabIndex = 3
        '
        'SBinfG
        '
        Me.SBinfG.LargeChange = 1
        Me.SBinfG.Location = New System.Drawing.Point(24, 92)
        Me.SBinfG.Maximum = 255
        Me.SBinfG.Name = "SBinfG"
        Me.SBinfG.Size = New System.Drawing.Size(128, 15)
        Me.SBinfG.TabIndex = 2
        '
        'SBinfR
        '
        Me.SBinfR.LargeChange = 1
        Me.SBinfR.Location = New System.Drawing.Point(24, 52)
        Me.SBinfR.Maximum = 255
        Me.SBinfR.Name = "SBinfR"
        Me.SBinfR.Size = New System.Drawing.Size(128, 16)
        Me.SBinfR.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 18)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Blue"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(24, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 18)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Green"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 18)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Red"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SBColoreInferiore
        '
        Me.SBColoreInferiore.LargeChange = 1
        Me.SBColoreInferiore.Location = New System.Drawing.Point(8, 52)
        Me.SBColoreInferiore.Maximum = 255
        Me.SBColoreInferiore.Name = "SBColoreInferiore"
        Me.SBColoreInferiore.Size = New System.Drawing.Size(160, 96)
        Me.SBColoreInferiore.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.lblRC)
        Me.GroupBox4.Controls.Add(Me.lblBC)
        Me.GroupBox4.Controls.Add(Me.lblGC)
        Me.GroupBox4.Controls.Add(Me.SBcB)
        Me.GroupBox4.Controls.Add(Me.SBcG)
        Me.GroupBox4.Controls.Add(Me.SBcR)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.SBC)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(741, 369)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(253, 165)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "C Colour"
        '
        'lblRC
        '
        Me.lblRC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRC.Location = New System.Drawing.Point(180, 53)
        Me.lblRC.Name = "lblRC"
        Me.lblRC.Size = New System.Drawing.Size(64, 23)
        Me.lblRC.TabIndex = 18
        Me.lblRC.Text = "0"
        Me.lblRC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBC
        '
        Me.lblBC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBC.Location = New System.Drawing.Point(180, 125)
        Me.lblBC.Name = "lblBC"
        Me.lblBC.Size = New System.Drawing.Size(64, 24)
        Me.lblBC.TabIndex = 17
        Me.lblBC.Text = "0"
        Me.lblBC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGC
        '
        Me.lblGC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGC.Location = New System.Drawing.Point(180, 88)
        Me.lblGC.Name = "lblGC"
        Me.lblGC.Size = New System.Drawing.Size(64, 24)
        Me.lblGC.TabIndex = 16
        Me.lblGC.Text = "0"
        Me.lblGC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SBcB
        '
        Me.SBcB.LargeChange = 1
        Me.SBcB.Location = New System.Drawing.Point(24, 133)
        Me.SBcB.Maximum = 255
        Me.SBcB.Name = "SBcB"
        Me.SBcB.Size = New System.Drawing.Size(128, 16)
        Me.SBcB.TabIndex = 3
        '
        'SBcG
        '
        Me.SBcG.LargeChange = 1
        Me.SBcG.Location = New System.Drawing.Point(24, 93)
        Me.SBcG.Maximum = 255
        Me.SBcG.Name = "SBcG"
        Me.SBcG.Size = New System.Drawing.Size(128, 15)
        Me.SBcG.TabIndex = 2
        '
        'SBcR
        '
        Me.SBcR.LargeChange = 1
        Me.SBcR.Location = New System.Drawing.Point(24, 53)
        Me.SBcR.Maximum = 255
        Me.SBcR.Name = "SBcR"
        Me.SBcR.Size = New System.Drawing.Size(128, 15)
        Me.SBcR.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 18)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Blue"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(24, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 18)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Green"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 18)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Red"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SBC
        '
        Me.SBC.LargeChange = 1
        Me.SBC.Location = New System.Drawing.Point(8, 53)
        Me.SBC.Maximum = 255
        Me.SBC.Name = "SBC"
        Me.SBC.Size = New System.Drawing.Size(160, 96)
        Me.SBC.TabIndex = 7
        '
        'PBCL
        '
        Me.PBCL.BackColor = System.Drawing.Color.White
        Me.PBCL.Location = New System.Drawing.Point(12, 16)
        Me.PBCL.Name = "PBCL"
        Me.PBCL.Size = New System.Drawing.Size(714, 516)
        Me.PBCL.TabIndex = 8
        Me.PBCL.TabStop = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(662, 20)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 100
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'frmLandoltC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PBCL)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmLandoltC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Brightness and chromatic contrast"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PBCL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SBsupB As System.Windows.Forms.HScrollBar
    Friend WithEvents SBsupG As System.Windows.Forms.HScrollBar
    Friend WithEvents SBsupR As System.Windows.Forms.HScrollBar
    Friend WithEvents SBinfB As System.Windows.Forms.HScrollBar
    Friend WithEvents SBinfG As System.Windows.Forms.HScrollBar
    Friend WithEvents SBinfR As System.Windows.Forms.HScrollBar
    Friend WithEvents SBcB As System.Windows.Forms.HScrollBar
    Friend WithEvents SBcG As System.Windows.Forms.HScrollBar
    Friend WithEvents SBcR As System.Windows.Forms.HScrollBar
    Friend WithEvents SBColoreSuperiore As System.Windows.Forms.HScrollBar
    Friend WithEvents SBC As System.Windows.Forms.HScrollBar
    Friend WithEvents SBColoreInferiore As System.Windows.Forms.HScrollBar
    Friend WithEvents PBCL As System.Windows.Forms.PictureBox
    Friend WithEvents lblRU As System.Windows.Forms.Label
    Friend WithEvents lblBU As System.Windows.Forms.Label
    Friend WithEvents lblGU As System.Windows.Forms.Label
    Friend WithEvents lblRL As System.Windows.Forms.Label
    Friend WithEvents lblBL As System.Windows.Forms.Label
    Friend WithEvents lblGL As System.Windows.Forms.Label
    Friend WithEvents lblRC As System.Windows.Forms.Label
    Friend WithEvents lblBC As System.Windows.Forms.Label
    Friend WithEvents lblGC As System.Windows.Forms.Label
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
