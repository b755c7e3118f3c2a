Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCIESystems
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbObserver As System.Windows.Forms.ComboBox
    Friend WithEvents PBIlluminant As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PBColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonDataEnter As System.Windows.Forms.Button
    Friend WithEvents RBXYZ As System.Windows.Forms.RadioButton
    Friend WithEvents RBLabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLuvstar As System.Windows.Forms.RadioButton
    Friend WithEvents lblTv As System.Windows.Forms.Label
    Friend WithEvents lblSv As System.Windows.Forms.Label
    Friend WithEvents lblPv As System.Windows.Forms.Label
    Friend WithEvents txtSv As System.Windows.Forms.TextBox
    Friend WithEvents txtPv As System.Windows.Forms.TextBox
    Friend WithEvents txtTv As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOutput As System.Windows.Forms.Button
    Friend WithEvents RBxyY As System.Windows.Forms.RadioButton
    Friend WithEvents SimColore As System.Windows.Forms.PictureBox
    Friend WithEvents SimW As System.Windows.Forms.PictureBox
    Friend WithEvents RBLHabCabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLHuvCuv As System.Windows.Forms.RadioButton
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ButtonDrawIlluminant As System.Windows.Forms.Button
    Friend WithEvents ButtonShowIlluminant As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCIESystems))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbObserver = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtSv = New System.Windows.Forms.TextBox()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.RBLHuvCuv = New System.Windows.Forms.RadioButton()
        Me.ButtonOutput = New System.Windows.Forms.Button()
        Me.RBLHabCabstar = New System.Windows.Forms.RadioButton()
        Me.RBLuvstar = New System.Windows.Forms.RadioButton()
        Me.RBLabstar = New System.Windows.Forms.RadioButton()
        Me.RBxyY = New System.Windows.Forms.RadioButton()
        Me.RBXYZ = New System.Windows.Forms.RadioButton()
        Me.ButtonDataEnter = New System.Windows.Forms.Button()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.lblTv = New System.Windows.Forms.Label()
        Me.lblSv = New System.Windows.Forms.Label()
        Me.txtTv = New System.Windows.Forms.TextBox()
        Me.txtPv = New System.Windows.Forms.TextBox()
        Me.lblPv = New System.Windows.Forms.Label()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.PBIlluminant = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PBColor = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SimColore = New System.Windows.Forms.PictureBox()
        Me.SimW = New System.Windows.Forms.PictureBox()
        Me.ButtonDrawIlluminant = New System.Windows.Forms.Button()
        Me.ButtonShowIlluminant = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PBIlluminant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimColore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbObserver)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(169, 75)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'cmbObserver
        '
        Me.cmbObserver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbObserver.Items.AddRange(New Object() {"CIE '31", "CIE '64", "CIE SDO '31", "CIE SDO '64"})
        Me.cmbObserver.Location = New System.Drawing.Point(8, 29)
        Me.cmbObserver.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbObserver.Name = "cmbObserver"
        Me.cmbObserver.Size = New System.Drawing.Size(153, 30)
        Me.cmbObserver.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbIlluminant)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 98)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(169, 75)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(8, 29)
        Me.cmbIlluminant.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(153, 30)
        Me.cmbIlluminant.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSv)
        Me.GroupBox3.Controls.Add(Me.pendice1)
        Me.GroupBox3.Controls.Add(Me.RBLHuvCuv)
        Me.GroupBox3.Controls.Add(Me.ButtonOutput)
        Me.GroupBox3.Controls.Add(Me.RBLHabCabstar)
        Me.GroupBox3.Controls.Add(Me.RBLuvstar)
        Me.GroupBox3.Controls.Add(Me.RBLabstar)
        Me.GroupBox3.Controls.Add(Me.RBxyY)
        Me.GroupBox3.Controls.Add(Me.RBXYZ)
        Me.GroupBox3.Controls.Add(Me.ButtonDataEnter)
        Me.GroupBox3.Controls.Add(Me.pendice3)
        Me.GroupBox3.Controls.Add(Me.lblTv)
        Me.GroupBox3.Controls.Add(Me.lblSv)
        Me.GroupBox3.Controls.Add(Me.txtTv)
        Me.GroupBox3.Controls.Add(Me.txtPv)
        Me.GroupBox3.Controls.Add(Me.lblPv)
        Me.GroupBox3.Controls.Add(Me.pendice2)
        Me.GroupBox3.Location = New System.Drawing.Point(198, 9)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(495, 184)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'txtSv
        '
        Me.txtSv.Location = New System.Drawing.Point(229, 90)
        Me.txtSv.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSv.Name = "txtSv"
        Me.txtSv.Size = New System.Drawing.Size(85, 28)
        Me.txtSv.TabIndex = 1
        Me.txtSv.Text = "-20"
        Me.txtSv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(26, 108)
        Me.pendice1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(25, 13)
        Me.pendice1.TabIndex = 23
        Me.pendice1.Text = "F10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'RBLHuvCuv
        '
        Me.RBLHuvCuv.AutoSize = True
        Me.RBLHuvCuv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHuvCuv.Location = New System.Drawing.Point(164, 52)
        Me.RBLHuvCuv.Margin = New System.Windows.Forms.Padding(4)
        Me.RBLHuvCuv.Name = "RBLHuvCuv"
        Me.RBLHuvCuv.Size = New System.Drawing.Size(119, 28)
        Me.RBLHuvCuv.TabIndex = 38
        Me.RBLHuvCuv.Text = "L*huvCuv*"
        '
        'ButtonOutput
        '
        Me.ButtonOutput.Location = New System.Drawing.Point(261, 135)
        Me.ButtonOutput.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOutput.Name = "ButtonOutput"
        Me.ButtonOutput.Size = New System.Drawing.Size(205, 38)
        Me.ButtonOutput.TabIndex = 27
        Me.ButtonOutput.Text = "Output"
        '
        'RBLHabCabstar
        '
        Me.RBLHabCabstar.AutoSize = True
        Me.RBLHabCabstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHabCabstar.Location = New System.Drawing.Point(20, 52)
        Me.RBLHabCabstar.Margin = New System.Windows.Forms.Padding(4)
        Me.RBLHabCabstar.Name = "RBLHabCabstar"
        Me.RBLHabCabstar.Size = New System.Drawing.Size(121, 28)
        Me.RBLHabCabstar.TabIndex = 37
        Me.RBLHabCabstar.Text = "L*habCab*"
        '
        'RBLuvstar
        '
        Me.RBLuvstar.AutoSize = True
        Me.RBLuvstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLuvstar.Location = New System.Drawing.Point(256, 18)
        Me.RBLuvstar.Margin = New System.Windows.Forms.Padding(4)
        Me.RBLuvstar.Name = "RBLuvstar"
        Me.RBLuvstar.Size = New System.Drawing.Size(82, 28)
        Me.RBLuvstar.TabIndex = 36
        Me.RBLuvstar.Text = "L*u*v*"
        '
        'RBLabstar
        '
        Me.RBLabstar.AutoSize = True
        Me.RBLabstar.Checked = True
        Me.RBLabstar.Location = New System.Drawing.Point(164, 18)
        Me.RBLabstar.Margin = New System.Windows.Forms.Padding(4)
        Me.RBLabstar.Name = "RBLabstar"
        Me.RBLabstar.Size = New System.Drawing.Size(83, 28)
        Me.RBLabstar.TabIndex = 35
        Me.RBLabstar.TabStop = True
        Me.RBLabstar.Text = "L*a*b*"
        '
        'RBxyY
        '
        Me.RBxyY.AutoSize = True
        Me.RBxyY.Location = New System.Drawing.Point(95, 18)
        Me.RBxyY.Margin = New System.Windows.Forms.Padding(4)
        Me.RBxyY.Name = "RBxyY"
        Me.RBxyY.Size = New System.Drawing.Size(62, 28)
        Me.RBxyY.TabIndex = 34
        Me.RBxyY.Text = "xyY"
        '
        'RBXYZ
        '
        Me.RBXYZ.AutoSize = True
        Me.RBXYZ.Location = New System.Drawing.Point(20, 18)
        Me.RBXYZ.Margin = New System.Windows.Forms.Padding(4)
        Me.RBXYZ.Name = "RBXYZ"
        Me.RBXYZ.Size = New System.Drawing.Size(69, 28)
        Me.RBXYZ.TabIndex = 33
        Me.RBXYZ.Text = "XYZ"
        '
        'ButtonDataEnter
        '
        Me.ButtonDataEnter.Location = New System.Drawing.Point(25, 135)
        Me.ButtonDataEnter.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonDataEnter.Name = "ButtonDataEnter"
        Me.ButtonDataEnter.Size = New System.Drawing.Size(205, 38)
        Me.ButtonDataEnter.TabIndex = 32
        Me.ButtonDataEnter.Text = "Data enter"
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(371, 108)
        Me.pendice3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(25, 13)
        Me.pendice3.TabIndex = 25
        Me.pendice3.Text = "F10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'lblTv
        '
        Me.lblTv.AutoSize = True
        Me.lblTv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTv.Location = New System.Drawing.Point(334, 92)
        Me.lblTv.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTv.Name = "lblTv"
        Me.lblTv.Size = New System.Drawing.Size(48, 24)
        Me.lblTv.TabIndex = 8
        Me.lblTv.Text = "b*"
        Me.lblTv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSv
        '
        Me.lblSv.AutoSize = True
        Me.lblSv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSv.Location = New System.Drawing.Point(162, 94)
        Me.lblSv.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSv.Name = "lblSv"
        Me.lblSv.Size = New System.Drawing.Size(49, 24)
        Me.lblSv.TabIndex = 7
        Me.lblSv.Text = "a*"
        Me.lblSv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTv
        '
        Me.txtTv.Location = New System.Drawing.Point(398, 90)
        Me.txtTv.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTv.Name = "txtTv"
        Me.txtTv.Size = New System.Drawing.Size(85, 28)
        Me.txtTv.TabIndex = 2
        Me.txtTv.Text = "10"
        Me.txtTv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPv
        '
        Me.txtPv.Location = New System.Drawing.Point(52, 90)
        Me.txtPv.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPv.Name = "txtPv"
        Me.txtPv.Size = New System.Drawing.Size(85, 28)
        Me.txtPv.TabIndex = 0
        Me.txtPv.Text = "30"
        Me.txtPv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPv
        '
        Me.lblPv.AutoSize = True
        Me.lblPv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPv.Location = New System.Drawing.Point(8, 92)
        Me.lblPv.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPv.Name = "lblPv"
        Me.lblPv.Size = New System.Drawing.Size(27, 24)
        Me.lblPv.TabIndex = 6
        Me.lblPv.Text = "L*"
        Me.lblPv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(202, 108)
        Me.pendice2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(25, 13)
        Me.pendice2.TabIndex = 24
        Me.pendice2.Text = "F10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'PBIlluminant
        '
        Me.PBIlluminant.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBIlluminant.Location = New System.Drawing.Point(289, 244)
        Me.PBIlluminant.Margin = New System.Windows.Forms.Padding(4)
        Me.PBIlluminant.Name = "PBIlluminant"
        Me.PBIlluminant.Size = New System.Drawing.Size(258, 178)
        Me.PBIlluminant.TabIndex = 4
        Me.PBIlluminant.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(285, 216)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(271, 24)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Y=100%, illuminant chromaticity"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBColor
        '
        Me.PBColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBColor.Location = New System.Drawing.Point(22, 244)
        Me.PBColor.Margin = New System.Windows.Forms.Padding(4)
        Me.PBColor.Name = "PBColor"
        Me.PBColor.Size = New System.Drawing.Size(258, 179)
        Me.PBColor.TabIndex = 10
        Me.PBColor.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 214)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(178, 24)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Colour reproduction"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SimColore
        '
        Me.SimColore.Image = CType(resources.GetObject("SimColore.Image"), System.Drawing.Image)
        Me.SimColore.Location = New System.Drawing.Point(32, 250)
        Me.SimColore.Margin = New System.Windows.Forms.Padding(4)
        Me.SimColore.Name = "SimColore"
        Me.SimColore.Size = New System.Drawing.Size(28, 26)
        Me.SimColore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimColore.TabIndex = 70
        Me.SimColore.TabStop = False
        Me.SimColore.Visible = False
        '
        'SimW
        '
        Me.SimW.Image = CType(resources.GetObject("SimW.Image"), System.Drawing.Image)
        Me.SimW.Location = New System.Drawing.Point(299, 251)
        Me.SimW.Margin = New System.Windows.Forms.Padding(4)
        Me.SimW.Name = "SimW"
        Me.SimW.Size = New System.Drawing.Size(28, 26)
        Me.SimW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimW.TabIndex = 73
        Me.SimW.TabStop = False
        Me.SimW.Visible = False
        '
        'ButtonDrawIlluminant
        '
        Me.ButtonDrawIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawIlluminant.Location = New System.Drawing.Point(572, 290)
        Me.ButtonDrawIlluminant.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonDrawIlluminant.Name = "ButtonDrawIlluminant"
        Me.ButtonDrawIlluminant.Size = New System.Drawing.Size(120, 62)
        Me.ButtonDrawIlluminant.TabIndex = 130
        Me.ButtonDrawIlluminant.Text = "Draw illuminant spectra"
        Me.ButtonDrawIlluminant.Visible = False
        '
        'ButtonShowIlluminant
        '
        Me.ButtonShowIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowIlluminant.Location = New System.Drawing.Point(572, 360)
        Me.ButtonShowIlluminant.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonShowIlluminant.Name = "ButtonShowIlluminant"
        Me.ButtonShowIlluminant.Size = New System.Drawing.Size(120, 62)
        Me.ButtonShowIlluminant.TabIndex = 129
        Me.ButtonShowIlluminant.Text = "Show illuminant spectra"
        '
        'frmCIESystems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(708, 438)
        Me.Controls.Add(Me.ButtonDrawIlluminant)
        Me.Controls.Add(Me.ButtonShowIlluminant)
        Me.Controls.Add(Me.SimW)
        Me.Controls.Add(Me.SimColore)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PBColor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PBIlluminant)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmCIESystems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CIE systems"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PBIlluminant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimColore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
