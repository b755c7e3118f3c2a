<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRGBSystems
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBoxColore As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents RBXYZ As System.Windows.Forms.RadioButton
    Friend WithEvents RBLabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLuvstar As System.Windows.Forms.RadioButton
    Friend WithEvents lblTv As System.Windows.Forms.Label
    Friend WithEvents lblSv As System.Windows.Forms.Label
    Friend WithEvents lblPv As System.Windows.Forms.Label
    Friend WithEvents txtSv As System.Windows.Forms.TextBox
    Friend WithEvents txtPv As System.Windows.Forms.TextBox
    Friend WithEvents txtTv As System.Windows.Forms.TextBox
    Friend WithEvents ButtonColore As System.Windows.Forms.Button
    Friend WithEvents RBxyY As System.Windows.Forms.RadioButton
    Friend WithEvents SimColore As System.Windows.Forms.PictureBox
    Friend WithEvents RBLHabCabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLHuvCuv As System.Windows.Forms.RadioButton
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata tramite l'utilizzo di Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbIlluminant = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RBLHuvCuv = New System.Windows.Forms.RadioButton
        Me.RBLHabCabstar = New System.Windows.Forms.RadioButton
        Me.RBLuvstar = New System.Windows.Forms.RadioButton
        Me.RBLabstar = New System.Windows.Forms.RadioButton
        Me.RBxyY = New System.Windows.Forms.RadioButton
        Me.RBXYZ = New System.Windows.Forms.RadioButton
        Me.ButtonCalcola = New System.Windows.Forms.Button
        Me.pendice3 = New System.Windows.Forms.Label
        Me.pendice2 = New System.Windows.Forms.Label
        Me.lblTv = New System.Windows.Forms.Label
        Me.lblSv = New System.Windows.Forms.Label
        Me.lblPv = New System.Windows.Forms.Label
        Me.txtTv = New System.Windows.Forms.TextBox
        Me.txtSv = New System.Windows.Forms.TextBox
        Me.txtPv = New System.Windows.Forms.TextBox
        Me.pendice1 = New System.Windows.Forms.Label
        Me.PictureBoxColore = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ButtonColore = New System.Windows.Forms.Button
        Me.SimColore = New System.Windows.Forms.PictureBox
        Me.ListViewRGB = New System.Windows.Forms.ListView
        Me.ColumnMonitor = New System.Windows.Forms.ColumnHeader
        Me.ColumnValore = New System.Windows.Forms.ColumnHeader
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBoxColore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimColore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 49)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(16, 21)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(96, 23)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbIlluminant)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 49)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Illuminant"
        '
        'cmbIlluminant
        '
        Me.cmbIlluminant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIlluminant.Location = New System.Drawing.Point(16, 21)
        Me.cmbIlluminant.MaxDropDownItems = 5
        Me.cmbIlluminant.Name = "cmbIlluminant"
        Me.cmbIlluminant.Size = New System.Drawing.Size(96, 23)
        Me.cmbIlluminant.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RBLHuvCuv)
        Me.GroupBox3.Controls.Add(Me.RBLHabCabstar)
        Me.GroupBox3.Controls.Add(Me.RBLuvstar)
        Me.GroupBox3.Controls.Add(Me.RBLabstar)
        Me.GroupBox3.Controls.Add(Me.RBxyY)
        Me.GroupBox3.Controls.Add(Me.RBXYZ)
        Me.GroupBox3.Controls.Add(Me.ButtonCalcola)
        Me.GroupBox3.Controls.Add(Me.pendice3)
        Me.GroupBox3.Controls.Add(Me.pendice2)
        Me.GroupBox3.Controls.Add(Me.lblTv)
        Me.GroupBox3.Controls.Add(Me.lblSv)
        Me.GroupBox3.Controls.Add(Me.lblPv)
        Me.GroupBox3.Controls.Add(Me.txtTv)
        Me.GroupBox3.Controls.Add(Me.txtSv)
        Me.GroupBox3.Controls.Add(Me.txtPv)
        Me.GroupBox3.Controls.Add(Me.pendice1)
        Me.GroupBox3.Location = New System.Drawing.Point(168, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 142)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'RBLHuvCuv
        '
        Me.RBLHuvCuv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHuvCuv.Location = New System.Drawing.Point(120, 40)
        Me.RBLHuvCuv.Name = "RBLHuvCuv"
        Me.RBLHuvCuv.Size = New System.Drawing.Size(96, 21)
        Me.RBLHuvCuv.TabIndex = 38
        Me.RBLHuvCuv.Text = "L*huvCuv*"
        '
        'RBLHabCabstar
        '
        Me.RBLHabCabstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHabCabstar.Location = New System.Drawing.Point(16, 40)
        Me.RBLHabCabstar.Name = "RBLHabCabstar"
        Me.RBLHabCabstar.Size = New System.Drawing.Size(96, 21)
        Me.RBLHabCabstar.TabIndex = 37
        Me.RBLHabCabstar.Text = "L*habCab*"
        '
        'RBLuvstar
        '
        Me.RBLuvstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLuvstar.Location = New System.Drawing.Point(224, 14)
        Me.RBLuvstar.Name = "RBLuvstar"
        Me.RBLuvstar.Size = New System.Drawing.Size(64, 21)
        Me.RBLuvstar.TabIndex = 36
        Me.RBLuvstar.Text = "L*u*v*"
        '
        'RBLabstar
        '
        Me.RBLabstar.Checked = True
        Me.RBLabstar.Location = New System.Drawing.Point(152, 14)
        Me.RBLabstar.Name = "RBLabstar"
        Me.RBLabstar.Size = New System.Drawing.Size(64, 21)
        Me.RBLabstar.TabIndex = 35
        Me.RBLabstar.TabStop = True
        Me.RBLabstar.Text = "L*a*b*"
        '
        'RBxyY
        '
        Me.RBxyY.Location = New System.Drawing.Point(80, 14)
        Me.RBxyY.Name = "RBxyY"
        Me.RBxyY.Size = New System.Drawing.Size(64, 21)
        Me.RBxyY.TabIndex = 34
        Me.RBxyY.Text = "xyY"
        '
        'RBXYZ
        '
        Me.RBXYZ.Location = New System.Drawing.Point(16, 14)
        Me.RBXYZ.Name = "RBXYZ"
        Me.RBXYZ.Size = New System.Drawing.Size(56, 21)
        Me.RBXYZ.TabIndex = 33
        Me.RBXYZ.Text = "XYZ"
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Location = New System.Drawing.Point(16, 108)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(304, 28)
        Me.ButtonCalcola.TabIndex = 32
        Me.ButtonCalcola.Text = "Data enter"
        '
        'pendice3
        '
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(248, 85)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(16, 9)
        Me.pendice3.TabIndex = 25
        Me.pendice3.Text = "10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'pendice2
        '
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(136, 85)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(16, 9)
        Me.pendice2.TabIndex = 24
        Me.pendice2.Text = "10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'lblTv
        '
        Me.lblTv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTv.Location = New System.Drawing.Point(216, 71)
        Me.lblTv.Name = "lblTv"
        Me.lblTv.Size = New System.Drawing.Size(40, 14)
        Me.lblTv.TabIndex = 8
        Me.lblTv.Text = "b *"
        Me.lblTv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSv
        '
        Me.lblSv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSv.Location = New System.Drawing.Point(104, 71)
        Me.lblSv.Name = "lblSv"
        Me.lblSv.Size = New System.Drawing.Size(40, 14)
        Me.lblSv.TabIndex = 7
        Me.lblSv.Text = "a *"
        Me.lblSv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPv
        '
        Me.lblPv.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPv.Location = New System.Drawing.Point(8, 71)
        Me.lblPv.Name = "lblPv"
        Me.lblPv.Size = New System.Drawing.Size(24, 14)
        Me.lblPv.TabIndex = 6
        Me.lblPv.Text = "L *"
        Me.lblPv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTv
        '
        Me.txtTv.Location = New System.Drawing.Point(264, 71)
        Me.txtTv.Name = "txtTv"
        Me.txtTv.Size = New System.Drawing.Size(56, 21)
        Me.txtTv.TabIndex = 2
        Me.txtTv.Text = "10"
        Me.txtTv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSv
        '
        Me.txtSv.Location = New System.Drawing.Point(152, 71)
        Me.txtSv.Name = "txtSv"
        Me.txtSv.Size = New System.Drawing.Size(56, 21)
        Me.txtSv.TabIndex = 1
        Me.txtSv.Text = "-20"
        Me.txtSv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPv
        '
        Me.txtPv.Location = New System.Drawing.Point(40, 71)
        Me.txtPv.Name = "txtPv"
        Me.txtPv.Size = New System.Drawing.Size(56, 21)
        Me.txtPv.TabIndex = 0
        Me.txtPv.Text = "30"
        Me.txtPv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice1
        '
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(24, 85)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(16, 9)
        Me.pendice1.TabIndex = 23
        Me.pendice1.Text = "10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'PictureBoxColore
        '
        Me.PictureBoxColore.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxColore.Location = New System.Drawing.Point(528, 28)
        Me.PictureBoxColore.Name = "PictureBoxColore"
        Me.PictureBoxColore.Size = New System.Drawing.Size(207, 84)
        Me.PictureBoxColore.TabIndex = 10
        Me.PictureBoxColore.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(528, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 14)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Color reproduction"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(17, 154)
        Me.ProgressBar1.Maximum = 80
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(945, 9)
        Me.ProgressBar1.TabIndex = 24
        Me.ProgressBar1.Visible = False
        '
        'ButtonColore
        '
        Me.ButtonColore.Location = New System.Drawing.Point(528, 119)
        Me.ButtonColore.Name = "ButtonColore"
        Me.ButtonColore.Size = New System.Drawing.Size(207, 30)
        Me.ButtonColore.TabIndex = 27
        Me.ButtonColore.Text = "Output"
        '
        'SimColore
        '
        Me.SimColore.Location = New System.Drawing.Point(536, 35)
        Me.SimColore.Name = "SimColore"
        Me.SimColore.Size = New System.Drawing.Size(22, 21)
        Me.SimColore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.SimColore.TabIndex = 70
        Me.SimColore.TabStop = False
        Me.SimColore.Visible = False
        '
        'ListViewRGB
        '
        Me.ListViewRGB.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnMonitor, Me.ColumnValore})
        Me.ListViewRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ListViewRGB.FullRowSelect = True
        Me.ListViewRGB.GridLines = True
        Me.ListViewRGB.Location = New System.Drawing.Point(16, 170)
        Me.ListViewRGB.Margin = New System.Windows.Forms.Padding(4)
        Me.ListViewRGB.Name = "ListViewRGB"
        Me.ListViewRGB.Size = New System.Drawing.Size(432, 153)
        Me.ListViewRGB.TabIndex = 71
        Me.ListViewRGB.UseCompatibleStateImageBehavior = False
        '
        'ColumnMonitor
        '
        Me.ColumnMonitor.Text = "Monitor"
        Me.ColumnMonitor.Width = 170
        '
        'ColumnValore
        '
        Me.ColumnValore.Text = ""
        Me.ColumnValore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnValore.Width = 332
        '
        'frmRGBSystems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(976, 472)
        Me.Controls.Add(Me.ListViewRGB)
        Me.Controls.Add(Me.SimColore)
        Me.Controls.Add(Me.ButtonColore)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBoxColore)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 672)
        Me.Name = "frmRGBSystems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RGB systems"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBoxColore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimColore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListViewRGB As System.Windows.Forms.ListView
    Friend WithEvents ColumnMonitor As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnValore As System.Windows.Forms.ColumnHeader
End Class
