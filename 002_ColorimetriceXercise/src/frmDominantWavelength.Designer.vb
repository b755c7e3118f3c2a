<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDominantWavelength
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pendiceccx As System.Windows.Forms.Label
    Friend WithEvents pendiceny As System.Windows.Forms.Label
    Friend WithEvents PCVal As System.Windows.Forms.Panel
    Friend WithEvents pendiceccy As System.Windows.Forms.Label
    Friend WithEvents txtxC As System.Windows.Forms.TextBox
    Friend WithEvents txtyC As System.Windows.Forms.TextBox
    Friend WithEvents lblxcc As System.Windows.Forms.Label
    Friend WithEvents lblycc As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents CNVal As System.Windows.Forms.Panel
    Friend WithEvents txtxN As System.Windows.Forms.TextBox
    Friend WithEvents txtyN As System.Windows.Forms.TextBox
    Friend WithEvents lblxn As System.Windows.Forms.Label
    Friend WithEvents lblyn As System.Windows.Forms.Label
    Friend WithEvents pendicenx As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CNVal = New System.Windows.Forms.Panel()
        Me.pendicenx = New System.Windows.Forms.Label()
        Me.pendiceny = New System.Windows.Forms.Label()
        Me.txtxN = New System.Windows.Forms.TextBox()
        Me.txtyN = New System.Windows.Forms.TextBox()
        Me.lblxn = New System.Windows.Forms.Label()
        Me.lblyn = New System.Windows.Forms.Label()
        Me.PCVal = New System.Windows.Forms.Panel()
        Me.pendiceccy = New System.Windows.Forms.Label()
        Me.pendiceccx = New System.Windows.Forms.Label()
        Me.txtxC = New System.Windows.Forms.TextBox()
        Me.txtyC = New System.Windows.Forms.TextBox()
        Me.lblxcc = New System.Windows.Forms.Label()
        Me.lblycc = New System.Windows.Forms.Label()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.CNVal.SuspendLayout()
        Me.PCVal.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CNVal)
        Me.GroupBox1.Controls.Add(Me.PCVal)
        Me.GroupBox1.Controls.Add(Me.ButtonCalcola)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 286)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 60)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "VOS", "fund CIE 2°", "fund CIE 10°"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(6, 23)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(123, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 18)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Neutral stimulus chromaticity:"
        '
        'CNVal
        '
        Me.CNVal.Controls.Add(Me.pendicenx)
        Me.CNVal.Controls.Add(Me.pendiceny)
        Me.CNVal.Controls.Add(Me.txtxN)
        Me.CNVal.Controls.Add(Me.txtyN)
        Me.CNVal.Controls.Add(Me.lblxn)
        Me.CNVal.Controls.Add(Me.lblyn)
        Me.CNVal.Location = New System.Drawing.Point(4, 107)
        Me.CNVal.Name = "CNVal"
        Me.CNVal.Size = New System.Drawing.Size(252, 46)
        Me.CNVal.TabIndex = 27
        '
        'pendicenx
        '
        Me.pendicenx.AutoSize = True
        Me.pendicenx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendicenx.ForeColor = System.Drawing.Color.Black
        Me.pendicenx.Location = New System.Drawing.Point(14, 25)
        Me.pendicenx.Name = "pendicenx"
        Me.pendicenx.Size = New System.Drawing.Size(38, 9)
        Me.pendicenx.TabIndex = 65
        Me.pendicenx.Text = "SDO,10,n"
        Me.pendicenx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendiceny
        '
        Me.pendiceny.AutoSize = True
        Me.pendiceny.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceny.ForeColor = System.Drawing.Color.Black
        Me.pendiceny.Location = New System.Drawing.Point(143, 25)
        Me.pendiceny.Name = "pendiceny"
        Me.pendiceny.Size = New System.Drawing.Size(38, 9)
        Me.pendiceny.TabIndex = 64
        Me.pendiceny.Text = "SDO,10,n"
        Me.pendiceny.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtxN
        '
        Me.txtxN.Location = New System.Drawing.Point(52, 10)
        Me.txtxN.Name = "txtxN"
        Me.txtxN.Size = New System.Drawing.Size(69, 24)
        Me.txtxN.TabIndex = 43
        Me.txtxN.Text = "0.33"
        Me.txtxN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyN
        '
        Me.txtyN.Location = New System.Drawing.Point(180, 10)
        Me.txtyN.Name = "txtyN"
        Me.txtyN.Size = New System.Drawing.Size(69, 24)
        Me.txtyN.TabIndex = 44
        Me.txtyN.Text = "0.33"
        Me.txtyN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxn
        '
        Me.lblxn.AutoSize = True
        Me.lblxn.Location = New System.Drawing.Point(2, 13)
        Me.lblxn.Name = "lblxn"
        Me.lblxn.Size = New System.Drawing.Size(15, 18)
        Me.lblxn.TabIndex = 45
        Me.lblxn.Text = "x"
        Me.lblxn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyn
        '
        Me.lblyn.AutoSize = True
        Me.lblyn.Location = New System.Drawing.Point(132, 13)
        Me.lblyn.Name = "lblyn"
        Me.lblyn.Size = New System.Drawing.Size(15, 18)
        Me.lblyn.TabIndex = 46
        Me.lblyn.Text = "y"
        Me.lblyn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PCVal
        '
        Me.PCVal.Controls.Add(Me.pendiceccy)
        Me.PCVal.Controls.Add(Me.pendiceccx)
        Me.PCVal.Controls.Add(Me.txtxC)
        Me.PCVal.Controls.Add(Me.txtyC)
        Me.PCVal.Controls.Add(Me.lblxcc)
        Me.PCVal.Controls.Add(Me.lblycc)
        Me.PCVal.Location = New System.Drawing.Point(4, 180)
        Me.PCVal.Name = "PCVal"
        Me.PCVal.Size = New System.Drawing.Size(252, 44)
        Me.PCVal.TabIndex = 42
        '
        'pendiceccy
        '
        Me.pendiceccy.AutoSize = True
        Me.pendiceccy.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceccy.ForeColor = System.Drawing.Color.Black
        Me.pendiceccy.Location = New System.Drawing.Point(143, 25)
        Me.pendiceccy.Name = "pendiceccy"
        Me.pendiceccy.Size = New System.Drawing.Size(32, 9)
        Me.pendiceccy.TabIndex = 67
        Me.pendiceccy.Text = "SDO,10"
        Me.pendiceccy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendiceccy.Visible = False
        '
        'pendiceccx
        '
        Me.pendiceccx.AutoSize = True
        Me.pendiceccx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceccx.ForeColor = System.Drawing.Color.Black
        Me.pendiceccx.Location = New System.Drawing.Point(14, 25)
        Me.pendiceccx.Name = "pendiceccx"
        Me.pendiceccx.Size = New System.Drawing.Size(32, 9)
        Me.pendiceccx.TabIndex = 68
        Me.pendiceccx.Text = "SDO,10"
        Me.pendiceccx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendiceccx.Visible = False
        '
        'txtxC
        '
        Me.txtxC.Location = New System.Drawing.Point(52, 10)
        Me.txtxC.Name = "txtxC"
        Me.txtxC.Size = New System.Drawing.Size(69, 24)
        Me.txtxC.TabIndex = 43
        Me.txtxC.Text = "0.2"
        Me.txtxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyC
        '
        Me.txtyC.Location = New System.Drawing.Point(180, 10)
        Me.txtyC.Name = "txtyC"
        Me.txtyC.Size = New System.Drawing.Size(69, 24)
        Me.txtyC.TabIndex = 44
        Me.txtyC.Text = "0.3"
        Me.txtyC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxcc
        '
        Me.lblxcc.AutoSize = True
        Me.lblxcc.Location = New System.Drawing.Point(2, 12)
        Me.lblxcc.Name = "lblxcc"
        Me.lblxcc.Size = New System.Drawing.Size(15, 18)
        Me.lblxcc.TabIndex = 45
        Me.lblxcc.Text = "x"
        Me.lblxcc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblycc
        '
        Me.lblycc.AutoSize = True
        Me.lblycc.Location = New System.Drawing.Point(132, 12)
        Me.lblycc.Name = "lblycc"
        Me.lblycc.Size = New System.Drawing.Size(15, 18)
        Me.lblycc.TabIndex = 46
        Me.lblycc.Text = "y"
        Me.lblycc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Location = New System.Drawing.Point(102, 230)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(151, 48)
        Me.ButtonCalcola.TabIndex = 39
        Me.ButtonCalcola.Text = "Compute and show"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 18)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Colour sample chromaticity:"
        '
        'frmDominantWavelength
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(276, 310)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmDominantWavelength"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dominant wavelength and purity"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.CNVal.ResumeLayout(False)
        Me.CNVal.PerformLayout()
        Me.PCVal.ResumeLayout(False)
        Me.PCVal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox

End Class
