<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIlluminantSpectra
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl360 = New System.Windows.Forms.Label
        Me.lbl780 = New System.Windows.Forms.Label
        Me.lbl700 = New System.Windows.Forms.Label
        Me.lbl600 = New System.Windows.Forms.Label
        Me.lbl500 = New System.Windows.Forms.Label
        Me.lbl400 = New System.Windows.Forms.Label
        Me.lblMaxIll = New System.Windows.Forms.Label
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.PBIlluminant = New System.Windows.Forms.PictureBox
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonDrawI = New System.Windows.Forms.Button
        Me.PanelCRW = New System.Windows.Forms.Panel
        Me.GBCurrentPoint = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblPCurrentPoint = New System.Windows.Forms.TextBox
        Me.lblWlCurrentPoint = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GBLight = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblCRWP = New System.Windows.Forms.TextBox
        Me.lblCRWWl = New System.Windows.Forms.TextBox
        Me.lblxls = New System.Windows.Forms.Label
        Me.lblyls = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.ButtonSaveCRW = New System.Windows.Forms.Button
        Me.VSBGrey = New System.Windows.Forms.VScrollBar
        CType(Me.PBIlluminant, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCRW.SuspendLayout()
        Me.GBCurrentPoint.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GBLight.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl360
        '
        Me.lbl360.AutoSize = True
        Me.lbl360.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl360.ForeColor = System.Drawing.Color.Gray
        Me.lbl360.Location = New System.Drawing.Point(639, 424)
        Me.lbl360.Name = "lbl360"
        Me.lbl360.Size = New System.Drawing.Size(49, 15)
        Me.lbl360.TabIndex = 65
        Me.lbl360.Text = "360 nm"
        '
        'lbl780
        '
        Me.lbl780.AutoSize = True
        Me.lbl780.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl780.ForeColor = System.Drawing.Color.Gray
        Me.lbl780.Location = New System.Drawing.Point(639, 424)
        Me.lbl780.Name = "lbl780"
        Me.lbl780.Size = New System.Drawing.Size(49, 15)
        Me.lbl780.TabIndex = 64
        Me.lbl780.Text = "780 nm"
        '
        'lbl700
        '
        Me.lbl700.AutoSize = True
        Me.lbl700.Location = New System.Drawing.Point(706, 424)
        Me.lbl700.Name = "lbl700"
        Me.lbl700.Size = New System.Drawing.Size(57, 18)
        Me.lbl700.TabIndex = 63
        Me.lbl700.Text = "700 nm"
        '
        'lbl600
        '
        Me.lbl600.AutoSize = True
        Me.lbl600.Location = New System.Drawing.Point(706, 424)
        Me.lbl600.Name = "lbl600"
        Me.lbl600.Size = New System.Drawing.Size(57, 18)
        Me.lbl600.TabIndex = 61
        Me.lbl600.Text = "600 nm"
        '
        'lbl500
        '
        Me.lbl500.AutoSize = True
        Me.lbl500.Location = New System.Drawing.Point(706, 424)
        Me.lbl500.Name = "lbl500"
        Me.lbl500.Size = New System.Drawing.Size(57, 18)
        Me.lbl500.TabIndex = 58
        Me.lbl500.Text = "500 nm"
        '
        'lbl400
        '
        Me.lbl400.AutoSize = True
        Me.lbl400.Location = New System.Drawing.Point(706, 424)
        Me.lbl400.Name = "lbl400"
        Me.lbl400.Size = New System.Drawing.Size(57, 18)
        Me.lbl400.TabIndex = 57
        Me.lbl400.Text = "400 nm"
        '
        'lblMaxIll
        '
        Me.lblMaxIll.AutoSize = True
        Me.lblMaxIll.BackColor = System.Drawing.Color.White
        Me.lblMaxIll.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxIll.ForeColor = System.Drawing.Color.Black
        Me.lblMaxIll.Location = New System.Drawing.Point(23, 19)
        Me.lblMaxIll.Name = "lblMaxIll"
        Me.lblMaxIll.Size = New System.Drawing.Size(32, 18)
        Me.lblMaxIll.TabIndex = 47
        Me.lblMaxIll.Text = "300"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(748, 16)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 102
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PBIlluminant
        '
        Me.PBIlluminant.BackColor = System.Drawing.Color.White
        Me.PBIlluminant.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBIlluminant.Location = New System.Drawing.Point(12, 12)
        Me.PBIlluminant.Name = "PBIlluminant"
        Me.PBIlluminant.Size = New System.Drawing.Size(801, 320)
        Me.PBIlluminant.TabIndex = 25
        Me.PBIlluminant.TabStop = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(776, 392)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(56, 48)
        Me.ButtonOK.TabIndex = 132
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonDrawI
        '
        Me.ButtonDrawI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawI.Location = New System.Drawing.Point(487, 11)
        Me.ButtonDrawI.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonDrawI.Name = "ButtonDrawI"
        Me.ButtonDrawI.Size = New System.Drawing.Size(96, 48)
        Me.ButtonDrawI.TabIndex = 133
        Me.ButtonDrawI.Text = "Draw"
        Me.ButtonDrawI.UseVisualStyleBackColor = True
        '
        'PanelCRW
        '
        Me.PanelCRW.Controls.Add(Me.GBCurrentPoint)
        Me.PanelCRW.Controls.Add(Me.GBLight)
        Me.PanelCRW.Controls.Add(Me.ButtonReset)
        Me.PanelCRW.Controls.Add(Me.ButtonSaveCRW)
        Me.PanelCRW.Controls.Add(Me.ButtonDrawI)
        Me.PanelCRW.Location = New System.Drawing.Point(4, 352)
        Me.PanelCRW.Name = "PanelCRW"
        Me.PanelCRW.Size = New System.Drawing.Size(595, 84)
        Me.PanelCRW.TabIndex = 134
        Me.PanelCRW.Visible = False
        '
        'GBCurrentPoint
        '
        Me.GBCurrentPoint.Controls.Add(Me.Panel1)
        Me.GBCurrentPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBCurrentPoint.Location = New System.Drawing.Point(136, 3)
        Me.GBCurrentPoint.Margin = New System.Windows.Forms.Padding(2)
        Me.GBCurrentPoint.Name = "GBCurrentPoint"
        Me.GBCurrentPoint.Padding = New System.Windows.Forms.Padding(2)
        Me.GBCurrentPoint.Size = New System.Drawing.Size(124, 79)
        Me.GBCurrentPoint.TabIndex = 137
        Me.GBCurrentPoint.TabStop = False
        Me.GBCurrentPoint.Text = "Current point"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.lblPCurrentPoint)
        Me.Panel1.Controls.Add(Me.lblWlCurrentPoint)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(4, 19)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(113, 56)
        Me.Panel1.TabIndex = 52
        '
        'lblPCurrentPoint
        '
        Me.lblPCurrentPoint.Location = New System.Drawing.Point(40, 30)
        Me.lblPCurrentPoint.Margin = New System.Windows.Forms.Padding(2)
        Me.lblPCurrentPoint.Name = "lblPCurrentPoint"
        Me.lblPCurrentPoint.ReadOnly = True
        Me.lblPCurrentPoint.Size = New System.Drawing.Size(69, 24)
        Me.lblPCurrentPoint.TabIndex = 56
        Me.lblPCurrentPoint.Text = "0.00001"
        Me.lblPCurrentPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblWlCurrentPoint
        '
        Me.lblWlCurrentPoint.Location = New System.Drawing.Point(40, 2)
        Me.lblWlCurrentPoint.Margin = New System.Windows.Forms.Padding(2)
        Me.lblWlCurrentPoint.Name = "lblWlCurrentPoint"
        Me.lblWlCurrentPoint.ReadOnly = True
        Me.lblWlCurrentPoint.Size = New System.Drawing.Size(69, 24)
        Me.lblWlCurrentPoint.TabIndex = 55
        Me.lblWlCurrentPoint.Text = "0.00001"
        Me.lblWlCurrentPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 24)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Wl"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 24)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "P"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GBLight
        '
        Me.GBLight.Controls.Add(Me.Panel2)
        Me.GBLight.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBLight.Location = New System.Drawing.Point(8, 3)
        Me.GBLight.Margin = New System.Windows.Forms.Padding(2)
        Me.GBLight.Name = "GBLight"
        Me.GBLight.Padding = New System.Windows.Forms.Padding(2)
        Me.GBLight.Size = New System.Drawing.Size(124, 79)
        Me.GBLight.TabIndex = 135
        Me.GBLight.TabStop = False
        Me.GBLight.Text = "Drawn point"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.lblCRWP)
        Me.Panel2.Controls.Add(Me.lblCRWWl)
        Me.Panel2.Controls.Add(Me.lblxls)
        Me.Panel2.Controls.Add(Me.lblyls)
        Me.Panel2.Location = New System.Drawing.Point(4, 19)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(113, 56)
        Me.Panel2.TabIndex = 52
        '
        'lblCRWP
        '
        Me.lblCRWP.Location = New System.Drawing.Point(40, 30)
        Me.lblCRWP.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCRWP.Name = "lblCRWP"
        Me.lblCRWP.ReadOnly = True
        Me.lblCRWP.Size = New System.Drawing.Size(69, 24)
        Me.lblCRWP.TabIndex = 56
        Me.lblCRWP.Text = "0.00001"
        Me.lblCRWP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCRWWl
        '
        Me.lblCRWWl.Location = New System.Drawing.Point(40, 2)
        Me.lblCRWWl.Margin = New System.Windows.Forms.Padding(2)
        Me.lblCRWWl.Name = "lblCRWWl"
        Me.lblCRWWl.ReadOnly = True
        Me.lblCRWWl.Size = New System.Drawing.Size(69, 24)
        Me.lblCRWWl.TabIndex = 55
        Me.lblCRWWl.Text = "0.00001"
        Me.lblCRWWl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxls
        '
        Me.lblxls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblxls.Location = New System.Drawing.Point(2, 2)
        Me.lblxls.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblxls.Name = "lblxls"
        Me.lblxls.Size = New System.Drawing.Size(34, 24)
        Me.lblxls.TabIndex = 15
        Me.lblxls.Text = "Wl"
        Me.lblxls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyls
        '
        Me.lblyls.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblyls.Location = New System.Drawing.Point(12, 30)
        Me.lblyls.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblyls.Name = "lblyls"
        Me.lblyls.Size = New System.Drawing.Size(24, 24)
        Me.lblyls.TabIndex = 57
        Me.lblyls.Text = "P"
        Me.lblyls.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonReset
        '
        Me.ButtonReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset.Location = New System.Drawing.Point(383, 11)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(96, 48)
        Me.ButtonReset.TabIndex = 136
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonSaveCRW
        '
        Me.ButtonSaveCRW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCRW.Location = New System.Drawing.Point(274, 11)
        Me.ButtonSaveCRW.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSaveCRW.Name = "ButtonSaveCRW"
        Me.ButtonSaveCRW.Size = New System.Drawing.Size(101, 48)
        Me.ButtonSaveCRW.TabIndex = 135
        Me.ButtonSaveCRW.Text = "Save to file (1 nm)"
        Me.ButtonSaveCRW.UseVisualStyleBackColor = True
        Me.ButtonSaveCRW.Visible = False
        '
        'VSBGrey
        '
        Me.VSBGrey.LargeChange = 1
        Me.VSBGrey.Location = New System.Drawing.Point(816, 12)
        Me.VSBGrey.Maximum = 255
        Me.VSBGrey.Name = "VSBGrey"
        Me.VSBGrey.Size = New System.Drawing.Size(16, 320)
        Me.VSBGrey.TabIndex = 135
        Me.VSBGrey.Value = 255
        '
        'frmIlluminantSpectra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 448)
        Me.Controls.Add(Me.VSBGrey)
        Me.Controls.Add(Me.lblMaxIll)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.lbl360)
        Me.Controls.Add(Me.PBIlluminant)
        Me.Controls.Add(Me.lbl780)
        Me.Controls.Add(Me.lbl700)
        Me.Controls.Add(Me.lbl600)
        Me.Controls.Add(Me.lbl500)
        Me.Controls.Add(Me.lbl400)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.PanelCRW)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmIlluminantSpectra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Illuminant"
        CType(Me.PBIlluminant, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCRW.ResumeLayout(False)
        Me.GBCurrentPoint.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GBLight.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl360 As System.Windows.Forms.Label
    Friend WithEvents lbl780 As System.Windows.Forms.Label
    Friend WithEvents lbl700 As System.Windows.Forms.Label
    Friend WithEvents lbl600 As System.Windows.Forms.Label
    Friend WithEvents lbl500 As System.Windows.Forms.Label
    Friend WithEvents lbl400 As System.Windows.Forms.Label
    Friend WithEvents lblMaxIll As System.Windows.Forms.Label
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PBIlluminant As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonDrawI As System.Windows.Forms.Button
    Friend WithEvents PanelCRW As System.Windows.Forms.Panel
    Friend WithEvents ButtonSaveCRW As System.Windows.Forms.Button
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents GBLight As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblCRWP As System.Windows.Forms.TextBox
    Friend WithEvents lblCRWWl As System.Windows.Forms.TextBox
    Friend WithEvents lblxls As System.Windows.Forms.Label
    Friend WithEvents lblyls As System.Windows.Forms.Label
    Friend WithEvents GBCurrentPoint As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPCurrentPoint As System.Windows.Forms.TextBox
    Friend WithEvents lblWlCurrentPoint As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VSBGrey As System.Windows.Forms.VScrollBar

End Class
