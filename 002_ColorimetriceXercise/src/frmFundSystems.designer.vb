<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFundSystems
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PBIlluminant As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PBColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButtonDataEnter As System.Windows.Forms.Button
    Friend WithEvents ButtonOutput As System.Windows.Forms.Button
    Friend WithEvents SimColore As System.Windows.Forms.PictureBox
    Friend WithEvents SimW As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFundSystems))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtTv = New System.Windows.Forms.TextBox()
        Me.txtSv = New System.Windows.Forms.TextBox()
        Me.txtPv = New System.Windows.Forms.TextBox()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.ButtonOutput = New System.Windows.Forms.Button()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.RBlsY = New System.Windows.Forms.RadioButton()
        Me.RBLMS = New System.Windows.Forms.RadioButton()
        Me.RBxyY = New System.Windows.Forms.RadioButton()
        Me.RBXYZ = New System.Windows.Forms.RadioButton()
        Me.lblTv = New System.Windows.Forms.Label()
        Me.lblSv = New System.Windows.Forms.Label()
        Me.lblPv = New System.Windows.Forms.Label()
        Me.ButtonDataEnter = New System.Windows.Forms.Button()
        Me.PBIlluminant = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PBColor = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SimColore = New System.Windows.Forms.PictureBox()
        Me.SimW = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbObserver = New System.Windows.Forms.ComboBox()
        Me.ButtonColore = New System.Windows.Forms.Button()
        Me.ButtonDrawIlluminant = New System.Windows.Forms.Button()
        Me.ButtonShowIlluminant = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PBIlluminant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimColore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtTv)
        Me.GroupBox3.Controls.Add(Me.txtSv)
        Me.GroupBox3.Controls.Add(Me.txtPv)
        Me.GroupBox3.Controls.Add(Me.pendice3)
        Me.GroupBox3.Controls.Add(Me.ButtonOutput)
        Me.GroupBox3.Controls.Add(Me.pendice2)
        Me.GroupBox3.Controls.Add(Me.pendice1)
        Me.GroupBox3.Controls.Add(Me.RBlsY)
        Me.GroupBox3.Controls.Add(Me.RBLMS)
        Me.GroupBox3.Controls.Add(Me.RBxyY)
        Me.GroupBox3.Controls.Add(Me.RBXYZ)
        Me.GroupBox3.Controls.Add(Me.lblTv)
        Me.GroupBox3.Controls.Add(Me.lblSv)
        Me.GroupBox3.Controls.Add(Me.lblPv)
        Me.GroupBox3.Controls.Add(Me.ButtonDataEnter)
        Me.GroupBox3.Location = New System.Drawing.Point(198, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(509, 181)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'txtTv
        '
        Me.txtTv.Location = New System.Drawing.Point(378, 74)
        Me.txtTv.Name = "txtTv"
        Me.txtTv.Size = New System.Drawing.Size(84, 28)
        Me.txtTv.TabIndex = 39
        Me.txtTv.Text = "20"
        Me.txtTv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSv
        '
        Me.txtSv.Location = New System.Drawing.Point(222, 74)
        Me.txtSv.Name = "txtSv"
        Me.txtSv.Size = New System.Drawing.Size(84, 28)
        Me.txtSv.TabIndex = 38
        Me.txtSv.Text = "50"
        Me.txtSv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPv
        '
        Me.txtPv.Location = New System.Drawing.Point(66, 74)
        Me.txtPv.Name = "txtPv"
        Me.txtPv.Size = New System.Drawing.Size(84, 28)
        Me.txtPv.TabIndex = 37
        Me.txtPv.Text = "30"
        Me.txtPv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(348, 98)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(25, 13)
        Me.pendice3.TabIndex = 49
        Me.pendice3.Text = "F10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'ButtonOutput
        '
        Me.ButtonOutput.Location = New System.Drawing.Point(251, 131)
        Me.ButtonOutput.Name = "ButtonOutput"
        Me.ButtonOutput.Size = New System.Drawing.Size(211, 37)
        Me.ButtonOutput.TabIndex = 27
        Me.ButtonOutput.Text = "Output"
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(192, 98)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(25, 13)
        Me.pendice2.TabIndex = 48
        Me.pendice2.Text = "F10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(36, 98)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(25, 13)
        Me.pendice1.TabIndex = 47
        Me.pendice1.Text = "F10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'RBlsY
        '
        Me.RBlsY.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBlsY.Location = New System.Drawing.Point(384, 28)
        Me.RBlsY.Name = "RBlsY"
        Me.RBlsY.Size = New System.Drawing.Size(97, 31)
        Me.RBlsY.TabIndex = 46
        Me.RBlsY.Text = "lsY"
        '
        'RBLMS
        '
        Me.RBLMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLMS.Location = New System.Drawing.Point(265, 28)
        Me.RBLMS.Name = "RBLMS"
        Me.RBLMS.Size = New System.Drawing.Size(96, 31)
        Me.RBLMS.TabIndex = 45
        Me.RBLMS.Text = "LMS"
        '
        'RBxyY
        '
        Me.RBxyY.Location = New System.Drawing.Point(145, 28)
        Me.RBxyY.Name = "RBxyY"
        Me.RBxyY.Size = New System.Drawing.Size(95, 31)
        Me.RBxyY.TabIndex = 44
        Me.RBxyY.Text = "xyY"
        '
        'RBXYZ
        '
        Me.RBXYZ.Checked = True
        Me.RBXYZ.Location = New System.Drawing.Point(24, 28)
        Me.RBXYZ.Name = "RBXYZ"
        Me.RBXYZ.Size = New System.Drawing.Size(97, 31)
        Me.RBXYZ.TabIndex = 43
        Me.RBXYZ.TabStop = True
        Me.RBXYZ.Text = "XYZ"
        '
        'lblTv
        '
        Me.lblTv.AutoSize = True
        Me.lblTv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTv.Location = New System.Drawing.Point(333, 74)
        Me.lblTv.Name = "lblTv"
        Me.lblTv.Size = New System.Drawing.Size(22, 24)
        Me.lblTv.TabIndex = 42
        Me.lblTv.Text = "Z"
        Me.lblTv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSv
        '
        Me.lblSv.AutoSize = True
        Me.lblSv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSv.Location = New System.Drawing.Point(177, 74)
        Me.lblSv.Name = "lblSv"
        Me.lblSv.Size = New System.Drawing.Size(22, 24)
        Me.lblSv.TabIndex = 41
        Me.lblSv.Text = "Y"
        Me.lblSv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPv
        '
        Me.lblPv.AutoSize = True
        Me.lblPv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPv.Location = New System.Drawing.Point(21, 74)
        Me.lblPv.Name = "lblPv"
        Me.lblPv.Size = New System.Drawing.Size(24, 24)
        Me.lblPv.TabIndex = 40
        Me.lblPv.Text = "X"
        Me.lblPv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonDataEnter
        '
        Me.ButtonDataEnter.Location = New System.Drawing.Point(24, 131)
        Me.ButtonDataEnter.Name = "ButtonDataEnter"
        Me.ButtonDataEnter.Size = New System.Drawing.Size(211, 37)
        Me.ButtonDataEnter.TabIndex = 32
        Me.ButtonDataEnter.Text = "Data enter"
        '
        'PBIlluminant
        '
        Me.PBIlluminant.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBIlluminant.Location = New System.Drawing.Point(297, 240)
        Me.PBIlluminant.Name = "PBIlluminant"
        Me.PBIlluminant.Size = New System.Drawing.Size(266, 176)
        Me.PBIlluminant.TabIndex = 4
        Me.PBIlluminant.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(293, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(271, 24)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Y=100%, illuminant chromaticity"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBColor
        '
        Me.PBColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBColor.Location = New System.Drawing.Point(23, 240)
        Me.PBColor.Name = "PBColor"
        Me.PBColor.Size = New System.Drawing.Size(266, 176)
        Me.PBColor.TabIndex = 10
        Me.PBColor.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(178, 24)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Colour reproduction"
        '
        'SimColore
        '
        Me.SimColore.Image = CType(resources.GetObject("SimColore.Image"), System.Drawing.Image)
        Me.SimColore.Location = New System.Drawing.Point(35, 248)
        Me.SimColore.Name = "SimColore"
        Me.SimColore.Size = New System.Drawing.Size(33, 32)
        Me.SimColore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimColore.TabIndex = 70
        Me.SimColore.TabStop = False
        Me.SimColore.Visible = False
        '
        'SimW
        '
        Me.SimW.Image = CType(resources.GetObject("SimW.Image"), System.Drawing.Image)
        Me.SimW.Location = New System.Drawing.Point(309, 248)
        Me.SimW.Name = "SimW"
        Me.SimW.Size = New System.Drawing.Size(33, 32)
        Me.SimW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimW.TabIndex = 73
        Me.SimW.TabStop = False
        Me.SimW.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbIlluminant)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(175, 74)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(8, 28)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(158, 30)
        Me.cmbIlluminant.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbObserver)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(175, 74)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'cmbObserver
        '
        Me.cmbObserver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbObserver.Items.AddRange(New Object() {"VOS", "fund CIE 2°", "fund CIE 10°"})
        Me.cmbObserver.Location = New System.Drawing.Point(8, 28)
        Me.cmbObserver.Name = "cmbObserver"
        Me.cmbObserver.Size = New System.Drawing.Size(158, 30)
        Me.cmbObserver.TabIndex = 0
        '
        'ButtonColore
        '
        Me.ButtonColore.Location = New System.Drawing.Point(195, 106)
        Me.ButtonColore.Name = "ButtonColore"
        Me.ButtonColore.Size = New System.Drawing.Size(164, 30)
        Me.ButtonColore.TabIndex = 27
        Me.ButtonColore.Text = "Output"
        '
        'ButtonDrawIlluminant
        '
        Me.ButtonDrawIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDrawIlluminant.Location = New System.Drawing.Point(584, 285)
        Me.ButtonDrawIlluminant.Name = "ButtonDrawIlluminant"
        Me.ButtonDrawIlluminant.Size = New System.Drawing.Size(123, 62)
        Me.ButtonDrawIlluminant.TabIndex = 132
        Me.ButtonDrawIlluminant.Text = "Draw illuminant spectra"
        Me.ButtonDrawIlluminant.Visible = False
        '
        'ButtonShowIlluminant
        '
        Me.ButtonShowIlluminant.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowIlluminant.Location = New System.Drawing.Point(584, 355)
        Me.ButtonShowIlluminant.Name = "ButtonShowIlluminant"
        Me.ButtonShowIlluminant.Size = New System.Drawing.Size(123, 61)
        Me.ButtonShowIlluminant.TabIndex = 131
        Me.ButtonShowIlluminant.Text = "Show illuminant spectra"
        '
        'frmFundSystems
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 21)
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(722, 434)
        Me.Controls.Add(Me.ButtonDrawIlluminant)
        Me.Controls.Add(Me.ButtonShowIlluminant)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SimW)
        Me.Controls.Add(Me.SimColore)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PBColor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PBIlluminant)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1536, 1007)
        Me.Name = "frmFundSystems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fundamental systems"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PBIlluminant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimColore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RBlsY As System.Windows.Forms.RadioButton
    Friend WithEvents RBLMS As System.Windows.Forms.RadioButton
    Friend WithEvents RBxyY As System.Windows.Forms.RadioButton
    Friend WithEvents RBXYZ As System.Windows.Forms.RadioButton
    Friend WithEvents lblTv As System.Windows.Forms.Label
    Friend WithEvents lblSv As System.Windows.Forms.Label
    Friend WithEvents lblPv As System.Windows.Forms.Label
    Friend WithEvents txtTv As System.Windows.Forms.TextBox
    Friend WithEvents txtSv As System.Windows.Forms.TextBox
    Friend WithEvents txtPv As System.Windows.Forms.TextBox
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbObserver As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonColore As System.Windows.Forms.Button
    Friend WithEvents ButtonDrawIlluminant As System.Windows.Forms.Button
    Friend WithEvents ButtonShowIlluminant As System.Windows.Forms.Button
End Class
