<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWTIndex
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
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblTW = New System.Windows.Forms.Label()
        Me.lblW = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GBValori.SuspendLayout()
        Me.PRGB.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBValori
        '
        Me.GBValori.Controls.Add(Me.PRGB)
        Me.GBValori.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBValori.Location = New System.Drawing.Point(13, 13)
        Me.GBValori.Margin = New System.Windows.Forms.Padding(4)
        Me.GBValori.Name = "GBValori"
        Me.GBValori.Padding = New System.Windows.Forms.Padding(4)
        Me.GBValori.Size = New System.Drawing.Size(306, 82)
        Me.GBValori.TabIndex = 5
        Me.GBValori.TabStop = False
        Me.GBValori.Text = "Whiteness and Tint Index "
        '
        'PRGB
        '
        Me.PRGB.BackColor = System.Drawing.SystemColors.Control
        Me.PRGB.Controls.Add(Me.pendice2)
        Me.PRGB.Controls.Add(Me.pendice1)
        Me.PRGB.Controls.Add(Me.Label2)
        Me.PRGB.Controls.Add(Me.Label1)
        Me.PRGB.Controls.Add(Me.lblTW)
        Me.PRGB.Controls.Add(Me.lblW)
        Me.PRGB.Location = New System.Drawing.Point(8, 22)
        Me.PRGB.Margin = New System.Windows.Forms.Padding(4)
        Me.PRGB.Name = "PRGB"
        Me.PRGB.Size = New System.Drawing.Size(290, 48)
        Me.PRGB.TabIndex = 77
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.BackColor = System.Drawing.Color.Transparent
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(187, 25)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(13, 9)
        Me.pendice2.TabIndex = 45
        Me.pendice2.Text = "W"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.BackColor = System.Drawing.Color.Transparent
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(29, 25)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(18, 9)
        Me.pendice1.TabIndex = 43
        Me.pendice1.Text = "F10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(171, 13)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 18)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "T"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 18)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "W"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTW
        '
        Me.lblTW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTW.Location = New System.Drawing.Point(208, 10)
        Me.lblTW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTW.Name = "lblTW"
        Me.lblTW.Size = New System.Drawing.Size(69, 24)
        Me.lblTW.TabIndex = 24
        Me.lblTW.Text = "0.00001"
        Me.lblTW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW
        '
        Me.lblW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblW.Location = New System.Drawing.Point(55, 10)
        Me.lblW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblW.Name = "lblW"
        Me.lblW.Size = New System.Drawing.Size(69, 24)
        Me.lblW.TabIndex = 23
        Me.lblW.Text = "0.00001"
        Me.lblW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(271, 103)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 19
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frmWTIndex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(332, 160)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GBValori)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmWTIndex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WTI"
        Me.GBValori.ResumeLayout(False)
        Me.PRGB.ResumeLayout(False)
        Me.PRGB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBValori As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents lblW As System.Windows.Forms.Label
    Friend WithEvents lblTW As System.Windows.Forms.Label
    Friend WithEvents PRGB As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
End Class
