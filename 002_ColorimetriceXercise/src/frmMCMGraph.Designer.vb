<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMCMGraph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonSaveABC = New System.Windows.Forms.Button()
        Me.ButtonSaveCD = New System.Windows.Forms.Button()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbly = New System.Windows.Forms.Label()
        Me.lblx = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PBRGB = New System.Windows.Forms.PictureBox()
        Me.PBCD = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RBWhite = New System.Windows.Forms.RadioButton()
        Me.RBBlack = New System.Windows.Forms.RadioButton()
        CType(Me.PBRGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBCD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(784, 392)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 122
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonSaveABC
        '
        Me.ButtonSaveABC.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveABC.Location = New System.Drawing.Point(760, 14)
        Me.ButtonSaveABC.Name = "ButtonSaveABC"
        Me.ButtonSaveABC.Size = New System.Drawing.Size(68, 25)
        Me.ButtonSaveABC.TabIndex = 119
        Me.ButtonSaveABC.Text = "SAVE"
        Me.ButtonSaveABC.UseVisualStyleBackColor = False
        '
        'ButtonSaveCD
        '
        Me.ButtonSaveCD.BackColor = System.Drawing.Color.Gold
        Me.ButtonSaveCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSaveCD.Location = New System.Drawing.Point(343, 14)
        Me.ButtonSaveCD.Name = "ButtonSaveCD"
        Me.ButtonSaveCD.Size = New System.Drawing.Size(68, 25)
        Me.ButtonSaveCD.TabIndex = 118
        Me.ButtonSaveCD.Text = "SAVE"
        Me.ButtonSaveCD.UseVisualStyleBackColor = False
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.White
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(354, 363)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(13, 9)
        Me.pendice2.TabIndex = 117
        Me.pendice2.Text = "10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.BackColor = System.Drawing.Color.White
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(41, 34)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(13, 9)
        Me.pendice1.TabIndex = 116
        Me.pendice1.Text = "10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(730, 285)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 18)
        Me.Label3.TabIndex = 114
        Me.Label3.Text = "a"
        '
        'lbly
        '
        Me.lbly.AutoSize = True
        Me.lbly.BackColor = System.Drawing.Color.White
        Me.lbly.Location = New System.Drawing.Point(31, 22)
        Me.lbly.Name = "lbly"
        Me.lbly.Size = New System.Drawing.Size(15, 18)
        Me.lbly.TabIndex = 113
        Me.lbly.Text = "y"
        '
        'lblx
        '
        Me.lblx.AutoSize = True
        Me.lblx.BackColor = System.Drawing.Color.White
        Me.lblx.Location = New System.Drawing.Point(344, 350)
        Me.lblx.Name = "lblx"
        Me.lblx.Size = New System.Drawing.Size(15, 18)
        Me.lblx.TabIndex = 112
        Me.lblx.Text = "x"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(511, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 18)
        Me.Label4.TabIndex = 115
        Me.Label4.Text = "b"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text files |*.txt"
        '
        'PBRGB
        '
        Me.PBRGB.BackColor = System.Drawing.Color.White
        Me.PBRGB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBRGB.Location = New System.Drawing.Point(430, 10)
        Me.PBRGB.Name = "PBRGB"
        Me.PBRGB.Size = New System.Drawing.Size(402, 372)
        Me.PBRGB.TabIndex = 107
        Me.PBRGB.TabStop = False
        '
        'PBCD
        '
        Me.PBCD.BackColor = System.Drawing.Color.White
        Me.PBCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBCD.Location = New System.Drawing.Point(13, 10)
        Me.PBCD.Name = "PBCD"
        Me.PBCD.Size = New System.Drawing.Size(402, 372)
        Me.PBCD.TabIndex = 106
        Me.PBCD.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBWhite)
        Me.GroupBox3.Controls.Add(Me.RBBlack)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 388)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(178, 52)
        Me.GroupBox3.TabIndex = 123
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Background"
        Me.GroupBox3.Visible = False
        '
        'RBWhite
        '
        Me.RBWhite.AutoSize = True
        Me.RBWhite.Location = New System.Drawing.Point(98, 21)
        Me.RBWhite.Name = "RBWhite"
        Me.RBWhite.Size = New System.Drawing.Size(64, 22)
        Me.RBWhite.TabIndex = 6
        Me.RBWhite.Text = "White"
        '
        'RBBlack
        '
        Me.RBBlack.AutoSize = True
        Me.RBBlack.Checked = True
        Me.RBBlack.Location = New System.Drawing.Point(11, 21)
        Me.RBBlack.Name = "RBBlack"
        Me.RBBlack.Size = New System.Drawing.Size(63, 22)
        Me.RBBlack.TabIndex = 5
        Me.RBBlack.TabStop = True
        Me.RBBlack.Text = "Black"
        '
        'frmMCMGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 448)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pendice1)
        Me.Controls.Add(Me.lbly)
        Me.Controls.Add(Me.pendice2)
        Me.Controls.Add(Me.lblx)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonSaveABC)
        Me.Controls.Add(Me.ButtonSaveCD)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PBRGB)
        Me.Controls.Add(Me.PBCD)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmMCMGraph"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chromaticity diagrams"
        CType(Me.PBRGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBCD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveABC As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveCD As System.Windows.Forms.Button
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbly As System.Windows.Forms.Label
    Friend WithEvents lblx As System.Windows.Forms.Label
    Friend WithEvents PBCD As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBRGB As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RBWhite As System.Windows.Forms.RadioButton
    Friend WithEvents RBBlack As System.Windows.Forms.RadioButton
End Class
