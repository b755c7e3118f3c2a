<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupMonitor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtxRCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyRCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyRCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxRCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtyGCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtxGCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyBCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtxBCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyBCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxBCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtyGCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxGCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtyWCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtxWCIE31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyWCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxWCIE64 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents ComboMonitor As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents GroupBoxValori As System.Windows.Forms.GroupBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents lbllm As System.Windows.Forms.Label
    Friend WithEvents PanelModel As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtxRCIE31 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtyRCIE31 = New System.Windows.Forms.TextBox
        Me.txtyGCIE31 = New System.Windows.Forms.TextBox
        Me.txtxGCIE31 = New System.Windows.Forms.TextBox
        Me.txtyBCIE31 = New System.Windows.Forms.TextBox
        Me.txtxBCIE31 = New System.Windows.Forms.TextBox
        Me.txtyWCIE31 = New System.Windows.Forms.TextBox
        Me.txtxWCIE31 = New System.Windows.Forms.TextBox
        Me.txtyWCIE64 = New System.Windows.Forms.TextBox
        Me.txtxWCIE64 = New System.Windows.Forms.TextBox
        Me.txtyBCIE64 = New System.Windows.Forms.TextBox
        Me.txtxBCIE64 = New System.Windows.Forms.TextBox
        Me.txtyGCIE64 = New System.Windows.Forms.TextBox
        Me.txtxGCIE64 = New System.Windows.Forms.TextBox
        Me.txtyRCIE64 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtxRCIE64 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmdSave = New System.Windows.Forms.Button
        Me.ComboMonitor = New System.Windows.Forms.ComboBox
        Me.GroupBoxValori = New System.Windows.Forms.GroupBox
        Me.txtyGCIESDO64 = New System.Windows.Forms.TextBox
        Me.txtxGCIESDO64 = New System.Windows.Forms.TextBox
        Me.txtyRCIESDO64 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtxRCIESDO64 = New System.Windows.Forms.TextBox
        Me.txtxRCIESDO31 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtyRCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtyGCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtxGCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtyBCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtxBCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtyWCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtxWCIESDO31 = New System.Windows.Forms.TextBox
        Me.txtyWCIESDO64 = New System.Windows.Forms.TextBox
        Me.txtxWCIESDO64 = New System.Windows.Forms.TextBox
        Me.txtyBCIESDO64 = New System.Windows.Forms.TextBox
        Me.txtxBCIESDO64 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtyWSS10 = New System.Windows.Forms.TextBox
        Me.txtxWSS10 = New System.Windows.Forms.TextBox
        Me.txtyBSS10 = New System.Windows.Forms.TextBox
        Me.txtxBSS10 = New System.Windows.Forms.TextBox
        Me.txtyGSS10 = New System.Windows.Forms.TextBox
        Me.txtxGSS10 = New System.Windows.Forms.TextBox
        Me.txtyRSS10 = New System.Windows.Forms.TextBox
        Me.txtxRSS10 = New System.Windows.Forms.TextBox
        Me.txtyGSS2 = New System.Windows.Forms.TextBox
        Me.txtxGSS2 = New System.Windows.Forms.TextBox
        Me.txtyRSS2 = New System.Windows.Forms.TextBox
        Me.txtxRSS2 = New System.Windows.Forms.TextBox
        Me.txtyWSS2 = New System.Windows.Forms.TextBox
        Me.txtxWSS2 = New System.Windows.Forms.TextBox
        Me.txtyBSS2 = New System.Windows.Forms.TextBox
        Me.txtxBSS2 = New System.Windows.Forms.TextBox
        Me.txtyWVOS = New System.Windows.Forms.TextBox
        Me.txtxWVOS = New System.Windows.Forms.TextBox
        Me.txtyBVOS = New System.Windows.Forms.TextBox
        Me.txtxBVOS = New System.Windows.Forms.TextBox
        Me.txtyGVOS = New System.Windows.Forms.TextBox
        Me.txtxGVOS = New System.Windows.Forms.TextBox
        Me.txtyRVOS = New System.Windows.Forms.TextBox
        Me.txtxRVOS = New System.Windows.Forms.TextBox
        Me.ButtonShowMatrix = New System.Windows.Forms.Button
        Me.lblNote = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PanelModel = New System.Windows.Forms.Panel
        Me.lbllm = New System.Windows.Forms.Label
        Me.txtModel = New System.Windows.Forms.TextBox
        Me.ButtonShowSettings = New System.Windows.Forms.Button
        Me.ButtonShowGamut = New System.Windows.Forms.Button
        Me.GroupBoxValori.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelModel.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtxRCIE31
        '
        Me.txtxRCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRCIE31.Location = New System.Drawing.Point(84, 43)
        Me.txtxRCIE31.Name = "txtxRCIE31"
        Me.txtxRCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtxRCIE31.TabIndex = 1
        Me.txtxRCIE31.Text = "0.00001"
        Me.txtxRCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "CIE '31"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtyRCIE31
        '
        Me.txtyRCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRCIE31.Location = New System.Drawing.Point(84, 67)
        Me.txtyRCIE31.Name = "txtyRCIE31"
        Me.txtyRCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtyRCIE31.TabIndex = 2
        Me.txtyRCIE31.Text = "0.00001"
        Me.txtyRCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyGCIE31
        '
        Me.txtyGCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGCIE31.Location = New System.Drawing.Point(84, 131)
        Me.txtyGCIE31.Name = "txtyGCIE31"
        Me.txtyGCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtyGCIE31.TabIndex = 4
        Me.txtyGCIE31.Text = "0.00001"
        Me.txtyGCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGCIE31
        '
        Me.txtxGCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGCIE31.Location = New System.Drawing.Point(84, 107)
        Me.txtxGCIE31.Name = "txtxGCIE31"
        Me.txtxGCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtxGCIE31.TabIndex = 3
        Me.txtxGCIE31.Text = "0.00001"
        Me.txtxGCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBCIE31
        '
        Me.txtyBCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBCIE31.Location = New System.Drawing.Point(84, 195)
        Me.txtyBCIE31.Name = "txtyBCIE31"
        Me.txtyBCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtyBCIE31.TabIndex = 6
        Me.txtyBCIE31.Text = "0.00001"
        Me.txtyBCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBCIE31
        '
        Me.txtxBCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBCIE31.Location = New System.Drawing.Point(84, 171)
        Me.txtxBCIE31.Name = "txtxBCIE31"
        Me.txtxBCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtxBCIE31.TabIndex = 5
        Me.txtxBCIE31.Text = "0.00001"
        Me.txtxBCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyWCIE31
        '
        Me.txtyWCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWCIE31.Location = New System.Drawing.Point(84, 259)
        Me.txtyWCIE31.Name = "txtyWCIE31"
        Me.txtyWCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtyWCIE31.TabIndex = 8
        Me.txtyWCIE31.Text = "0.00001"
        Me.txtyWCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWCIE31
        '
        Me.txtxWCIE31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWCIE31.Location = New System.Drawing.Point(84, 235)
        Me.txtxWCIE31.Name = "txtxWCIE31"
        Me.txtxWCIE31.Size = New System.Drawing.Size(77, 24)
        Me.txtxWCIE31.TabIndex = 7
        Me.txtxWCIE31.Text = "0.00001"
        Me.txtxWCIE31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyWCIE64
        '
        Me.txtyWCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWCIE64.Location = New System.Drawing.Point(196, 259)
        Me.txtyWCIE64.Name = "txtyWCIE64"
        Me.txtyWCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtyWCIE64.TabIndex = 16
        Me.txtyWCIE64.Text = "0.00001"
        Me.txtyWCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWCIE64
        '
        Me.txtxWCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWCIE64.Location = New System.Drawing.Point(196, 235)
        Me.txtxWCIE64.Name = "txtxWCIE64"
        Me.txtxWCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtxWCIE64.TabIndex = 15
        Me.txtxWCIE64.Text = "0.00001"
        Me.txtxWCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBCIE64
        '
        Me.txtyBCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBCIE64.Location = New System.Drawing.Point(197, 195)
        Me.txtyBCIE64.Name = "txtyBCIE64"
        Me.txtyBCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtyBCIE64.TabIndex = 14
        Me.txtyBCIE64.Text = "0.00001"
        Me.txtyBCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBCIE64
        '
        Me.txtxBCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBCIE64.Location = New System.Drawing.Point(197, 171)
        Me.txtxBCIE64.Name = "txtxBCIE64"
        Me.txtxBCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtxBCIE64.TabIndex = 13
        Me.txtxBCIE64.Text = "0.00001"
        Me.txtxBCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyGCIE64
        '
        Me.txtyGCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGCIE64.Location = New System.Drawing.Point(197, 131)
        Me.txtyGCIE64.Name = "txtyGCIE64"
        Me.txtyGCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtyGCIE64.TabIndex = 12
        Me.txtyGCIE64.Text = "0.00001"
        Me.txtyGCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGCIE64
        '
        Me.txtxGCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGCIE64.Location = New System.Drawing.Point(197, 107)
        Me.txtxGCIE64.Name = "txtxGCIE64"
        Me.txtxGCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtxGCIE64.TabIndex = 11
        Me.txtxGCIE64.Text = "0.00001"
        Me.txtxGCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyRCIE64
        '
        Me.txtyRCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRCIE64.Location = New System.Drawing.Point(197, 67)
        Me.txtyRCIE64.Name = "txtyRCIE64"
        Me.txtyRCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtyRCIE64.TabIndex = 10
        Me.txtyRCIE64.Text = "0.00001"
        Me.txtyRCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(194, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 18)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "CIE '64"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtxRCIE64
        '
        Me.txtxRCIE64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRCIE64.Location = New System.Drawing.Point(197, 43)
        Me.txtxRCIE64.Name = "txtxRCIE64"
        Me.txtxRCIE64.Size = New System.Drawing.Size(77, 24)
        Me.txtxRCIE64.TabIndex = 9
        Me.txtxRCIE64.Text = "0.00001"
        Me.txtxRCIE64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 18)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "x"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(63, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 18)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "y"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(63, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 18)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "y"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(63, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 18)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "x"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(63, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 18)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "y"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(63, 238)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 18)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "x"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(63, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 18)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "y"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(63, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 18)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "x"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(4, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 24)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "Red"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(4, 115)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Green"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(4, 179)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 24)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Blue"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 243)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 24)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "White"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdOK
        '
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(954, 388)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(48, 48)
        Me.cmdOK.TabIndex = 30
        Me.cmdOK.TabStop = False
        Me.cmdOK.Text = "←"
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(814, 388)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(64, 48)
        Me.cmdCancel.TabIndex = 28
        Me.cmdCancel.TabStop = False
        Me.cmdCancel.Text = "Cancel"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(533, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 18)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "VOS"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(884, 388)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(64, 48)
        Me.cmdSave.TabIndex = 29
        Me.cmdSave.TabStop = False
        Me.cmdSave.Text = "Save"
        '
        'ComboMonitor
        '
        Me.ComboMonitor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboMonitor.Items.AddRange(New Object() {"sRGB", "Custom 1", "Custom 2", "Custom 3", "Custom 4"})
        Me.ComboMonitor.Location = New System.Drawing.Point(16, 32)
        Me.ComboMonitor.Name = "ComboMonitor"
        Me.ComboMonitor.Size = New System.Drawing.Size(121, 26)
        Me.ComboMonitor.TabIndex = 72
        '
        'GroupBoxValori
        '
        Me.GroupBoxValori.Controls.Add(Me.txtyGCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.txtxGCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.txtyRCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.Label12)
        Me.GroupBoxValori.Controls.Add(Me.txtxRCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.txtxRCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.Label20)
        Me.GroupBoxValori.Controls.Add(Me.txtyRCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtyGCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtxGCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtyBCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtxBCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtyWCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtxWCIESDO31)
        Me.GroupBoxValori.Controls.Add(Me.txtyWCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.txtxWCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.txtyBCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.txtxBCIESDO64)
        Me.GroupBoxValori.Controls.Add(Me.Label9)
        Me.GroupBoxValori.Controls.Add(Me.Label6)
        Me.GroupBoxValori.Controls.Add(Me.txtyWSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtxWSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtyBSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtxBSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtyGSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtxGSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtyRSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtxRSS10)
        Me.GroupBoxValori.Controls.Add(Me.txtyGSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtxGSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtyRSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtxRSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtyWSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtxWSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtyBSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtxBSS2)
        Me.GroupBoxValori.Controls.Add(Me.txtyWVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtxWVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtyBVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtxBVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtyGVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtxGVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtyRVOS)
        Me.GroupBoxValori.Controls.Add(Me.txtxRVOS)
        Me.GroupBoxValori.Controls.Add(Me.Label4)
        Me.GroupBoxValori.Controls.Add(Me.Label7)
        Me.GroupBoxValori.Controls.Add(Me.Label8)
        Me.GroupBoxValori.Controls.Add(Me.Label10)
        Me.GroupBoxValori.Controls.Add(Me.Label11)
        Me.GroupBoxValori.Controls.Add(Me.Label13)
        Me.GroupBoxValori.Controls.Add(Me.Label14)
        Me.GroupBoxValori.Controls.Add(Me.Label15)
        Me.GroupBoxValori.Controls.Add(Me.Label16)
        Me.GroupBoxValori.Controls.Add(Me.Label17)
        Me.GroupBoxValori.Controls.Add(Me.Label18)
        Me.GroupBoxValori.Controls.Add(Me.Label3)
        Me.GroupBoxValori.Controls.Add(Me.txtyGCIE64)
        Me.GroupBoxValori.Controls.Add(Me.txtxGCIE64)
        Me.GroupBoxValori.Controls.Add(Me.txtyRCIE64)
        Me.GroupBoxValori.Controls.Add(Me.Label2)
        Me.GroupBoxValori.Controls.Add(Me.txtxRCIE64)
        Me.GroupBoxValori.Controls.Add(Me.Label19)
        Me.GroupBoxValori.Controls.Add(Me.txtxRCIE31)
        Me.GroupBoxValori.Controls.Add(Me.Label1)
        Me.GroupBoxValori.Controls.Add(Me.txtyRCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtyGCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtxGCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtyBCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtxBCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtyWCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtxWCIE31)
        Me.GroupBoxValori.Controls.Add(Me.txtyWCIE64)
        Me.GroupBoxValori.Controls.Add(Me.txtxWCIE64)
        Me.GroupBoxValori.Controls.Add(Me.txtyBCIE64)
        Me.GroupBoxValori.Controls.Add(Me.txtxBCIE64)
        Me.GroupBoxValori.Location = New System.Drawing.Point(12, 90)
        Me.GroupBoxValori.Name = "GroupBoxValori"
        Me.GroupBoxValori.Size = New System.Drawing.Size(866, 290)
        Me.GroupBoxValori.TabIndex = 73
        Me.GroupBoxValori.TabStop = False
        '
        'txtyGCIESDO64
        '
        Me.txtyGCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGCIESDO64.Location = New System.Drawing.Point(423, 131)
        Me.txtyGCIESDO64.Name = "txtyGCIESDO64"
        Me.txtyGCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtyGCIESDO64.TabIndex = 83
        Me.txtyGCIESDO64.Text = "0.00001"
        Me.txtyGCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGCIESDO64
        '
        Me.txtxGCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGCIESDO64.Location = New System.Drawing.Point(423, 107)
        Me.txtxGCIESDO64.Name = "txtxGCIESDO64"
        Me.txtxGCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtxGCIESDO64.TabIndex = 82
        Me.txtxGCIESDO64.Text = "0.00001"
        Me.txtxGCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyRCIESDO64
        '
        Me.txtyRCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRCIESDO64.Location = New System.Drawing.Point(423, 67)
        Me.txtyRCIESDO64.Name = "txtyRCIESDO64"
        Me.txtyRCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtyRCIESDO64.TabIndex = 81
        Me.txtyRCIESDO64.Text = "0.00001"
        Me.txtyRCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(420, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 18)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "CIE SDO '64"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtxRCIESDO64
        '
        Me.txtxRCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRCIESDO64.Location = New System.Drawing.Point(423, 43)
        Me.txtxRCIESDO64.Name = "txtxRCIESDO64"
        Me.txtxRCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtxRCIESDO64.TabIndex = 80
        Me.txtxRCIESDO64.Text = "0.00001"
        Me.txtxRCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxRCIESDO31
        '
        Me.txtxRCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRCIESDO31.Location = New System.Drawing.Point(310, 43)
        Me.txtxRCIESDO31.Name = "txtxRCIESDO31"
        Me.txtxRCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtxRCIESDO31.TabIndex = 72
        Me.txtxRCIESDO31.Text = "0.00001"
        Me.txtxRCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(307, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 18)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "CIE SDO '31"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtyRCIESDO31
        '
        Me.txtyRCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRCIESDO31.Location = New System.Drawing.Point(310, 67)
        Me.txtyRCIESDO31.Name = "txtyRCIESDO31"
        Me.txtyRCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtyRCIESDO31.TabIndex = 73
        Me.txtyRCIESDO31.Text = "0.00001"
        Me.txtyRCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyGCIESDO31
        '
        Me.txtyGCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGCIESDO31.Location = New System.Drawing.Point(310, 131)
        Me.txtyGCIESDO31.Name = "txtyGCIESDO31"
        Me.txtyGCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtyGCIESDO31.TabIndex = 75
        Me.txtyGCIESDO31.Text = "0.00001"
        Me.txtyGCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGCIESDO31
        '
        Me.txtxGCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGCIESDO31.Location = New System.Drawing.Point(310, 107)
        Me.txtxGCIESDO31.Name = "txtxGCIESDO31"
        Me.txtxGCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtxGCIESDO31.TabIndex = 74
        Me.txtxGCIESDO31.Text = "0.00001"
        Me.txtxGCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBCIESDO31
        '
        Me.txtyBCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBCIESDO31.Location = New System.Drawing.Point(310, 195)
        Me.txtyBCIESDO31.Name = "txtyBCIESDO31"
        Me.txtyBCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtyBCIESDO31.TabIndex = 77
        Me.txtyBCIESDO31.Text = "0.00001"
        Me.txtyBCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBCIESDO31
        '
        Me.txtxBCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBCIESDO31.Location = New System.Drawing.Point(310, 171)
        Me.txtxBCIESDO31.Name = "txtxBCIESDO31"
        Me.txtxBCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtxBCIESDO31.TabIndex = 76
        Me.txtxBCIESDO31.Text = "0.00001"
        Me.txtxBCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyWCIESDO31
        '
        Me.txtyWCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWCIESDO31.Location = New System.Drawing.Point(310, 259)
        Me.txtyWCIESDO31.Name = "txtyWCIESDO31"
        Me.txtyWCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtyWCIESDO31.TabIndex = 79
        Me.txtyWCIESDO31.Text = "0.00001"
        Me.txtyWCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWCIESDO31
        '
        Me.txtxWCIESDO31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWCIESDO31.Location = New System.Drawing.Point(310, 235)
        Me.txtxWCIESDO31.Name = "txtxWCIESDO31"
        Me.txtxWCIESDO31.Size = New System.Drawing.Size(77, 24)
        Me.txtxWCIESDO31.TabIndex = 78
        Me.txtxWCIESDO31.Text = "0.00001"
        Me.txtxWCIESDO31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyWCIESDO64
        '
        Me.txtyWCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWCIESDO64.Location = New System.Drawing.Point(422, 259)
        Me.txtyWCIESDO64.Name = "txtyWCIESDO64"
        Me.txtyWCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtyWCIESDO64.TabIndex = 88
        Me.txtyWCIESDO64.Text = "0.00001"
        Me.txtyWCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWCIESDO64
        '
        Me.txtxWCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWCIESDO64.Location = New System.Drawing.Point(422, 235)
        Me.txtxWCIESDO64.Name = "txtxWCIESDO64"
        Me.txtxWCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtxWCIESDO64.TabIndex = 87
        Me.txtxWCIESDO64.Text = "0.00001"
        Me.txtxWCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBCIESDO64
        '
        Me.txtyBCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBCIESDO64.Location = New System.Drawing.Point(423, 195)
        Me.txtyBCIESDO64.Name = "txtyBCIESDO64"
        Me.txtyBCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtyBCIESDO64.TabIndex = 85
        Me.txtyBCIESDO64.Text = "0.00001"
        Me.txtyBCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBCIESDO64
        '
        Me.txtxBCIESDO64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBCIESDO64.Location = New System.Drawing.Point(423, 171)
        Me.txtxBCIESDO64.Name = "txtxBCIESDO64"
        Me.txtxBCIESDO64.Size = New System.Drawing.Size(77, 24)
        Me.txtxBCIESDO64.TabIndex = 84
        Me.txtxBCIESDO64.Text = "0.00001"
        Me.txtxBCIESDO64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(759, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 18)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "FUND CIE 10°"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(646, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 18)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "FUND CIE "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtyWSS10
        '
        Me.txtyWSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWSS10.Location = New System.Drawing.Point(759, 259)
        Me.txtyWSS10.Name = "txtyWSS10"
        Me.txtyWSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtyWSS10.TabIndex = 68
        Me.txtyWSS10.Text = "0.00001"
        Me.txtyWSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWSS10
        '
        Me.txtxWSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWSS10.Location = New System.Drawing.Point(759, 235)
        Me.txtxWSS10.Name = "txtxWSS10"
        Me.txtxWSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtxWSS10.TabIndex = 67
        Me.txtxWSS10.Text = "0.00001"
        Me.txtxWSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBSS10
        '
        Me.txtyBSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBSS10.Location = New System.Drawing.Point(759, 195)
        Me.txtyBSS10.Name = "txtyBSS10"
        Me.txtyBSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtyBSS10.TabIndex = 66
        Me.txtyBSS10.Text = "0.00001"
        Me.txtyBSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBSS10
        '
        Me.txtxBSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBSS10.Location = New System.Drawing.Point(759, 171)
        Me.txtxBSS10.Name = "txtxBSS10"
        Me.txtxBSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtxBSS10.TabIndex = 65
        Me.txtxBSS10.Text = "0.00001"
        Me.txtxBSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyGSS10
        '
        Me.txtyGSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGSS10.Location = New System.Drawing.Point(759, 131)
        Me.txtyGSS10.Name = "txtyGSS10"
        Me.txtyGSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtyGSS10.TabIndex = 64
        Me.txtyGSS10.Text = "0.00001"
        Me.txtyGSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGSS10
        '
        Me.txtxGSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGSS10.Location = New System.Drawing.Point(759, 107)
        Me.txtxGSS10.Name = "txtxGSS10"
        Me.txtxGSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtxGSS10.TabIndex = 63
        Me.txtxGSS10.Text = "0.00001"
        Me.txtxGSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyRSS10
        '
        Me.txtyRSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRSS10.Location = New System.Drawing.Point(759, 67)
        Me.txtyRSS10.Name = "txtyRSS10"
        Me.txtyRSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtyRSS10.TabIndex = 62
        Me.txtyRSS10.Text = "0.00001"
        Me.txtyRSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxRSS10
        '
        Me.txtxRSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRSS10.Location = New System.Drawing.Point(759, 43)
        Me.txtxRSS10.Name = "txtxRSS10"
        Me.txtxRSS10.Size = New System.Drawing.Size(77, 24)
        Me.txtxRSS10.TabIndex = 61
        Me.txtxRSS10.Text = "0.00001"
        Me.txtxRSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyGSS2
        '
        Me.txtyGSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGSS2.Location = New System.Drawing.Point(649, 131)
        Me.txtyGSS2.Name = "txtyGSS2"
        Me.txtyGSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtyGSS2.TabIndex = 56
        Me.txtyGSS2.Text = "0.00001"
        Me.txtyGSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGSS2
        '
        Me.txtxGSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGSS2.Location = New System.Drawing.Point(649, 107)
        Me.txtxGSS2.Name = "txtxGSS2"
        Me.txtxGSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtxGSS2.TabIndex = 55
        Me.txtxGSS2.Text = "0.00001"
        Me.txtxGSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyRSS2
        '
        Me.txtyRSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRSS2.Location = New System.Drawing.Point(649, 67)
        Me.txtyRSS2.Name = "txtyRSS2"
        Me.txtyRSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtyRSS2.TabIndex = 54
        Me.txtyRSS2.Text = "0.00001"
        Me.txtyRSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxRSS2
        '
        Me.txtxRSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRSS2.Location = New System.Drawing.Point(649, 43)
        Me.txtxRSS2.Name = "txtxRSS2"
        Me.txtxRSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtxRSS2.TabIndex = 53
        Me.txtxRSS2.Text = "0.00001"
        Me.txtxRSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyWSS2
        '
        Me.txtyWSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWSS2.Location = New System.Drawing.Point(649, 259)
        Me.txtyWSS2.Name = "txtyWSS2"
        Me.txtyWSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtyWSS2.TabIndex = 60
        Me.txtyWSS2.Text = "0.00001"
        Me.txtyWSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWSS2
        '
        Me.txtxWSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWSS2.Location = New System.Drawing.Point(649, 235)
        Me.txtxWSS2.Name = "txtxWSS2"
        Me.txtxWSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtxWSS2.TabIndex = 59
        Me.txtxWSS2.Text = "0.00001"
        Me.txtxWSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBSS2
        '
        Me.txtyBSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBSS2.Location = New System.Drawing.Point(649, 195)
        Me.txtyBSS2.Name = "txtyBSS2"
        Me.txtyBSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtyBSS2.TabIndex = 58
        Me.txtyBSS2.Text = "0.00001"
        Me.txtyBSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBSS2
        '
        Me.txtxBSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBSS2.Location = New System.Drawing.Point(649, 171)
        Me.txtxBSS2.Name = "txtxBSS2"
        Me.txtxBSS2.Size = New System.Drawing.Size(77, 24)
        Me.txtxBSS2.TabIndex = 57
        Me.txtxBSS2.Text = "0.00001"
        Me.txtxBSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyWVOS
        '
        Me.txtyWVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyWVOS.Location = New System.Drawing.Point(536, 259)
        Me.txtyWVOS.Name = "txtyWVOS"
        Me.txtyWVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtyWVOS.TabIndex = 52
        Me.txtyWVOS.Text = "0.00001"
        Me.txtyWVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxWVOS
        '
        Me.txtxWVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxWVOS.Location = New System.Drawing.Point(536, 235)
        Me.txtxWVOS.Name = "txtxWVOS"
        Me.txtxWVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtxWVOS.TabIndex = 51
        Me.txtxWVOS.Text = "0.00001"
        Me.txtxWVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyBVOS
        '
        Me.txtyBVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyBVOS.Location = New System.Drawing.Point(536, 195)
        Me.txtyBVOS.Name = "txtyBVOS"
        Me.txtyBVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtyBVOS.TabIndex = 50
        Me.txtyBVOS.Text = "0.00001"
        Me.txtyBVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxBVOS
        '
        Me.txtxBVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxBVOS.Location = New System.Drawing.Point(536, 171)
        Me.txtxBVOS.Name = "txtxBVOS"
        Me.txtxBVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtxBVOS.TabIndex = 49
        Me.txtxBVOS.Text = "0.00001"
        Me.txtxBVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyGVOS
        '
        Me.txtyGVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyGVOS.Location = New System.Drawing.Point(536, 131)
        Me.txtyGVOS.Name = "txtyGVOS"
        Me.txtyGVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtyGVOS.TabIndex = 48
        Me.txtyGVOS.Text = "0.00001"
        Me.txtyGVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxGVOS
        '
        Me.txtxGVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxGVOS.Location = New System.Drawing.Point(536, 107)
        Me.txtxGVOS.Name = "txtxGVOS"
        Me.txtxGVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtxGVOS.TabIndex = 47
        Me.txtxGVOS.Text = "0.00001"
        Me.txtxGVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtyRVOS
        '
        Me.txtyRVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtyRVOS.Location = New System.Drawing.Point(536, 67)
        Me.txtyRVOS.Name = "txtyRVOS"
        Me.txtyRVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtyRVOS.TabIndex = 46
        Me.txtyRVOS.Text = "0.00001"
        Me.txtyRVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtxRVOS
        '
        Me.txtxRVOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtxRVOS.Location = New System.Drawing.Point(536, 43)
        Me.txtxRVOS.Name = "txtxRVOS"
        Me.txtxRVOS.Size = New System.Drawing.Size(77, 24)
        Me.txtxRVOS.TabIndex = 45
        Me.txtxRVOS.Text = "0.00001"
        Me.txtxRVOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonShowMatrix
        '
        Me.ButtonShowMatrix.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowMatrix.Location = New System.Drawing.Point(884, 321)
        Me.ButtonShowMatrix.Name = "ButtonShowMatrix"
        Me.ButtonShowMatrix.Size = New System.Drawing.Size(120, 48)
        Me.ButtonShowMatrix.TabIndex = 53
        Me.ButtonShowMatrix.TabStop = False
        Me.ButtonShowMatrix.Text = "Show Matrix"
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.Red
        Me.lblNote.Location = New System.Drawing.Point(25, 120)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(514, 40)
        Me.lblNote.TabIndex = 74
        Me.lblNote.Text = "Using sRGB monitor you cannot see the difference among the observers"
        Me.lblNote.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(561, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(271, 40)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "To affect modifies you need to close all open applications and RESTART Color && C" & _
            "olorimetry"
        Me.Label5.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboMonitor)
        Me.GroupBox1.Controls.Add(Me.PanelModel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 72)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Monitor"
        '
        'PanelModel
        '
        Me.PanelModel.Controls.Add(Me.lbllm)
        Me.PanelModel.Controls.Add(Me.txtModel)
        Me.PanelModel.Location = New System.Drawing.Point(144, 24)
        Me.PanelModel.Name = "PanelModel"
        Me.PanelModel.Size = New System.Drawing.Size(280, 40)
        Me.PanelModel.TabIndex = 77
        '
        'lbllm
        '
        Me.lbllm.Location = New System.Drawing.Point(16, 8)
        Me.lbllm.Name = "lbllm"
        Me.lbllm.Size = New System.Drawing.Size(64, 24)
        Me.lbllm.TabIndex = 73
        Me.lbllm.Text = "Model"
        Me.lbllm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(80, 8)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(192, 24)
        Me.txtModel.TabIndex = 74
        Me.txtModel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonShowSettings
        '
        Me.ButtonShowSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowSettings.Location = New System.Drawing.Point(884, 257)
        Me.ButtonShowSettings.Name = "ButtonShowSettings"
        Me.ButtonShowSettings.Size = New System.Drawing.Size(120, 48)
        Me.ButtonShowSettings.TabIndex = 77
        Me.ButtonShowSettings.TabStop = False
        Me.ButtonShowSettings.Text = "Show Settings"
        '
        'ButtonShowGamut
        '
        Me.ButtonShowGamut.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowGamut.Location = New System.Drawing.Point(884, 193)
        Me.ButtonShowGamut.Name = "ButtonShowGamut"
        Me.ButtonShowGamut.Size = New System.Drawing.Size(120, 48)
        Me.ButtonShowGamut.TabIndex = 78
        Me.ButtonShowGamut.TabStop = False
        Me.ButtonShowGamut.Text = "Show Gamut"
        '
        'frmSetupMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 448)
        Me.Controls.Add(Me.ButtonShowGamut)
        Me.Controls.Add(Me.ButtonShowSettings)
        Me.Controls.Add(Me.ButtonShowMatrix)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.GroupBoxValori)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmSetupMonitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reference lights and white"
        Me.GroupBoxValori.ResumeLayout(False)
        Me.GroupBoxValori.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.PanelModel.ResumeLayout(False)
        Me.PanelModel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtyWVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtxWVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtyBVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtxBVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtyGVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtxGVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtyRVOS As System.Windows.Forms.TextBox
    Friend WithEvents txtxRVOS As System.Windows.Forms.TextBox
    Friend WithEvents ButtonShowMatrix As System.Windows.Forms.Button
    Friend WithEvents ButtonShowSettings As System.Windows.Forms.Button
    Friend WithEvents ButtonShowGamut As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtyWSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtxWSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtyBSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtxBSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtyGSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtxGSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtyRSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtxRSS10 As System.Windows.Forms.TextBox
    Friend WithEvents txtyGSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtxGSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtyRSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtxRSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtyWSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtxWSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtyBSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtxBSS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtyGCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxGCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents txtyRCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtxRCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxRCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtyRCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyGCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtxGCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyBCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtxBCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyWCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtxWCIESDO31 As System.Windows.Forms.TextBox
    Friend WithEvents txtyWCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxWCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents txtyBCIESDO64 As System.Windows.Forms.TextBox
    Friend WithEvents txtxBCIESDO64 As System.Windows.Forms.TextBox


End Class
