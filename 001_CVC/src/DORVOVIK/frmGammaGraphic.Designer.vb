Imports CVC
Imports Microsoft.VisualBasic.ApplicationServices
Namespace Global.DORVOVIK
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGammaGraphic
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelGamma As System.Windows.Forms.Label
    Friend WithEvents LabelGain As System.Windows.Forms.Label
    Friend WithEvents LabelOffset As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelGamma = New System.Windows.Forms.Label
        Me.LabelGain = New System.Windows.Forms.Label
        Me.LabelOffset = New System.Windows.Forms.Label
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.PBGrafico = New System.Windows.Forms.PictureBox
        Me.GBValori = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelGrigio = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBValori.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Gamma"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Gain"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(6, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Offset"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelGamma
        '
        Me.LabelGamma.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelGamma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGamma.Location = New System.Drawing.Point(81, 20)
        Me.LabelGamma.Name = "LabelGamma"
        Me.LabelGamma.Size = New System.Drawing.Size(69, 20)
        Me.LabelGamma.TabIndex = 4
        Me.LabelGamma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGain
        '
        Me.LabelGain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelGain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGain.Location = New System.Drawing.Point(81, 50)
        Me.LabelGain.Name = "LabelGain"
        Me.LabelGain.Size = New System.Drawing.Size(69, 20)
        Me.LabelGain.TabIndex = 5
        Me.LabelGain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelOffset
        '
        Me.LabelOffset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOffset.Location = New System.Drawing.Point(81, 80)
        Me.LabelOffset.Name = "LabelOffset"
        Me.LabelOffset.Size = New System.Drawing.Size(69, 20)
        Me.LabelOffset.TabIndex = 6
        Me.LabelOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(506, 484)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 7
        Me.ButtonOK.Text = "←"
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.Gold
        Me.ButtonSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSave.Location = New System.Drawing.Point(491, 16)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(60, 24)
        Me.ButtonSave.TabIndex = 98
        Me.ButtonSave.Text = "SAVE"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'PBGrafico
        '
        Me.PBGrafico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBGrafico.Location = New System.Drawing.Point(10, 12)
        Me.PBGrafico.Name = "PBGrafico"
        Me.PBGrafico.Size = New System.Drawing.Size(544, 403)
        Me.PBGrafico.TabIndex = 99
        Me.PBGrafico.TabStop = False
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.Label1)
        Me.GBValori.Controls.Add(Me.Label2)
        Me.GBValori.Controls.Add(Me.LabelGamma)
        Me.GBValori.Controls.Add(Me.Label3)
        Me.GBValori.Controls.Add(Me.LabelOffset)
        Me.GBValori.Controls.Add(Me.LabelGain)
        Me.GBValori.Location = New System.Drawing.Point(10, 421)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Size = New System.Drawing.Size(164, 111)
        Me.GBValori.TabIndex = 100
        Me.GBValori.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelGrigio)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox2.Location = New System.Drawing.Point(180, 462)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 70)
        Me.GroupBox2.TabIndex = 101
        Me.GroupBox2.TabStop = False
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(141, 21)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(16, 18)
        Me.LabelGrigio.TabIndex = 110
        Me.LabelGrigio.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 18)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(9, 45)
        Me.ScrollBarGrigio.Maximum = 255
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(308, 16)
        Me.ScrollBarGrigio.TabIndex = 25
        '
        'frmGammaGraphic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(566, 544)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GBValori)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.PBGrafico)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmGammaGraphic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gamma graphic"
        CType(Me.PBGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBValori.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PBGrafico As System.Windows.Forms.PictureBox
    Friend WithEvents GBValori As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
End Class
End Namespace
