<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowMatrix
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtXR = New System.Windows.Forms.TextBox()
        Me.txtYR = New System.Windows.Forms.TextBox()
        Me.txtZR = New System.Windows.Forms.TextBox()
        Me.txtZG = New System.Windows.Forms.TextBox()
        Me.txtYG = New System.Windows.Forms.TextBox()
        Me.txtXG = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtZB = New System.Windows.Forms.TextBox()
        Me.txtYB = New System.Windows.Forms.TextBox()
        Me.txtXB = New System.Windows.Forms.TextBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtXR
        '
        Me.txtXR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXR.Location = New System.Drawing.Point(93, 20)
        Me.txtXR.Name = "txtXR"
        Me.txtXR.ReadOnly = True
        Me.txtXR.Size = New System.Drawing.Size(85, 24)
        Me.txtXR.TabIndex = 1
        Me.txtXR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYR
        '
        Me.txtYR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYR.Location = New System.Drawing.Point(93, 50)
        Me.txtYR.Name = "txtYR"
        Me.txtYR.ReadOnly = True
        Me.txtYR.Size = New System.Drawing.Size(85, 24)
        Me.txtYR.TabIndex = 2
        Me.txtYR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZR
        '
        Me.txtZR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZR.Location = New System.Drawing.Point(93, 80)
        Me.txtZR.Name = "txtZR"
        Me.txtZR.ReadOnly = True
        Me.txtZR.Size = New System.Drawing.Size(85, 24)
        Me.txtZR.TabIndex = 3
        Me.txtZR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZG
        '
        Me.txtZG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZG.Location = New System.Drawing.Point(183, 80)
        Me.txtZG.Name = "txtZG"
        Me.txtZG.ReadOnly = True
        Me.txtZG.Size = New System.Drawing.Size(86, 24)
        Me.txtZG.TabIndex = 11
        Me.txtZG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYG
        '
        Me.txtYG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYG.Location = New System.Drawing.Point(183, 50)
        Me.txtYG.Name = "txtYG"
        Me.txtYG.ReadOnly = True
        Me.txtYG.Size = New System.Drawing.Size(86, 24)
        Me.txtYG.TabIndex = 10
        Me.txtYG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXG
        '
        Me.txtXG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXG.Location = New System.Drawing.Point(183, 20)
        Me.txtXG.Name = "txtXG"
        Me.txtXG.ReadOnly = True
        Me.txtXG.Size = New System.Drawing.Size(86, 24)
        Me.txtXG.TabIndex = 9
        Me.txtXG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(402, 186)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 30
        Me.ButtonOK.TabStop = False
        Me.ButtonOK.Text = "←"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtZB)
        Me.GroupBox1.Controls.Add(Me.txtYB)
        Me.GroupBox1.Controls.Add(Me.txtXB)
        Me.GroupBox1.Controls.Add(Me.txtZG)
        Me.GroupBox1.Controls.Add(Me.txtYG)
        Me.GroupBox1.Controls.Add(Me.txtXG)
        Me.GroupBox1.Controls.Add(Me.txtXR)
        Me.GroupBox1.Controls.Add(Me.txtYR)
        Me.GroupBox1.Controls.Add(Me.txtZR)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 116)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(45, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 24)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(379, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 33)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "x"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(366, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 90)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "|||"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(393, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 90)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "|X|" & Global.Microsoft.VisualBasic.ChrW(13) & "|Y|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|Z|"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(73, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 90)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "|||"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 91)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "|R|   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|G|   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|B|"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtZB
        '
        Me.txtZB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZB.Location = New System.Drawing.Point(274, 80)
        Me.txtZB.Name = "txtZB"
        Me.txtZB.ReadOnly = True
        Me.txtZB.Size = New System.Drawing.Size(86, 24)
        Me.txtZB.TabIndex = 47
        Me.txtZB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYB
        '
        Me.txtYB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYB.Location = New System.Drawing.Point(274, 50)
        Me.txtYB.Name = "txtYB"
        Me.txtYB.ReadOnly = True
        Me.txtYB.Size = New System.Drawing.Size(86, 24)
        Me.txtYB.TabIndex = 46
        Me.txtYB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXB
        '
        Me.txtXB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXB.Location = New System.Drawing.Point(274, 20)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.ReadOnly = True
        Me.txtXB.Size = New System.Drawing.Size(86, 24)
        Me.txtXB.TabIndex = 45
        Me.txtXB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.Red
        Me.lblNote.Location = New System.Drawing.Point(21, 99)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(357, 33)
        Me.lblNote.TabIndex = 74
        Me.lblNote.Text = "Using sRGB monitor you can't see the difference of the observer"
        Me.lblNote.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 50)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64", "VOS", "fund CIE", "fund CIE 10°"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(5, 19)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(117, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'frmShowMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(470, 248)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblNote)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmShowMatrix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matrix for conversion"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtXR As System.Windows.Forms.TextBox
    Friend WithEvents txtYR As System.Windows.Forms.TextBox
    Friend WithEvents txtYG As System.Windows.Forms.TextBox
    Friend WithEvents txtXG As System.Windows.Forms.TextBox
    Friend WithEvents txtZR As System.Windows.Forms.TextBox
    Friend WithEvents txtZG As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents txtZB As System.Windows.Forms.TextBox
    Friend WithEvents txtYB As System.Windows.Forms.TextBox
    Friend WithEvents txtXB As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
