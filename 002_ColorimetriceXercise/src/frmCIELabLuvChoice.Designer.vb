<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCIELabLuvChoice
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
        Me.ComboBoxPlane = New System.Windows.Forms.ComboBox()
        Me.RBLabst = New System.Windows.Forms.RadioButton()
        Me.RBLuvst = New System.Windows.Forms.RadioButton()
        Me.ButtonShow = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ComboBoxPlane
        '
        Me.ComboBoxPlane.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPlane.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPlane.FormattingEnabled = True
        Me.ComboBoxPlane.Items.AddRange(New Object() {"hue angle", "lightness"})
        Me.ComboBoxPlane.Location = New System.Drawing.Point(165, 38)
        Me.ComboBoxPlane.Name = "ComboBoxPlane"
        Me.ComboBoxPlane.Size = New System.Drawing.Size(126, 26)
        Me.ComboBoxPlane.TabIndex = 0
        '
        'RBLabst
        '
        Me.RBLabst.AutoSize = True
        Me.RBLabst.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLabst.Location = New System.Drawing.Point(10, 12)
        Me.RBLabst.Name = "RBLabst"
        Me.RBLabst.Size = New System.Drawing.Size(149, 22)
        Me.RBLabst.TabIndex = 1
        Me.RBLabst.TabStop = True
        Me.RBLabst.Text = "CIELAB (L*, a*, b*)"
        Me.RBLabst.UseVisualStyleBackColor = True
        Me.RBLabst.Visible = False
        '
        'RBLuvst
        '
        Me.RBLuvst.AutoSize = True
        Me.RBLuvst.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLuvst.Location = New System.Drawing.Point(10, 40)
        Me.RBLuvst.Name = "RBLuvst"
        Me.RBLuvst.Size = New System.Drawing.Size(149, 22)
        Me.RBLuvst.TabIndex = 2
        Me.RBLuvst.TabStop = True
        Me.RBLuvst.Text = "CIELUV (L*, u*, v*)"
        Me.RBLuvst.UseVisualStyleBackColor = True
        Me.RBLuvst.Visible = False
        '
        'ButtonShow
        '
        Me.ButtonShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShow.Location = New System.Drawing.Point(165, 70)
        Me.ButtonShow.Name = "ButtonShow"
        Me.ButtonShow.Size = New System.Drawing.Size(126, 40)
        Me.ButtonShow.TabIndex = 3
        Me.ButtonShow.Text = "Show"
        Me.ButtonShow.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(165, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 18)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Plane at constant:"
        '
        'frmCIELabLuvChoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(301, 123)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonShow)
        Me.Controls.Add(Me.RBLuvst)
        Me.Controls.Add(Me.RBLabst)
        Me.Controls.Add(Me.ComboBoxPlane)
        Me.DoubleBuffered = True
        Me.MaximizeBox = False
        Me.Name = "frmCIELabLuvChoice"
        Me.Text = "CIE choice"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBoxPlane As System.Windows.Forms.ComboBox
    Friend WithEvents RBLabst As System.Windows.Forms.RadioButton
    Friend WithEvents RBLuvst As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonShow As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
