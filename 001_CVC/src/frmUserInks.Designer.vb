<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserInks
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pendice24 = New System.Windows.Forms.Label()
        Me.pendice23 = New System.Windows.Forms.Label()
        Me.lblTvW = New System.Windows.Forms.Label()
        Me.lblSvW = New System.Windows.Forms.Label()
        Me.lblPvW = New System.Windows.Forms.Label()
        Me.txtTvW = New System.Windows.Forms.TextBox()
        Me.txtSvW = New System.Windows.Forms.TextBox()
        Me.txtPvW = New System.Windows.Forms.TextBox()
        Me.pendice22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pendice21 = New System.Windows.Forms.Label()
        Me.pendice20 = New System.Windows.Forms.Label()
        Me.lblTvB = New System.Windows.Forms.Label()
        Me.lblSvB = New System.Windows.Forms.Label()
        Me.lblPvB = New System.Windows.Forms.Label()
        Me.txtTvB = New System.Windows.Forms.TextBox()
        Me.txtSvB = New System.Windows.Forms.TextBox()
        Me.txtPvB = New System.Windows.Forms.TextBox()
        Me.pendice19 = New System.Windows.Forms.Label()
        Me.pendice18 = New System.Windows.Forms.Label()
        Me.pendice17 = New System.Windows.Forms.Label()
        Me.lblTvG = New System.Windows.Forms.Label()
        Me.lblSvG = New System.Windows.Forms.Label()
        Me.lblPvG = New System.Windows.Forms.Label()
        Me.txtTvG = New System.Windows.Forms.TextBox()
        Me.txtSvG = New System.Windows.Forms.TextBox()
        Me.txtPvG = New System.Windows.Forms.TextBox()
        Me.pendice16 = New System.Windows.Forms.Label()
        Me.pendice15 = New System.Windows.Forms.Label()
        Me.pendice14 = New System.Windows.Forms.Label()
        Me.lblTvR = New System.Windows.Forms.Label()
        Me.lblSvR = New System.Windows.Forms.Label()
        Me.lblPvR = New System.Windows.Forms.Label()
        Me.txtTvR = New System.Windows.Forms.TextBox()
        Me.txtSvR = New System.Windows.Forms.TextBox()
        Me.txtPvR = New System.Windows.Forms.TextBox()
        Me.pendice13 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pendice12 = New System.Windows.Forms.Label()
        Me.pendice11 = New System.Windows.Forms.Label()
        Me.lblTvK = New System.Windows.Forms.Label()
        Me.lblSvK = New System.Windows.Forms.Label()
        Me.lblPvK = New System.Windows.Forms.Label()
        Me.txtTvK = New System.Windows.Forms.TextBox()
        Me.txtSvK = New System.Windows.Forms.TextBox()
        Me.txtPvK = New System.Windows.Forms.TextBox()
        Me.pendice10 = New System.Windows.Forms.Label()
        Me.pendice9 = New System.Windows.Forms.Label()
        Me.pendice8 = New System.Windows.Forms.Label()
        Me.lblTvY = New System.Windows.Forms.Label()
        Me.lblSvY = New System.Windows.Forms.Label()
        Me.lblPvY = New System.Windows.Forms.Label()
        Me.txtTvY = New System.Windows.Forms.TextBox()
        Me.txtSvY = New System.Windows.Forms.TextBox()
        Me.txtPvY = New System.Windows.Forms.TextBox()
        Me.pendice7 = New System.Windows.Forms.Label()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.lblTvM = New System.Windows.Forms.Label()
        Me.lblSvM = New System.Windows.Forms.Label()
        Me.lblPvM = New System.Windows.Forms.Label()
        Me.txtTvM = New System.Windows.Forms.TextBox()
        Me.txtSvM = New System.Windows.Forms.TextBox()
        Me.txtPvM = New System.Windows.Forms.TextBox()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.RBLHuvCuvstar = New System.Windows.Forms.RadioButton()
        Me.RBLHabCabstar = New System.Windows.Forms.RadioButton()
        Me.RBLuvstar = New System.Windows.Forms.RadioButton()
        Me.RBLabstar = New System.Windows.Forms.RadioButton()
        Me.RBxyY = New System.Windows.Forms.RadioButton()
        Me.RBXYZ = New System.Windows.Forms.RadioButton()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.lblTvC = New System.Windows.Forms.Label()
        Me.lblSvC = New System.Windows.Forms.Label()
        Me.lblPvC = New System.Windows.Forms.Label()
        Me.txtTvC = New System.Windows.Forms.TextBox()
        Me.txtSvC = New System.Windows.Forms.TextBox()
        Me.txtPvC = New System.Windows.Forms.TextBox()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.pendice24)
        Me.GroupBox3.Controls.Add(Me.pendice23)
        Me.GroupBox3.Controls.Add(Me.lblTvW)
        Me.GroupBox3.Controls.Add(Me.lblSvW)
        Me.GroupBox3.Controls.Add(Me.lblPvW)
        Me.GroupBox3.Controls.Add(Me.txtTvW)
        Me.GroupBox3.Controls.Add(Me.txtSvW)
        Me.GroupBox3.Controls.Add(Me.txtPvW)
        Me.GroupBox3.Controls.Add(Me.pendice22)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.pendice21)
        Me.GroupBox3.Controls.Add(Me.pendice20)
        Me.GroupBox3.Controls.Add(Me.lblTvB)
        Me.GroupBox3.Controls.Add(Me.lblSvB)
        Me.GroupBox3.Controls.Add(Me.lblPvB)
        Me.GroupBox3.Controls.Add(Me.txtTvB)
        Me.GroupBox3.Controls.Add(Me.txtSvB)
        Me.GroupBox3.Controls.Add(Me.txtPvB)
        Me.GroupBox3.Controls.Add(Me.pendice19)
        Me.GroupBox3.Controls.Add(Me.pendice18)
        Me.GroupBox3.Controls.Add(Me.pendice17)
        Me.GroupBox3.Controls.Add(Me.lblTvG)
        Me.GroupBox3.Controls.Add(Me.lblSvG)
        Me.GroupBox3.Controls.Add(Me.lblPvG)
        Me.GroupBox3.Controls.Add(Me.txtTvG)
        Me.GroupBox3.Controls.Add(Me.txtSvG)
        Me.GroupBox3.Controls.Add(Me.txtPvG)
        Me.GroupBox3.Controls.Add(Me.pendice16)
        Me.GroupBox3.Controls.Add(Me.pendice15)
        Me.GroupBox3.Controls.Add(Me.pendice14)
        Me.GroupBox3.Controls.Add(Me.lblTvR)
        Me.GroupBox3.Controls.Add(Me.lblSvR)
        Me.GroupBox3.Controls.Add(Me.lblPvR)
        Me.GroupBox3.Controls.Add(Me.txtTvR)
        Me.GroupBox3.Controls.Add(Me.txtSvR)
        Me.GroupBox3.Controls.Add(Me.txtPvR)
        Me.GroupBox3.Controls.Add(Me.pendice13)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.pendice12)
        Me.GroupBox3.Controls.Add(Me.pendice11)
        Me.GroupBox3.Controls.Add(Me.lblTvK)
        Me.GroupBox3.Controls.Add(Me.lblSvK)
        Me.GroupBox3.Controls.Add(Me.lblPvK)
        Me.GroupBox3.Controls.Add(Me.txtTvK)
        Me.GroupBox3.Controls.Add(Me.txtSvK)
        Me.GroupBox3.Controls.Add(Me.txtPvK)
        Me.GroupBox3.Controls.Add(Me.pendice10)
        Me.GroupBox3.Controls.Add(Me.pendice9)
        Me.GroupBox3.Controls.Add(Me.pendice8)
        Me.GroupBox3.Controls.Add(Me.lblTvY)
        Me.GroupBox3.Controls.Add(Me.lblSvY)
        Me.GroupBox3.Controls.Add(Me.lblPvY)
        Me.GroupBox3.Controls.Add(Me.txtTvY)
        Me.GroupBox3.Controls.Add(Me.txtSvY)
        Me.GroupBox3.Controls.Add(Me.txtPvY)
        Me.GroupBox3.Controls.Add(Me.pendice7)
        Me.GroupBox3.Controls.Add(Me.pendice6)
        Me.GroupBox3.Controls.Add(Me.pendice5)
        Me.GroupBox3.Controls.Add(Me.lblTvM)
        Me.GroupBox3.Controls.Add(Me.lblSvM)
        Me.GroupBox3.Controls.Add(Me.lblPvM)
        Me.GroupBox3.Controls.Add(Me.txtTvM)
        Me.GroupBox3.Controls.Add(Me.txtSvM)
        Me.GroupBox3.Controls.Add(Me.txtPvM)
        Me.GroupBox3.Controls.Add(Me.pendice4)
        Me.GroupBox3.Controls.Add(Me.RBLHuvCuvstar)
        Me.GroupBox3.Controls.Add(Me.RBLHabCabstar)
        Me.GroupBox3.Controls.Add(Me.RBLuvstar)
        Me.GroupBox3.Controls.Add(Me.RBLabstar)
        Me.GroupBox3.Controls.Add(Me.RBxyY)
        Me.GroupBox3.Controls.Add(Me.RBXYZ)
        Me.GroupBox3.Controls.Add(Me.pendice3)
        Me.GroupBox3.Controls.Add(Me.pendice2)
        Me.GroupBox3.Controls.Add(Me.lblTvC)
        Me.GroupBox3.Controls.Add(Me.lblSvC)
        Me.GroupBox3.Controls.Add(Me.lblPvC)
        Me.GroupBox3.Controls.Add(Me.txtTvC)
        Me.GroupBox3.Controls.Add(Me.txtSvC)
        Me.GroupBox3.Controls.Add(Me.txtPvC)
        Me.GroupBox3.Controls.Add(Me.pendice1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(542, 373)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CIE '31 Observer - D50 Illuminant"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(21, 329)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 36)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "White" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(paper)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice24
        '
        Me.pendice24.AutoSize = True
        Me.pendice24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice24.Location = New System.Drawing.Point(441, 349)
        Me.pendice24.Name = "pendice24"
        Me.pendice24.Size = New System.Drawing.Size(13, 9)
        Me.pendice24.TabIndex = 108
        Me.pendice24.Text = "10"
        Me.pendice24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice24.Visible = False
        '
        'pendice23
        '
        Me.pendice23.AutoSize = True
        Me.pendice23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice23.Location = New System.Drawing.Point(292, 349)
        Me.pendice23.Name = "pendice23"
        Me.pendice23.Size = New System.Drawing.Size(13, 9)
        Me.pendice23.TabIndex = 107
        Me.pendice23.Text = "10"
        Me.pendice23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice23.Visible = False
        '
        'lblTvW
        '
        Me.lblTvW.AutoSize = True
        Me.lblTvW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvW.Location = New System.Drawing.Point(408, 335)
        Me.lblTvW.Name = "lblTvW"
        Me.lblTvW.Size = New System.Drawing.Size(26, 18)
        Me.lblTvW.TabIndex = 105
        Me.lblTvW.Text = "b *"
        Me.lblTvW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvW
        '
        Me.lblSvW.AutoSize = True
        Me.lblSvW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvW.Location = New System.Drawing.Point(261, 335)
        Me.lblSvW.Name = "lblSvW"
        Me.lblSvW.Size = New System.Drawing.Size(26, 18)
        Me.lblSvW.TabIndex = 104
        Me.lblSvW.Text = "a *"
        Me.lblSvW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvW
        '
        Me.lblPvW.AutoSize = True
        Me.lblPvW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvW.Location = New System.Drawing.Point(113, 335)
        Me.lblPvW.Name = "lblPvW"
        Me.lblPvW.Size = New System.Drawing.Size(26, 18)
        Me.lblPvW.TabIndex = 103
        Me.lblPvW.Text = "L *"
        Me.lblPvW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvW
        '
        Me.txtTvW.Location = New System.Drawing.Point(456, 335)
        Me.txtTvW.Name = "txtTvW"
        Me.txtTvW.Size = New System.Drawing.Size(69, 24)
        Me.txtTvW.TabIndex = 102
        Me.txtTvW.Text = "10"
        Me.txtTvW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvW
        '
        Me.txtSvW.Location = New System.Drawing.Point(309, 335)
        Me.txtSvW.Name = "txtSvW"
        Me.txtSvW.Size = New System.Drawing.Size(69, 24)
        Me.txtSvW.TabIndex = 101
        Me.txtSvW.Text = "-20"
        Me.txtSvW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvW
        '
        Me.txtPvW.Location = New System.Drawing.Point(160, 335)
        Me.txtPvW.Name = "txtPvW"
        Me.txtPvW.Size = New System.Drawing.Size(69, 24)
        Me.txtPvW.TabIndex = 100
        Me.txtPvW.Text = "30"
        Me.txtPvW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice22
        '
        Me.pendice22.AutoSize = True
        Me.pendice22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice22.Location = New System.Drawing.Point(144, 349)
        Me.pendice22.Name = "pendice22"
        Me.pendice22.Size = New System.Drawing.Size(13, 9)
        Me.pendice22.TabIndex = 106
        Me.pendice22.Text = "10"
        Me.pendice22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice22.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(21, 255)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 18)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Blue"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(21, 215)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 18)
        Me.Label2.TabIndex = 98
        Me.Label2.Text = "Green"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(21, 175)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 18)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "Red"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice21
        '
        Me.pendice21.AutoSize = True
        Me.pendice21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice21.Location = New System.Drawing.Point(441, 269)
        Me.pendice21.Name = "pendice21"
        Me.pendice21.Size = New System.Drawing.Size(13, 9)
        Me.pendice21.TabIndex = 96
        Me.pendice21.Text = "10"
        Me.pendice21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice21.Visible = False
        '
        'pendice20
        '
        Me.pendice20.AutoSize = True
        Me.pendice20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice20.Location = New System.Drawing.Point(292, 269)
        Me.pendice20.Name = "pendice20"
        Me.pendice20.Size = New System.Drawing.Size(13, 9)
        Me.pendice20.TabIndex = 95
        Me.pendice20.Text = "10"
        Me.pendice20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice20.Visible = False
        '
        'lblTvB
        '
        Me.lblTvB.AutoSize = True
        Me.lblTvB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvB.Location = New System.Drawing.Point(408, 255)
        Me.lblTvB.Name = "lblTvB"
        Me.lblTvB.Size = New System.Drawing.Size(26, 18)
        Me.lblTvB.TabIndex = 93
        Me.lblTvB.Text = "b *"
        Me.lblTvB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvB
        '
        Me.lblSvB.AutoSize = True
        Me.lblSvB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvB.Location = New System.Drawing.Point(261, 255)
        Me.lblSvB.Name = "lblSvB"
        Me.lblSvB.Size = New System.Drawing.Size(26, 18)
        Me.lblSvB.TabIndex = 92
        Me.lblSvB.Text = "a *"
        Me.lblSvB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvB
        '
        Me.lblPvB.AutoSize = True
        Me.lblPvB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvB.Location = New System.Drawing.Point(113, 255)
        Me.lblPvB.Name = "lblPvB"
        Me.lblPvB.Size = New System.Drawing.Size(26, 18)
        Me.lblPvB.TabIndex = 91
        Me.lblPvB.Text = "L *"
        Me.lblPvB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvB
        '
        Me.txtTvB.Location = New System.Drawing.Point(456, 255)
        Me.txtTvB.Name = "txtTvB"
        Me.txtTvB.Size = New System.Drawing.Size(69, 24)
        Me.txtTvB.TabIndex = 90
        Me.txtTvB.Text = "10"
        Me.txtTvB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvB
        '
        Me.txtSvB.Location = New System.Drawing.Point(309, 255)
        Me.txtSvB.Name = "txtSvB"
        Me.txtSvB.Size = New System.Drawing.Size(69, 24)
        Me.txtSvB.TabIndex = 89
        Me.txtSvB.Text = "-20"
        Me.txtSvB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvB
        '
        Me.txtPvB.Location = New System.Drawing.Point(160, 255)
        Me.txtPvB.Name = "txtPvB"
        Me.txtPvB.Size = New System.Drawing.Size(69, 24)
        Me.txtPvB.TabIndex = 88
        Me.txtPvB.Text = "30"
        Me.txtPvB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice19
        '
        Me.pendice19.AutoSize = True
        Me.pendice19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice19.Location = New System.Drawing.Point(144, 269)
        Me.pendice19.Name = "pendice19"
        Me.pendice19.Size = New System.Drawing.Size(13, 9)
        Me.pendice19.TabIndex = 94
        Me.pendice19.Text = "10"
        Me.pendice19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice19.Visible = False
        '
        'pendice18
        '
        Me.pendice18.AutoSize = True
        Me.pendice18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice18.Location = New System.Drawing.Point(441, 229)
        Me.pendice18.Name = "pendice18"
        Me.pendice18.Size = New System.Drawing.Size(13, 9)
        Me.pendice18.TabIndex = 87
        Me.pendice18.Text = "10"
        Me.pendice18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice18.Visible = False
        '
        'pendice17
        '
        Me.pendice17.AutoSize = True
        Me.pendice17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice17.Location = New System.Drawing.Point(292, 229)
        Me.pendice17.Name = "pendice17"
        Me.pendice17.Size = New System.Drawing.Size(13, 9)
        Me.pendice17.TabIndex = 86
        Me.pendice17.Text = "10"
        Me.pendice17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice17.Visible = False
        '
        'lblTvG
        '
        Me.lblTvG.AutoSize = True
        Me.lblTvG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvG.Location = New System.Drawing.Point(408, 215)
        Me.lblTvG.Name = "lblTvG"
        Me.lblTvG.Size = New System.Drawing.Size(26, 18)
        Me.lblTvG.TabIndex = 84
        Me.lblTvG.Text = "b *"
        Me.lblTvG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvG
        '
        Me.lblSvG.AutoSize = True
        Me.lblSvG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvG.Location = New System.Drawing.Point(261, 215)
        Me.lblSvG.Name = "lblSvG"
        Me.lblSvG.Size = New System.Drawing.Size(26, 18)
        Me.lblSvG.TabIndex = 83
        Me.lblSvG.Text = "a *"
        Me.lblSvG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvG
        '
        Me.lblPvG.AutoSize = True
        Me.lblPvG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvG.Location = New System.Drawing.Point(113, 215)
        Me.lblPvG.Name = "lblPvG"
        Me.lblPvG.Size = New System.Drawing.Size(26, 18)
        Me.lblPvG.TabIndex = 82
        Me.lblPvG.Text = "L *"
        Me.lblPvG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvG
        '
        Me.txtTvG.Location = New System.Drawing.Point(456, 215)
        Me.txtTvG.Name = "txtTvG"
        Me.txtTvG.Size = New System.Drawing.Size(69, 24)
        Me.txtTvG.TabIndex = 81
        Me.txtTvG.Text = "10"
        Me.txtTvG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvG
        '
        Me.txtSvG.Location = New System.Drawing.Point(309, 215)
        Me.txtSvG.Name = "txtSvG"
        Me.txtSvG.Size = New System.Drawing.Size(69, 24)
        Me.txtSvG.TabIndex = 80
        Me.txtSvG.Text = "-20"
        Me.txtSvG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvG
        '
        Me.txtPvG.Location = New System.Drawing.Point(160, 215)
        Me.txtPvG.Name = "txtPvG"
        Me.txtPvG.Size = New System.Drawing.Size(69, 24)
        Me.txtPvG.TabIndex = 79
        Me.txtPvG.Text = "30"
        Me.txtPvG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice16
        '
        Me.pendice16.AutoSize = True
        Me.pendice16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice16.Location = New System.Drawing.Point(144, 229)
        Me.pendice16.Name = "pendice16"
        Me.pendice16.Size = New System.Drawing.Size(13, 9)
        Me.pendice16.TabIndex = 85
        Me.pendice16.Text = "10"
        Me.pendice16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice16.Visible = False
        '
        'pendice15
        '
        Me.pendice15.AutoSize = True
        Me.pendice15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice15.Location = New System.Drawing.Point(441, 189)
        Me.pendice15.Name = "pendice15"
        Me.pendice15.Size = New System.Drawing.Size(13, 9)
        Me.pendice15.TabIndex = 78
        Me.pendice15.Text = "10"
        Me.pendice15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice15.Visible = False
        '
        'pendice14
        '
        Me.pendice14.AutoSize = True
        Me.pendice14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice14.Location = New System.Drawing.Point(292, 189)
        Me.pendice14.Name = "pendice14"
        Me.pendice14.Size = New System.Drawing.Size(13, 9)
        Me.pendice14.TabIndex = 77
        Me.pendice14.Text = "10"
        Me.pendice14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice14.Visible = False
        '
        'lblTvR
        '
        Me.lblTvR.AutoSize = True
        Me.lblTvR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvR.Location = New System.Drawing.Point(408, 175)
        Me.lblTvR.Name = "lblTvR"
        Me.lblTvR.Size = New System.Drawing.Size(26, 18)
        Me.lblTvR.TabIndex = 75
        Me.lblTvR.Text = "b *"
        Me.lblTvR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvR
        '
        Me.lblSvR.AutoSize = True
        Me.lblSvR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvR.Location = New System.Drawing.Point(261, 175)
        Me.lblSvR.Name = "lblSvR"
        Me.lblSvR.Size = New System.Drawing.Size(26, 18)
        Me.lblSvR.TabIndex = 74
        Me.lblSvR.Text = "a *"
        Me.lblSvR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvR
        '
        Me.lblPvR.AutoSize = True
        Me.lblPvR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvR.Location = New System.Drawing.Point(113, 175)
        Me.lblPvR.Name = "lblPvR"
        Me.lblPvR.Size = New System.Drawing.Size(26, 18)
        Me.lblPvR.TabIndex = 73
        Me.lblPvR.Text = "L *"
        Me.lblPvR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvR
        '
        Me.txtTvR.Location = New System.Drawing.Point(456, 175)
        Me.txtTvR.Name = "txtTvR"
        Me.txtTvR.Size = New System.Drawing.Size(69, 24)
        Me.txtTvR.TabIndex = 72
        Me.txtTvR.Text = "10"
        Me.txtTvR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvR
        '
        Me.txtSvR.Location = New System.Drawing.Point(309, 175)
        Me.txtSvR.Name = "txtSvR"
        Me.txtSvR.Size = New System.Drawing.Size(69, 24)
        Me.txtSvR.TabIndex = 71
        Me.txtSvR.Text = "-20"
        Me.txtSvR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvR
        '
        Me.txtPvR.Location = New System.Drawing.Point(160, 175)
        Me.txtPvR.Name = "txtPvR"
        Me.txtPvR.Size = New System.Drawing.Size(69, 24)
        Me.txtPvR.TabIndex = 70
        Me.txtPvR.Text = "30"
        Me.txtPvR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice13
        '
        Me.pendice13.AutoSize = True
        Me.pendice13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice13.Location = New System.Drawing.Point(144, 189)
        Me.pendice13.Name = "pendice13"
        Me.pendice13.Size = New System.Drawing.Size(13, 9)
        Me.pendice13.TabIndex = 76
        Me.pendice13.Text = "10"
        Me.pendice13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice13.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(21, 295)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 18)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "Black"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(21, 135)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 18)
        Me.Label21.TabIndex = 68
        Me.Label21.Text = "Yellow"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Magenta
        Me.Label20.Location = New System.Drawing.Point(21, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 18)
        Me.Label20.TabIndex = 67
        Me.Label20.Text = "Magenta"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Cyan
        Me.Label19.Location = New System.Drawing.Point(21, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 18)
        Me.Label19.TabIndex = 66
        Me.Label19.Text = "Cyan"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice12
        '
        Me.pendice12.AutoSize = True
        Me.pendice12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice12.Location = New System.Drawing.Point(441, 309)
        Me.pendice12.Name = "pendice12"
        Me.pendice12.Size = New System.Drawing.Size(13, 9)
        Me.pendice12.TabIndex = 65
        Me.pendice12.Text = "10"
        Me.pendice12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice12.Visible = False
        '
        'pendice11
        '
        Me.pendice11.AutoSize = True
        Me.pendice11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice11.Location = New System.Drawing.Point(292, 309)
        Me.pendice11.Name = "pendice11"
        Me.pendice11.Size = New System.Drawing.Size(13, 9)
        Me.pendice11.TabIndex = 64
        Me.pendice11.Text = "10"
        Me.pendice11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice11.Visible = False
        '
        'lblTvK
        '
        Me.lblTvK.AutoSize = True
        Me.lblTvK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvK.Location = New System.Drawing.Point(408, 295)
        Me.lblTvK.Name = "lblTvK"
        Me.lblTvK.Size = New System.Drawing.Size(26, 18)
        Me.lblTvK.TabIndex = 62
        Me.lblTvK.Text = "b *"
        Me.lblTvK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvK
        '
        Me.lblSvK.AutoSize = True
        Me.lblSvK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvK.Location = New System.Drawing.Point(261, 295)
        Me.lblSvK.Name = "lblSvK"
        Me.lblSvK.Size = New System.Drawing.Size(26, 18)
        Me.lblSvK.TabIndex = 61
        Me.lblSvK.Text = "a *"
        Me.lblSvK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvK
        '
        Me.lblPvK.AutoSize = True
        Me.lblPvK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvK.Location = New System.Drawing.Point(113, 295)
        Me.lblPvK.Name = "lblPvK"
        Me.lblPvK.Size = New System.Drawing.Size(26, 18)
        Me.lblPvK.TabIndex = 60
        Me.lblPvK.Text = "L *"
        Me.lblPvK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvK
        '
        Me.txtTvK.Location = New System.Drawing.Point(456, 295)
        Me.txtTvK.Name = "txtTvK"
        Me.txtTvK.Size = New System.Drawing.Size(69, 24)
        Me.txtTvK.TabIndex = 59
        Me.txtTvK.Text = "10"
        Me.txtTvK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvK
        '
        Me.txtSvK.Location = New System.Drawing.Point(309, 295)
        Me.txtSvK.Name = "txtSvK"
        Me.txtSvK.Size = New System.Drawing.Size(69, 24)
        Me.txtSvK.TabIndex = 58
        Me.txtSvK.Text = "-20"
        Me.txtSvK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvK
        '
        Me.txtPvK.Location = New System.Drawing.Point(160, 295)
        Me.txtPvK.Name = "txtPvK"
        Me.txtPvK.Size = New System.Drawing.Size(69, 24)
        Me.txtPvK.TabIndex = 57
        Me.txtPvK.Text = "30"
        Me.txtPvK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice10
        '
        Me.pendice10.AutoSize = True
        Me.pendice10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice10.Location = New System.Drawing.Point(144, 309)
        Me.pendice10.Name = "pendice10"
        Me.pendice10.Size = New System.Drawing.Size(13, 9)
        Me.pendice10.TabIndex = 63
        Me.pendice10.Text = "10"
        Me.pendice10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice10.Visible = False
        '
        'pendice9
        '
        Me.pendice9.AutoSize = True
        Me.pendice9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice9.Location = New System.Drawing.Point(441, 149)
        Me.pendice9.Name = "pendice9"
        Me.pendice9.Size = New System.Drawing.Size(13, 9)
        Me.pendice9.TabIndex = 56
        Me.pendice9.Text = "10"
        Me.pendice9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice9.Visible = False
        '
        'pendice8
        '
        Me.pendice8.AutoSize = True
        Me.pendice8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice8.Location = New System.Drawing.Point(292, 149)
        Me.pendice8.Name = "pendice8"
        Me.pendice8.Size = New System.Drawing.Size(13, 9)
        Me.pendice8.TabIndex = 55
        Me.pendice8.Text = "10"
        Me.pendice8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice8.Visible = False
        '
        'lblTvY
        '
        Me.lblTvY.AutoSize = True
        Me.lblTvY.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvY.Location = New System.Drawing.Point(408, 135)
        Me.lblTvY.Name = "lblTvY"
        Me.lblTvY.Size = New System.Drawing.Size(26, 18)
        Me.lblTvY.TabIndex = 53
        Me.lblTvY.Text = "b *"
        Me.lblTvY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvY
        '
        Me.lblSvY.AutoSize = True
        Me.lblSvY.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvY.Location = New System.Drawing.Point(261, 135)
        Me.lblSvY.Name = "lblSvY"
        Me.lblSvY.Size = New System.Drawing.Size(26, 18)
        Me.lblSvY.TabIndex = 52
        Me.lblSvY.Text = "a *"
        Me.lblSvY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvY
        '
        Me.lblPvY.AutoSize = True
        Me.lblPvY.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvY.Location = New System.Drawing.Point(113, 135)
        Me.lblPvY.Name = "lblPvY"
        Me.lblPvY.Size = New System.Drawing.Size(26, 18)
        Me.lblPvY.TabIndex = 51
        Me.lblPvY.Text = "L *"
        Me.lblPvY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvY
        '
        Me.txtTvY.Location = New System.Drawing.Point(456, 135)
        Me.txtTvY.Name = "txtTvY"
        Me.txtTvY.Size = New System.Drawing.Size(69, 24)
        Me.txtTvY.TabIndex = 50
        Me.txtTvY.Text = "10"
        Me.txtTvY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvY
        '
        Me.txtSvY.Location = New System.Drawing.Point(309, 135)
        Me.txtSvY.Name = "txtSvY"
        Me.txtSvY.Size = New System.Drawing.Size(69, 24)
        Me.txtSvY.TabIndex = 49
        Me.txtSvY.Text = "-20"
        Me.txtSvY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvY
        '
        Me.txtPvY.Location = New System.Drawing.Point(160, 135)
        Me.txtPvY.Name = "txtPvY"
        Me.txtPvY.Size = New System.Drawing.Size(69, 24)
        Me.txtPvY.TabIndex = 48
        Me.txtPvY.Text = "30"
        Me.txtPvY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice7
        '
        Me.pendice7.AutoSize = True
        Me.pendice7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice7.Location = New System.Drawing.Point(144, 149)
        Me.pendice7.Name = "pendice7"
        Me.pendice7.Size = New System.Drawing.Size(13, 9)
        Me.pendice7.TabIndex = 54
        Me.pendice7.Text = "10"
        Me.pendice7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice7.Visible = False
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.Location = New System.Drawing.Point(441, 109)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(13, 9)
        Me.pendice6.TabIndex = 47
        Me.pendice6.Text = "10"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice6.Visible = False
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.Location = New System.Drawing.Point(292, 109)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(13, 9)
        Me.pendice5.TabIndex = 46
        Me.pendice5.Text = "10"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice5.Visible = False
        '
        'lblTvM
        '
        Me.lblTvM.AutoSize = True
        Me.lblTvM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvM.Location = New System.Drawing.Point(408, 95)
        Me.lblTvM.Name = "lblTvM"
        Me.lblTvM.Size = New System.Drawing.Size(26, 18)
        Me.lblTvM.TabIndex = 44
        Me.lblTvM.Text = "b *"
        Me.lblTvM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvM
        '
        Me.lblSvM.AutoSize = True
        Me.lblSvM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvM.Location = New System.Drawing.Point(261, 95)
        Me.lblSvM.Name = "lblSvM"
        Me.lblSvM.Size = New System.Drawing.Size(26, 18)
        Me.lblSvM.TabIndex = 43
        Me.lblSvM.Text = "a *"
        Me.lblSvM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvM
        '
        Me.lblPvM.AutoSize = True
        Me.lblPvM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvM.Location = New System.Drawing.Point(113, 95)
        Me.lblPvM.Name = "lblPvM"
        Me.lblPvM.Size = New System.Drawing.Size(26, 18)
        Me.lblPvM.TabIndex = 42
        Me.lblPvM.Text = "L *"
        Me.lblPvM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvM
        '
        Me.txtTvM.Location = New System.Drawing.Point(456, 95)
        Me.txtTvM.Name = "txtTvM"
        Me.txtTvM.Size = New System.Drawing.Size(69, 24)
        Me.txtTvM.TabIndex = 41
        Me.txtTvM.Text = "10"
        Me.txtTvM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvM
        '
        Me.txtSvM.Location = New System.Drawing.Point(309, 95)
        Me.txtSvM.Name = "txtSvM"
        Me.txtSvM.Size = New System.Drawing.Size(69, 24)
        Me.txtSvM.TabIndex = 40
        Me.txtSvM.Text = "-20"
        Me.txtSvM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvM
        '
        Me.txtPvM.Location = New System.Drawing.Point(160, 95)
        Me.txtPvM.Name = "txtPvM"
        Me.txtPvM.Size = New System.Drawing.Size(69, 24)
        Me.txtPvM.TabIndex = 39
        Me.txtPvM.Text = "30"
        Me.txtPvM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.Location = New System.Drawing.Point(144, 109)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(13, 9)
        Me.pendice4.TabIndex = 45
        Me.pendice4.Text = "10"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice4.Visible = False
        '
        'RBLHuvCuvstar
        '
        Me.RBLHuvCuvstar.AutoSize = True
        Me.RBLHuvCuvstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHuvCuvstar.Location = New System.Drawing.Point(401, 22)
        Me.RBLHuvCuvstar.Name = "RBLHuvCuvstar"
        Me.RBLHuvCuvstar.Size = New System.Drawing.Size(95, 22)
        Me.RBLHuvCuvstar.TabIndex = 38
        Me.RBLHuvCuvstar.Text = "L*huvCuv*"
        '
        'RBLHabCabstar
        '
        Me.RBLHabCabstar.AutoSize = True
        Me.RBLHabCabstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLHabCabstar.Location = New System.Drawing.Point(300, 22)
        Me.RBLHabCabstar.Name = "RBLHabCabstar"
        Me.RBLHabCabstar.Size = New System.Drawing.Size(97, 22)
        Me.RBLHabCabstar.TabIndex = 37
        Me.RBLHabCabstar.Text = "L*habCab*"
        '
        'RBLuvstar
        '
        Me.RBLuvstar.AutoSize = True
        Me.RBLuvstar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBLuvstar.Location = New System.Drawing.Point(232, 22)
        Me.RBLuvstar.Name = "RBLuvstar"
        Me.RBLuvstar.Size = New System.Drawing.Size(67, 22)
        Me.RBLuvstar.TabIndex = 36
        Me.RBLuvstar.Text = "L*u*v*"
        '
        'RBLabstar
        '
        Me.RBLabstar.AutoSize = True
        Me.RBLabstar.Checked = True
        Me.RBLabstar.Location = New System.Drawing.Point(160, 22)
        Me.RBLabstar.Name = "RBLabstar"
        Me.RBLabstar.Size = New System.Drawing.Size(68, 22)
        Me.RBLabstar.TabIndex = 35
        Me.RBLabstar.TabStop = True
        Me.RBLabstar.Text = "L*a*b*"
        '
        'RBxyY
        '
        Me.RBxyY.AutoSize = True
        Me.RBxyY.Location = New System.Drawing.Point(88, 22)
        Me.RBxyY.Name = "RBxyY"
        Me.RBxyY.Size = New System.Drawing.Size(49, 22)
        Me.RBxyY.TabIndex = 34
        Me.RBxyY.Text = "xyY"
        '
        'RBXYZ
        '
        Me.RBXYZ.AutoSize = True
        Me.RBXYZ.Location = New System.Drawing.Point(24, 22)
        Me.RBXYZ.Name = "RBXYZ"
        Me.RBXYZ.Size = New System.Drawing.Size(54, 22)
        Me.RBXYZ.TabIndex = 33
        Me.RBXYZ.Text = "XYZ"
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.Location = New System.Drawing.Point(441, 69)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(13, 9)
        Me.pendice3.TabIndex = 25
        Me.pendice3.Text = "10"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice3.Visible = False
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.Location = New System.Drawing.Point(292, 69)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(13, 9)
        Me.pendice2.TabIndex = 24
        Me.pendice2.Text = "10"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice2.Visible = False
        '
        'lblTvC
        '
        Me.lblTvC.AutoSize = True
        Me.lblTvC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTvC.Location = New System.Drawing.Point(408, 55)
        Me.lblTvC.Name = "lblTvC"
        Me.lblTvC.Size = New System.Drawing.Size(26, 18)
        Me.lblTvC.TabIndex = 8
        Me.lblTvC.Text = "b *"
        Me.lblTvC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSvC
        '
        Me.lblSvC.AutoSize = True
        Me.lblSvC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSvC.Location = New System.Drawing.Point(261, 55)
        Me.lblSvC.Name = "lblSvC"
        Me.lblSvC.Size = New System.Drawing.Size(26, 18)
        Me.lblSvC.TabIndex = 7
        Me.lblSvC.Text = "a *"
        Me.lblSvC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvC
        '
        Me.lblPvC.AutoSize = True
        Me.lblPvC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPvC.Location = New System.Drawing.Point(113, 55)
        Me.lblPvC.Name = "lblPvC"
        Me.lblPvC.Size = New System.Drawing.Size(26, 18)
        Me.lblPvC.TabIndex = 6
        Me.lblPvC.Text = "L *"
        Me.lblPvC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTvC
        '
        Me.txtTvC.Location = New System.Drawing.Point(456, 55)
        Me.txtTvC.Name = "txtTvC"
        Me.txtTvC.Size = New System.Drawing.Size(69, 24)
        Me.txtTvC.TabIndex = 2
        Me.txtTvC.Text = "10"
        Me.txtTvC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSvC
        '
        Me.txtSvC.Location = New System.Drawing.Point(309, 55)
        Me.txtSvC.Name = "txtSvC"
        Me.txtSvC.Size = New System.Drawing.Size(69, 24)
        Me.txtSvC.TabIndex = 1
        Me.txtSvC.Text = "-20"
        Me.txtSvC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvC
        '
        Me.txtPvC.Location = New System.Drawing.Point(160, 55)
        Me.txtPvC.Name = "txtPvC"
        Me.txtPvC.Size = New System.Drawing.Size(69, 24)
        Me.txtPvC.TabIndex = 0
        Me.txtPvC.Text = "30"
        Me.txtPvC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.Location = New System.Drawing.Point(144, 69)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(13, 9)
        Me.pendice1.TabIndex = 23
        Me.pendice1.Text = "10"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pendice1.Visible = False
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(16, 411)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(281, 24)
        Me.txtDescription.TabIndex = 71
        Me.txtDescription.Text = "Custom Ink"
        Me.txtDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDescription.Visible = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 386)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 19)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "Description"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Visible = False
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(412, 388)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(90, 48)
        Me.cmdSave.TabIndex = 71
        Me.cmdSave.TabStop = False
        Me.cmdSave.Text = "Save"
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(316, 388)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(90, 48)
        Me.cmdCancel.TabIndex = 70
        Me.cmdCancel.TabStop = False
        Me.cmdCancel.Text = "Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(508, 388)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(48, 48)
        Me.cmdOK.TabIndex = 72
        Me.cmdOK.TabStop = False
        Me.cmdOK.Text = "←"
        '
        'frmUserInks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(566, 448)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 670)
        Me.Name = "frmUserInks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User inks"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents RBXYZ As System.Windows.Forms.RadioButton
    Friend WithEvents RBLabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLuvstar As System.Windows.Forms.RadioButton
    Friend WithEvents lblTvC As System.Windows.Forms.Label
    Friend WithEvents lblSvC As System.Windows.Forms.Label
    Friend WithEvents lblPvC As System.Windows.Forms.Label
    Friend WithEvents txtSvC As System.Windows.Forms.TextBox
    Friend WithEvents txtPvC As System.Windows.Forms.TextBox
    Friend WithEvents txtTvC As System.Windows.Forms.TextBox
    Friend WithEvents RBxyY As System.Windows.Forms.RadioButton
    Friend WithEvents RBLHabCabstar As System.Windows.Forms.RadioButton
    Friend WithEvents RBLHuvCuvstar As System.Windows.Forms.RadioButton
    Friend WithEvents pendice12 As System.Windows.Forms.Label
    Friend WithEvents pendice11 As System.Windows.Forms.Label
    Friend WithEvents lblTvK As System.Windows.Forms.Label
    Friend WithEvents lblSvK As System.Windows.Forms.Label
    Friend WithEvents lblPvK As System.Windows.Forms.Label
    Friend WithEvents txtTvK As System.Windows.Forms.TextBox
    Friend WithEvents txtSvK As System.Windows.Forms.TextBox
    Friend WithEvents txtPvK As System.Windows.Forms.TextBox
    Friend WithEvents pendice10 As System.Windows.Forms.Label
    Friend WithEvents pendice9 As System.Windows.Forms.Label
    Friend WithEvents pendice8 As System.Windows.Forms.Label
    Friend WithEvents lblTvY As System.Windows.Forms.Label
    Friend WithEvents lblSvY As System.Windows.Forms.Label
    Friend WithEvents lblPvY As System.Windows.Forms.Label
    Friend WithEvents txtTvY As System.Windows.Forms.TextBox
    Friend WithEvents txtSvY As System.Windows.Forms.TextBox
    Friend WithEvents txtPvY As System.Windows.Forms.TextBox
    Friend WithEvents pendice7 As System.Windows.Forms.Label
    Friend WithEvents pendice6 As System.Windows.Forms.Label
    Friend WithEvents pendice5 As System.Windows.Forms.Label
    Friend WithEvents lblTvM As System.Windows.Forms.Label
    Friend WithEvents lblSvM As System.Windows.Forms.Label
    Friend WithEvents lblPvM As System.Windows.Forms.Label
    Friend WithEvents txtTvM As System.Windows.Forms.TextBox
    Friend WithEvents txtSvM As System.Windows.Forms.TextBox
    Friend WithEvents txtPvM As System.Windows.Forms.TextBox
    Friend WithEvents pendice4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pendice21 As System.Windows.Forms.Label
    Friend WithEvents pendice20 As System.Windows.Forms.Label
    Friend WithEvents lblTvB As System.Windows.Forms.Label
    Friend WithEvents lblSvB As System.Windows.Forms.Label
    Friend WithEvents lblPvB As System.Windows.Forms.Label
    Friend WithEvents txtTvB As System.Windows.Forms.TextBox
    Friend WithEvents txtSvB As System.Windows.Forms.TextBox
    Friend WithEvents txtPvB As System.Windows.Forms.TextBox
    Friend WithEvents pendice19 As System.Windows.Forms.Label
    Friend WithEvents pendice18 As System.Windows.Forms.Label
    Friend WithEvents pendice17 As System.Windows.Forms.Label
    Friend WithEvents lblTvG As System.Windows.Forms.Label
    Friend WithEvents lblSvG As System.Windows.Forms.Label
    Friend WithEvents lblPvG As System.Windows.Forms.Label
    Friend WithEvents txtTvG As System.Windows.Forms.TextBox
    Friend WithEvents txtSvG As System.Windows.Forms.TextBox
    Friend WithEvents txtPvG As System.Windows.Forms.TextBox
    Friend WithEvents pendice16 As System.Windows.Forms.Label
    Friend WithEvents pendice15 As System.Windows.Forms.Label
    Friend WithEvents pendice14 As System.Windows.Forms.Label
    Friend WithEvents lblTvR As System.Windows.Forms.Label
    Friend WithEvents lblSvR As System.Windows.Forms.Label
    Friend WithEvents lblPvR As System.Windows.Forms.Label
    Friend WithEvents txtTvR As System.Windows.Forms.TextBox
    Friend WithEvents txtSvR As System.Windows.Forms.TextBox
    Friend WithEvents txtPvR As System.Windows.Forms.TextBox
    Friend WithEvents pendice13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pendice24 As System.Windows.Forms.Label
    Friend WithEvents pendice23 As System.Windows.Forms.Label
    Friend WithEvents lblTvW As System.Windows.Forms.Label
    Friend WithEvents lblSvW As System.Windows.Forms.Label
    Friend WithEvents lblPvW As System.Windows.Forms.Label
    Friend WithEvents txtTvW As System.Windows.Forms.TextBox
    Friend WithEvents txtSvW As System.Windows.Forms.TextBox
    Friend WithEvents txtPvW As System.Windows.Forms.TextBox
    Friend WithEvents pendice22 As System.Windows.Forms.Label
End Class
