<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatrix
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
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents txtAy As System.Windows.Forms.TextBox
    Friend WithEvents txtAx As System.Windows.Forms.TextBox
    Friend WithEvents txtBx As System.Windows.Forms.TextBox
    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxOsservatore = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtCy = New System.Windows.Forms.TextBox()
        Me.pendice6 = New System.Windows.Forms.Label()
        Me.txtCx = New System.Windows.Forms.TextBox()
        Me.lblxc = New System.Windows.Forms.Label()
        Me.lblyc = New System.Windows.Forms.Label()
        Me.pendice5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CNVal = New System.Windows.Forms.Panel()
        Me.pendiceny = New System.Windows.Forms.Label()
        Me.txtxW = New System.Windows.Forms.TextBox()
        Me.txtyW = New System.Windows.Forms.TextBox()
        Me.lblxn = New System.Windows.Forms.Label()
        Me.lblyn = New System.Windows.Forms.Label()
        Me.pendicenx = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pendice4 = New System.Windows.Forms.Label()
        Me.lblxb = New System.Windows.Forms.Label()
        Me.txtBy = New System.Windows.Forms.TextBox()
        Me.lblyb = New System.Windows.Forms.Label()
        Me.pendice3 = New System.Windows.Forms.Label()
        Me.txtBx = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pendice1 = New System.Windows.Forms.Label()
        Me.pendice2 = New System.Windows.Forms.Label()
        Me.lblxa = New System.Windows.Forms.Label()
        Me.lblya = New System.Windows.Forms.Label()
        Me.txtAx = New System.Windows.Forms.TextBox()
        Me.txtAy = New System.Windows.Forms.TextBox()
        Me.ButtonCalcola = New System.Windows.Forms.Button()
        Me.ButtonGrafici = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtZB = New System.Windows.Forms.TextBox()
        Me.txtYB = New System.Windows.Forms.TextBox()
        Me.txtXB = New System.Windows.Forms.TextBox()
        Me.txtZG = New System.Windows.Forms.TextBox()
        Me.txtYG = New System.Windows.Forms.TextBox()
        Me.txtXG = New System.Windows.Forms.TextBox()
        Me.txtXR = New System.Windows.Forms.TextBox()
        Me.txtYR = New System.Windows.Forms.TextBox()
        Me.txtZR = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtZBI = New System.Windows.Forms.TextBox()
        Me.txtYBI = New System.Windows.Forms.TextBox()
        Me.txtXBI = New System.Windows.Forms.TextBox()
        Me.txtZGI = New System.Windows.Forms.TextBox()
        Me.txtYGI = New System.Windows.Forms.TextBox()
        Me.txtXGI = New System.Windows.Forms.TextBox()
        Me.txtXRI = New System.Windows.Forms.TextBox()
        Me.txtYRI = New System.Windows.Forms.TextBox()
        Me.txtZRI = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblEquation = New System.Windows.Forms.Label()
        Me.ButtonCMF = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.CNVal.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxOsservatore)
        Me.GroupBox1.Location = New System.Drawing.Point(295, 280)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Observer"
        '
        'ComboBoxOsservatore
        '
        Me.ComboBoxOsservatore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOsservatore.Items.AddRange(New Object() {"CIE '31", "CIE '64", "VOS", "fund CIE 2°", "fund CIE 10°"})
        Me.ComboBoxOsservatore.Location = New System.Drawing.Point(6, 24)
        Me.ComboBoxOsservatore.Name = "ComboBoxOsservatore"
        Me.ComboBoxOsservatore.Size = New System.Drawing.Size(123, 26)
        Me.ComboBoxOsservatore.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.CNVal)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(277, 291)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pendice6)
        Me.Panel3.Controls.Add(Me.pendice5)
        Me.Panel3.Controls.Add(Me.txtCy)
        Me.Panel3.Controls.Add(Me.txtCx)
        Me.Panel3.Controls.Add(Me.lblxc)
        Me.Panel3.Controls.Add(Me.lblyc)
        Me.Panel3.Location = New System.Drawing.Point(9, 167)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(264, 40)
        Me.Panel3.TabIndex = 87
        '
        'txtCy
        '
        Me.txtCy.Location = New System.Drawing.Point(191, 7)
        Me.txtCy.Name = "txtCy"
        Me.txtCy.Size = New System.Drawing.Size(69, 24)
        Me.txtCy.TabIndex = 35
        Me.txtCy.Text = "0.06"
        Me.txtCy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pendice6
        '
        Me.pendice6.AutoSize = True
        Me.pendice6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice6.ForeColor = System.Drawing.Color.Black
        Me.pendice6.Location = New System.Drawing.Point(152, 22)
        Me.pendice6.Name = "pendice6"
        Me.pendice6.Size = New System.Drawing.Size(40, 9)
        Me.pendice6.TabIndex = 85
        Me.pendice6.Text = "SDO,10,C"
        Me.pendice6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCx
        '
        Me.txtCx.Location = New System.Drawing.Point(58, 7)
        Me.txtCx.Name = "txtCx"
        Me.txtCx.Size = New System.Drawing.Size(69, 24)
        Me.txtCx.TabIndex = 34
        Me.txtCx.Text = "0.15"
        Me.txtCx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxc
        '
        Me.lblxc.AutoSize = True
        Me.lblxc.Location = New System.Drawing.Point(6, 7)
        Me.lblxc.Name = "lblxc"
        Me.lblxc.Size = New System.Drawing.Size(15, 18)
        Me.lblxc.TabIndex = 45
        Me.lblxc.Text = "x"
        Me.lblxc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyc
        '
        Me.lblyc.AutoSize = True
        Me.lblyc.Location = New System.Drawing.Point(138, 10)
        Me.lblyc.Name = "lblyc"
        Me.lblyc.Size = New System.Drawing.Size(15, 18)
        Me.lblyc.TabIndex = 46
        Me.lblyc.Text = "y"
        Me.lblyc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice5
        '
        Me.pendice5.AutoSize = True
        Me.pendice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice5.ForeColor = System.Drawing.Color.Black
        Me.pendice5.Location = New System.Drawing.Point(18, 22)
        Me.pendice5.Name = "pendice5"
        Me.pendice5.Size = New System.Drawing.Size(40, 9)
        Me.pendice5.TabIndex = 65
        Me.pendice5.Text = "SDO,10,C"
        Me.pendice5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 219)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(193, 18)
        Me.Label13.TabIndex = 84
        Me.Label13.Text = "Neutral source chromaticity:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 18)
        Me.Label28.TabIndex = 87
        Me.Label28.Text = "Third:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 79)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 18)
        Me.Label27.TabIndex = 86
        Me.Label27.Text = "Second:"
        '
        'CNVal
        '
        Me.CNVal.Controls.Add(Me.pendiceny)
        Me.CNVal.Controls.Add(Me.pendicenx)
        Me.CNVal.Controls.Add(Me.txtxW)
        Me.CNVal.Controls.Add(Me.txtyW)
        Me.CNVal.Controls.Add(Me.lblxn)
        Me.CNVal.Controls.Add(Me.lblyn)
        Me.CNVal.Location = New System.Drawing.Point(9, 240)
        Me.CNVal.Name = "CNVal"
        Me.CNVal.Size = New System.Drawing.Size(264, 40)
        Me.CNVal.TabIndex = 83
        '
        'pendiceny
        '
        Me.pendiceny.AutoSize = True
        Me.pendiceny.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendiceny.ForeColor = System.Drawing.Color.Black
        Me.pendiceny.Location = New System.Drawing.Point(152, 19)
        Me.pendiceny.Name = "pendiceny"
        Me.pendiceny.Size = New System.Drawing.Size(38, 9)
        Me.pendiceny.TabIndex = 85
        Me.pendiceny.Text = "SDO,10,n"
        Me.pendiceny.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtxW
        '
        Me.txtxW.Location = New System.Drawing.Point(58, 7)
        Me.txtxW.Name = "txtxW"
        Me.txtxW.Size = New System.Drawing.Size(69, 24)
        Me.txtxW.TabIndex = 43
        Me.txtxW.Text = "0.3127"
        Me.txtxW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyW
        '
        Me.txtyW.Location = New System.Drawing.Point(191, 6)
        Me.txtyW.Name = "txtyW"
        Me.txtyW.Size = New System.Drawing.Size(69, 24)
        Me.txtyW.TabIndex = 44
        Me.txtyW.Text = "0.3290"
        Me.txtyW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblxn
        '
        Me.lblxn.AutoSize = True
        Me.lblxn.Location = New System.Drawing.Point(6, 10)
        Me.lblxn.Name = "lblxn"
        Me.lblxn.Size = New System.Drawing.Size(15, 18)
        Me.lblxn.TabIndex = 45
        Me.lblxn.Text = "x"
        Me.lblxn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyn
        '
        Me.lblyn.AutoSize = True
        Me.lblyn.Location = New System.Drawing.Point(138, 9)
        Me.lblyn.Name = "lblyn"
        Me.lblyn.Size = New System.Drawing.Size(15, 18)
        Me.lblyn.TabIndex = 46
        Me.lblyn.Text = "y"
        Me.lblyn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendicenx
        '
        Me.pendicenx.AutoSize = True
        Me.pendicenx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendicenx.ForeColor = System.Drawing.Color.Black
        Me.pendicenx.Location = New System.Drawing.Point(20, 21)
        Me.pendicenx.Name = "pendicenx"
        Me.pendicenx.Size = New System.Drawing.Size(38, 9)
        Me.pendicenx.TabIndex = 65
        Me.pendicenx.Text = "SDO,10,n"
        Me.pendicenx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.pendice4)
        Me.Panel2.Controls.Add(Me.pendice3)
        Me.Panel2.Controls.Add(Me.lblxb)
        Me.Panel2.Controls.Add(Me.txtBy)
        Me.Panel2.Controls.Add(Me.lblyb)
        Me.Panel2.Controls.Add(Me.txtBx)
        Me.Panel2.Location = New System.Drawing.Point(9, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(264, 40)
        Me.Panel2.TabIndex = 86
        '
        'pendice4
        '
        Me.pendice4.AutoSize = True
        Me.pendice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice4.ForeColor = System.Drawing.Color.Black
        Me.pendice4.Location = New System.Drawing.Point(152, 21)
        Me.pendice4.Name = "pendice4"
        Me.pendice4.Size = New System.Drawing.Size(39, 9)
        Me.pendice4.TabIndex = 85
        Me.pendice4.Text = "SDO,10,B"
        Me.pendice4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxb
        '
        Me.lblxb.AutoSize = True
        Me.lblxb.Location = New System.Drawing.Point(6, 7)
        Me.lblxb.Name = "lblxb"
        Me.lblxb.Size = New System.Drawing.Size(15, 18)
        Me.lblxb.TabIndex = 45
        Me.lblxb.Text = "x"
        Me.lblxb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBy
        '
        Me.txtBy.Location = New System.Drawing.Point(191, 7)
        Me.txtBy.Name = "txtBy"
        Me.txtBy.Size = New System.Drawing.Size(69, 24)
        Me.txtBy.TabIndex = 33
        Me.txtBy.Text = "0.60"
        Me.txtBy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblyb
        '
        Me.lblyb.AutoSize = True
        Me.lblyb.Location = New System.Drawing.Point(138, 10)
        Me.lblyb.Name = "lblyb"
        Me.lblyb.Size = New System.Drawing.Size(15, 18)
        Me.lblyb.TabIndex = 46
        Me.lblyb.Text = "y"
        Me.lblyb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice3
        '
        Me.pendice3.AutoSize = True
        Me.pendice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice3.ForeColor = System.Drawing.Color.Black
        Me.pendice3.Location = New System.Drawing.Point(18, 21)
        Me.pendice3.Name = "pendice3"
        Me.pendice3.Size = New System.Drawing.Size(39, 9)
        Me.pendice3.TabIndex = 65
        Me.pendice3.Text = "SDO,10,B"
        Me.pendice3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBx
        '
        Me.txtBx.Location = New System.Drawing.Point(58, 7)
        Me.txtBx.Name = "txtBx"
        Me.txtBx.Size = New System.Drawing.Size(69, 24)
        Me.txtBx.TabIndex = 2
        Me.txtBx.Text = "0.30"
        Me.txtBx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 18)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "First:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pendice1)
        Me.Panel1.Controls.Add(Me.pendice2)
        Me.Panel1.Controls.Add(Me.lblxa)
        Me.Panel1.Controls.Add(Me.lblya)
        Me.Panel1.Controls.Add(Me.txtAx)
        Me.Panel1.Controls.Add(Me.txtAy)
        Me.Panel1.Location = New System.Drawing.Point(9, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(264, 40)
        Me.Panel1.TabIndex = 85
        '
        'pendice1
        '
        Me.pendice1.AutoSize = True
        Me.pendice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice1.ForeColor = System.Drawing.Color.Black
        Me.pendice1.Location = New System.Drawing.Point(18, 20)
        Me.pendice1.Name = "pendice1"
        Me.pendice1.Size = New System.Drawing.Size(39, 9)
        Me.pendice1.TabIndex = 65
        Me.pendice1.Text = "SDO,10,A"
        Me.pendice1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pendice2
        '
        Me.pendice2.AutoSize = True
        Me.pendice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendice2.ForeColor = System.Drawing.Color.Black
        Me.pendice2.Location = New System.Drawing.Point(152, 20)
        Me.pendice2.Name = "pendice2"
        Me.pendice2.Size = New System.Drawing.Size(39, 9)
        Me.pendice2.TabIndex = 85
        Me.pendice2.Text = "SDO,10,A"
        Me.pendice2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblxa
        '
        Me.lblxa.AutoSize = True
        Me.lblxa.Location = New System.Drawing.Point(6, 9)
        Me.lblxa.Name = "lblxa"
        Me.lblxa.Size = New System.Drawing.Size(15, 18)
        Me.lblxa.TabIndex = 45
        Me.lblxa.Text = "x"
        Me.lblxa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblya
        '
        Me.lblya.AutoSize = True
        Me.lblya.Location = New System.Drawing.Point(138, 9)
        Me.lblya.Name = "lblya"
        Me.lblya.Size = New System.Drawing.Size(15, 18)
        Me.lblya.TabIndex = 46
        Me.lblya.Text = "y"
        Me.lblya.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAx
        '
        Me.txtAx.Location = New System.Drawing.Point(58, 7)
        Me.txtAx.Name = "txtAx"
        Me.txtAx.Size = New System.Drawing.Size(69, 24)
        Me.txtAx.TabIndex = 0
        Me.txtAx.Text = "0.64"
        Me.txtAx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAy
        '
        Me.txtAy.Location = New System.Drawing.Point(191, 7)
        Me.txtAy.Name = "txtAy"
        Me.txtAy.Size = New System.Drawing.Size(69, 24)
        Me.txtAy.TabIndex = 1
        Me.txtAy.Text = "0.33"
        Me.txtAy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Location = New System.Drawing.Point(437, 292)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(98, 48)
        Me.ButtonCalcola.TabIndex = 32
        Me.ButtonCalcola.Text = "Compute"
        '
        'ButtonGrafici
        '
        Me.ButtonGrafici.Location = New System.Drawing.Point(600, 292)
        Me.ButtonGrafici.Name = "ButtonGrafici"
        Me.ButtonGrafici.Size = New System.Drawing.Size(128, 48)
        Me.ButtonGrafici.TabIndex = 74
        Me.ButtonGrafici.Text = "Show diagrams"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtZB)
        Me.GroupBox2.Controls.Add(Me.txtYB)
        Me.GroupBox2.Controls.Add(Me.txtXB)
        Me.GroupBox2.Controls.Add(Me.txtZG)
        Me.GroupBox2.Controls.Add(Me.txtYG)
        Me.GroupBox2.Controls.Add(Me.txtXG)
        Me.GroupBox2.Controls.Add(Me.txtXR)
        Me.GroupBox2.Controls.Add(Me.txtYR)
        Me.GroupBox2.Controls.Add(Me.txtZR)
        Me.GroupBox2.Location = New System.Drawing.Point(295, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(528, 114)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 29)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "="
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(444, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 25)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "x"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(422, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 91)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "|||"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(481, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 96)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "|A|" & Global.Microsoft.VisualBasic.ChrW(13) & "|B|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|C|"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(78, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 91)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "|||"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(7, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 88)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "|X|   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|Y|  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|Z|"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtZB
        '
        Me.txtZB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZB.Location = New System.Drawing.Point(316, 76)
        Me.txtZB.Name = "txtZB"
        Me.txtZB.ReadOnly = True
        Me.txtZB.Size = New System.Drawing.Size(100, 24)
        Me.txtZB.TabIndex = 47
        Me.txtZB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYB
        '
        Me.txtYB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYB.Location = New System.Drawing.Point(316, 47)
        Me.txtYB.Name = "txtYB"
        Me.txtYB.ReadOnly = True
        Me.txtYB.Size = New System.Drawing.Size(100, 24)
        Me.txtYB.TabIndex = 46
        Me.txtYB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXB
        '
        Me.txtXB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXB.Location = New System.Drawing.Point(316, 18)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.ReadOnly = True
        Me.txtXB.Size = New System.Drawing.Size(100, 24)
        Me.txtXB.TabIndex = 45
        Me.txtXB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZG
        '
        Me.txtZG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZG.Location = New System.Drawing.Point(210, 76)
        Me.txtZG.Name = "txtZG"
        Me.txtZG.ReadOnly = True
        Me.txtZG.Size = New System.Drawing.Size(100, 24)
        Me.txtZG.TabIndex = 11
        Me.txtZG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYG
        '
        Me.txtYG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYG.Location = New System.Drawing.Point(210, 49)
        Me.txtYG.Name = "txtYG"
        Me.txtYG.ReadOnly = True
        Me.txtYG.Size = New System.Drawing.Size(100, 24)
        Me.txtYG.TabIndex = 10
        Me.txtYG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXG
        '
        Me.txtXG.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXG.Location = New System.Drawing.Point(210, 18)
        Me.txtXG.Name = "txtXG"
        Me.txtXG.ReadOnly = True
        Me.txtXG.Size = New System.Drawing.Size(100, 24)
        Me.txtXG.TabIndex = 9
        Me.txtXG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXR
        '
        Me.txtXR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXR.Location = New System.Drawing.Point(104, 18)
        Me.txtXR.Name = "txtXR"
        Me.txtXR.ReadOnly = True
        Me.txtXR.Size = New System.Drawing.Size(100, 24)
        Me.txtXR.TabIndex = 1
        Me.txtXR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYR
        '
        Me.txtYR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYR.Location = New System.Drawing.Point(104, 48)
        Me.txtYR.Name = "txtYR"
        Me.txtYR.ReadOnly = True
        Me.txtYR.Size = New System.Drawing.Size(100, 24)
        Me.txtYR.TabIndex = 2
        Me.txtYR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZR
        '
        Me.txtZR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZR.Location = New System.Drawing.Point(104, 78)
        Me.txtZR.Name = "txtZR"
        Me.txtZR.ReadOnly = True
        Me.txtZR.Size = New System.Drawing.Size(100, 24)
        Me.txtZR.TabIndex = 3
        Me.txtZR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtZBI)
        Me.GroupBox4.Controls.Add(Me.txtYBI)
        Me.GroupBox4.Controls.Add(Me.txtXBI)
        Me.GroupBox4.Controls.Add(Me.txtZGI)
        Me.GroupBox4.Controls.Add(Me.txtYGI)
        Me.GroupBox4.Controls.Add(Me.txtXGI)
        Me.GroupBox4.Controls.Add(Me.txtXRI)
        Me.GroupBox4.Controls.Add(Me.txtYRI)
        Me.GroupBox4.Controls.Add(Me.txtZRI)
        Me.GroupBox4.Location = New System.Drawing.Point(295, 128)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(528, 114)
        Me.GroupBox4.TabIndex = 78
        Me.GroupBox4.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 29)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "="
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(444, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 25)
        Me.Label5.TabIndex = 81
        Me.Label5.Text = "x"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(422, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 97)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "|||"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(472, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 96)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "|X|" & Global.Microsoft.VisualBasic.ChrW(13) & "|Y|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|Z|"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(78, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 97)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "|||"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 88)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "|A|   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|B|  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|C|"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtZBI
        '
        Me.txtZBI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZBI.Location = New System.Drawing.Point(316, 78)
        Me.txtZBI.Name = "txtZBI"
        Me.txtZBI.ReadOnly = True
        Me.txtZBI.Size = New System.Drawing.Size(100, 24)
        Me.txtZBI.TabIndex = 47
        Me.txtZBI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYBI
        '
        Me.txtYBI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYBI.Location = New System.Drawing.Point(316, 49)
        Me.txtYBI.Name = "txtYBI"
        Me.txtYBI.ReadOnly = True
        Me.txtYBI.Size = New System.Drawing.Size(100, 24)
        Me.txtYBI.TabIndex = 46
        Me.txtYBI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXBI
        '
        Me.txtXBI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXBI.Location = New System.Drawing.Point(316, 23)
        Me.txtXBI.Name = "txtXBI"
        Me.txtXBI.ReadOnly = True
        Me.txtXBI.Size = New System.Drawing.Size(100, 24)
        Me.txtXBI.TabIndex = 45
        Me.txtXBI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZGI
        '
        Me.txtZGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZGI.Location = New System.Drawing.Point(210, 78)
        Me.txtZGI.Name = "txtZGI"
        Me.txtZGI.ReadOnly = True
        Me.txtZGI.Size = New System.Drawing.Size(100, 24)
        Me.txtZGI.TabIndex = 11
        Me.txtZGI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYGI
        '
        Me.txtYGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYGI.Location = New System.Drawing.Point(210, 50)
        Me.txtYGI.Name = "txtYGI"
        Me.txtYGI.ReadOnly = True
        Me.txtYGI.Size = New System.Drawing.Size(100, 24)
        Me.txtYGI.TabIndex = 10
        Me.txtYGI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXGI
        '
        Me.txtXGI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXGI.Location = New System.Drawing.Point(210, 23)
        Me.txtXGI.Name = "txtXGI"
        Me.txtXGI.ReadOnly = True
        Me.txtXGI.Size = New System.Drawing.Size(100, 24)
        Me.txtXGI.TabIndex = 9
        Me.txtXGI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtXRI
        '
        Me.txtXRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXRI.Location = New System.Drawing.Point(104, 23)
        Me.txtXRI.Name = "txtXRI"
        Me.txtXRI.ReadOnly = True
        Me.txtXRI.Size = New System.Drawing.Size(100, 24)
        Me.txtXRI.TabIndex = 1
        Me.txtXRI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtYRI
        '
        Me.txtYRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYRI.Location = New System.Drawing.Point(104, 50)
        Me.txtYRI.Name = "txtYRI"
        Me.txtYRI.ReadOnly = True
        Me.txtYRI.Size = New System.Drawing.Size(100, 24)
        Me.txtYRI.TabIndex = 2
        Me.txtYRI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZRI
        '
        Me.txtZRI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZRI.Location = New System.Drawing.Point(104, 78)
        Me.txtZRI.Name = "txtZRI"
        Me.txtZRI.ReadOnly = True
        Me.txtZRI.Size = New System.Drawing.Size(100, 24)
        Me.txtZRI.TabIndex = 3
        Me.txtZRI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(304, 253)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(131, 18)
        Me.Label29.TabIndex = 85
        Me.Label29.Text = "Luminance factor="
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEquation
        '
        Me.lblEquation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEquation.Location = New System.Drawing.Point(441, 249)
        Me.lblEquation.Name = "lblEquation"
        Me.lblEquation.Size = New System.Drawing.Size(312, 26)
        Me.lblEquation.TabIndex = 86
        Me.lblEquation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonCMF
        '
        Me.ButtonCMF.Location = New System.Drawing.Point(734, 292)
        Me.ButtonCMF.Name = "ButtonCMF"
        Me.ButtonCMF.Size = New System.Drawing.Size(98, 48)
        Me.ButtonCMF.TabIndex = 87
        Me.ButtonCMF.Text = "Show CMF"
        '
        'frmMatrix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(844, 350)
        Me.Controls.Add(Me.ButtonCMF)
        Me.Controls.Add(Me.lblEquation)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.ButtonCalcola)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonGrafici)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmMatrix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transformation matrix"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.CNVal.ResumeLayout(False)
        Me.CNVal.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonGrafici As System.Windows.Forms.Button
    Friend WithEvents txtBy As System.Windows.Forms.TextBox
    Friend WithEvents txtCy As System.Windows.Forms.TextBox
    Friend WithEvents txtCx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtZB As System.Windows.Forms.TextBox
    Friend WithEvents txtYB As System.Windows.Forms.TextBox
    Friend WithEvents txtXB As System.Windows.Forms.TextBox
    Friend WithEvents txtZG As System.Windows.Forms.TextBox
    Friend WithEvents txtYG As System.Windows.Forms.TextBox
    Friend WithEvents txtXG As System.Windows.Forms.TextBox
    Friend WithEvents txtXR As System.Windows.Forms.TextBox
    Friend WithEvents txtYR As System.Windows.Forms.TextBox
    Friend WithEvents txtZR As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtZBI As System.Windows.Forms.TextBox
    Friend WithEvents txtYBI As System.Windows.Forms.TextBox
    Friend WithEvents txtXBI As System.Windows.Forms.TextBox
    Friend WithEvents txtZGI As System.Windows.Forms.TextBox
    Friend WithEvents txtYGI As System.Windows.Forms.TextBox
    Friend WithEvents txtXGI As System.Windows.Forms.TextBox
    Friend WithEvents txtXRI As System.Windows.Forms.TextBox
    Friend WithEvents txtYRI As System.Windows.Forms.TextBox
    Friend WithEvents txtZRI As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CNVal As System.Windows.Forms.Panel
    Friend WithEvents txtxW As System.Windows.Forms.TextBox
    Friend WithEvents txtyW As System.Windows.Forms.TextBox
    Friend WithEvents lblxn As System.Windows.Forms.Label
    Friend WithEvents lblyn As System.Windows.Forms.Label
    Friend WithEvents pendicenx As System.Windows.Forms.Label
    Friend WithEvents pendiceny As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pendice2 As System.Windows.Forms.Label
    Friend WithEvents lblxa As System.Windows.Forms.Label
    Friend WithEvents lblya As System.Windows.Forms.Label
    Friend WithEvents pendice1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pendice4 As System.Windows.Forms.Label
    Friend WithEvents lblxb As System.Windows.Forms.Label
    Friend WithEvents lblyb As System.Windows.Forms.Label
    Friend WithEvents pendice3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents pendice6 As System.Windows.Forms.Label
    Friend WithEvents lblxc As System.Windows.Forms.Label
    Friend WithEvents lblyc As System.Windows.Forms.Label
    Friend WithEvents pendice5 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblEquation As System.Windows.Forms.Label
    Friend WithEvents ButtonCMF As System.Windows.Forms.Button
End Class
