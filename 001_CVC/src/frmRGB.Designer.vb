<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRGB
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
        Me.GBValori = New System.Windows.Forms.GroupBox()
        Me.PRGB = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.apice1 = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.TextBox()
        Me.lblR = New System.Windows.Forms.TextBox()
        Me.lblG = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PanelColore = New System.Windows.Forms.Panel()
        Me.SimC = New System.Windows.Forms.PictureBox()
        Me.lblFC = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GBValori.SuspendLayout()
        Me.PRGB.SuspendLayout()
        Me.PanelColore.SuspendLayout()
        CType(Me.SimC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.PRGB)
        Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBValori.Location = New System.Drawing.Point(15, 13)
        Me.GBValori.Margin = New System.Windows.Forms.Padding(4)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Padding = New System.Windows.Forms.Padding(4)
        Me.GBValori.Size = New System.Drawing.Size(438, 92)
        Me.GBValori.TabIndex = 5
        Me.GBValori.TabStop = False
        Me.GBValori.Text = "RGB"
        '
        'PRGB
        '
        Me.PRGB.BackColor = System.Drawing.SystemColors.Control
        Me.PRGB.Controls.Add(Me.Label2)
        Me.PRGB.Controls.Add(Me.Label4)
        Me.PRGB.Controls.Add(Me.apice1)
        Me.PRGB.Controls.Add(Me.lblB)
        Me.PRGB.Controls.Add(Me.lblR)
        Me.PRGB.Controls.Add(Me.lblG)
        Me.PRGB.Controls.Add(Me.Label3)
        Me.PRGB.Controls.Add(Me.Label1)
        Me.PRGB.Controls.Add(Me.Label36)
        Me.PRGB.Location = New System.Drawing.Point(6, 22)
        Me.PRGB.Margin = New System.Windows.Forms.Padding(4)
        Me.PRGB.Name = "PRGB"
        Me.PRGB.Size = New System.Drawing.Size(426, 48)
        Me.PRGB.TabIndex = 77
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(163, 10)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 9)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "1/gamma"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(309, 10)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 9)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "1/gamma"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'apice1
        '
        Me.apice1.AutoSize = True
        Me.apice1.BackColor = System.Drawing.Color.Transparent
        Me.apice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.apice1.Location = New System.Drawing.Point(20, 10)
        Me.apice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.apice1.Name = "apice1"
        Me.apice1.Size = New System.Drawing.Size(37, 9)
        Me.apice1.TabIndex = 78
        Me.apice1.Text = "1/gamma"
        Me.apice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB
        '
        Me.lblB.BackColor = System.Drawing.Color.Blue
        Me.lblB.Location = New System.Drawing.Point(354, 10)
        Me.lblB.Margin = New System.Windows.Forms.Padding(4)
        Me.lblB.Name = "lblB"
        Me.lblB.ReadOnly = True
        Me.lblB.Size = New System.Drawing.Size(69, 24)
        Me.lblB.TabIndex = 85
        Me.lblB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblR
        '
        Me.lblR.BackColor = System.Drawing.Color.Red
        Me.lblR.Location = New System.Drawing.Point(65, 10)
        Me.lblR.Margin = New System.Windows.Forms.Padding(4)
        Me.lblR.Name = "lblR"
        Me.lblR.ReadOnly = True
        Me.lblR.Size = New System.Drawing.Size(69, 24)
        Me.lblR.TabIndex = 83
        Me.lblR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblG
        '
        Me.lblG.BackColor = System.Drawing.Color.Green
        Me.lblG.Location = New System.Drawing.Point(208, 10)
        Me.lblG.Margin = New System.Windows.Forms.Padding(4)
        Me.lblG.Name = "lblG"
        Me.lblG.ReadOnly = True
        Me.lblG.Size = New System.Drawing.Size(69, 24)
        Me.lblG.TabIndex = 84
        Me.lblG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(293, 10)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 24)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(145, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 24)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "G"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 10)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 24)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "R"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelColore
        '
        Me.PanelColore.Controls.Add(Me.SimC)
        Me.PanelColore.Controls.Add(Me.lblFC)
        Me.PanelColore.Location = New System.Drawing.Point(15, 115)
        Me.PanelColore.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelColore.Name = "PanelColore"
        Me.PanelColore.Size = New System.Drawing.Size(438, 268)
        Me.PanelColore.TabIndex = 11
        '
        'SimC
        '
        Me.SimC.Image = My.Resources.Resources.W95MBX03
        Me.SimC.Location = New System.Drawing.Point(21, 19)
        Me.SimC.Margin = New System.Windows.Forms.Padding(4)
        Me.SimC.Name = "SimC"
        Me.SimC.Size = New System.Drawing.Size(28, 30)
        Me.SimC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimC.TabIndex = 74
        Me.SimC.TabStop = False
        Me.SimC.Visible = False
        '
        'lblFC
        '
        Me.lblFC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFC.Location = New System.Drawing.Point(56, 19)
        Me.lblFC.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFC.Name = "lblFC"
        Me.lblFC.Size = New System.Drawing.Size(242, 30)
        Me.lblFC.TabIndex = 75
        Me.lblFC.Text = "Colour reproduced simulated"
        Me.lblFC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFC.Visible = False
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(405, 391)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 19
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frmRGB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(470, 448)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.PanelColore)
        Me.Controls.Add(Me.GBValori)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmRGB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RGB"
        Me.GBValori.ResumeLayout(False)
        Me.PRGB.ResumeLayout(False)
        Me.PRGB.PerformLayout()
        Me.PanelColore.ResumeLayout(False)
        CType(Me.SimC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBValori As System.Windows.Forms.GroupBox
    Friend WithEvents PanelColore As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PRGB As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents apice1 As System.Windows.Forms.Label
    Friend WithEvents SimC As System.Windows.Forms.PictureBox
    Friend WithEvents lblFC As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblR As System.Windows.Forms.TextBox
    Friend WithEvents lblG As System.Windows.Forms.TextBox
    Friend WithEvents lblB As System.Windows.Forms.TextBox
End Class
