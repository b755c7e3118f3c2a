<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGammaTest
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

    Friend WithEvents PBRosso1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRosso10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBVerde1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBlu4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBBianco1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelGammaRosso As System.Windows.Forms.Label
    Friend WithEvents LabelGainRosso As System.Windows.Forms.Label
    Friend WithEvents LabelGainVerde As System.Windows.Forms.Label
    Friend WithEvents LabelGammaVerde As System.Windows.Forms.Label
    Friend WithEvents LabelGainBlu As System.Windows.Forms.Label
    Friend WithEvents LabelGammaBlu As System.Windows.Forms.Label
    Friend WithEvents LabelGainBianco As System.Windows.Forms.Label
    Friend WithEvents LabelGammaBianco As System.Windows.Forms.Label
    Friend WithEvents ScrollBarGamma As System.Windows.Forms.HScrollBar
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PBRosso1 = New System.Windows.Forms.PictureBox()
        Me.PBRosso2 = New System.Windows.Forms.PictureBox()
        Me.PBRosso3 = New System.Windows.Forms.PictureBox()
        Me.PBRosso4 = New System.Windows.Forms.PictureBox()
        Me.PBRosso5 = New System.Windows.Forms.PictureBox()
        Me.PBRosso6 = New System.Windows.Forms.PictureBox()
        Me.PBRosso7 = New System.Windows.Forms.PictureBox()
        Me.PBRosso8 = New System.Windows.Forms.PictureBox()
        Me.PBRosso9 = New System.Windows.Forms.PictureBox()
        Me.PBRosso10 = New System.Windows.Forms.PictureBox()
        Me.PBVerde10 = New System.Windows.Forms.PictureBox()
        Me.PBVerde9 = New System.Windows.Forms.PictureBox()
        Me.PBVerde8 = New System.Windows.Forms.PictureBox()
        Me.PBVerde7 = New System.Windows.Forms.PictureBox()
        Me.PBVerde6 = New System.Windows.Forms.PictureBox()
        Me.PBVerde5 = New System.Windows.Forms.PictureBox()
        Me.PBVerde4 = New System.Windows.Forms.PictureBox()
        Me.PBVerde3 = New System.Windows.Forms.PictureBox()
        Me.PBVerde2 = New System.Windows.Forms.PictureBox()
        Me.PBVerde1 = New System.Windows.Forms.PictureBox()
        Me.PBBlu10 = New System.Windows.Forms.PictureBox()
        Me.PBBlu9 = New System.Windows.Forms.PictureBox()
        Me.PBBlu8 = New System.Windows.Forms.PictureBox()
        Me.PBBlu7 = New System.Windows.Forms.PictureBox()
        Me.PBBlu6 = New System.Windows.Forms.PictureBox()
        Me.PBBlu5 = New System.Windows.Forms.PictureBox()
        Me.PBBlu4 = New System.Windows.Forms.PictureBox()
        Me.PBBlu3 = New System.Windows.Forms.PictureBox()
        Me.PBBlu2 = New System.Windows.Forms.PictureBox()
        Me.PBBlu1 = New System.Windows.Forms.PictureBox()
        Me.PBBianco10 = New System.Windows.Forms.PictureBox()
        Me.PBBianco9 = New System.Windows.Forms.PictureBox()
        Me.PBBianco8 = New System.Windows.Forms.PictureBox()
        Me.PBBianco7 = New System.Windows.Forms.PictureBox()
        Me.PBBianco6 = New System.Windows.Forms.PictureBox()
        Me.PBBianco5 = New System.Windows.Forms.PictureBox()
        Me.PBBianco4 = New System.Windows.Forms.PictureBox()
        Me.PBBianco3 = New System.Windows.Forms.PictureBox()
        Me.PBBianco2 = New System.Windows.Forms.PictureBox()
        Me.PBBianco1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelGammaRosso = New System.Windows.Forms.Label()
        Me.LabelGainRosso = New System.Windows.Forms.Label()
        Me.LabelGainVerde = New System.Windows.Forms.Label()
        Me.LabelGammaVerde = New System.Windows.Forms.Label()
        Me.LabelGainBlu = New System.Windows.Forms.Label()
        Me.LabelGammaBlu = New System.Windows.Forms.Label()
        Me.LabelGainBianco = New System.Windows.Forms.Label()
        Me.LabelGammaBianco = New System.Windows.Forms.Label()
        Me.ScrollBarGamma = New System.Windows.Forms.HScrollBar()
        Me.GBGRed = New System.Windows.Forms.GroupBox()
        Me.GBGGreen = New System.Windows.Forms.GroupBox()
        Me.GBGBlue = New System.Windows.Forms.GroupBox()
        Me.GBGWhite = New System.Windows.Forms.GroupBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        CType(Me.PBRosso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRosso10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBVerde1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBlu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBBianco1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBGRed.SuspendLayout()
        Me.GBGGreen.SuspendLayout()
        Me.GBGBlue.SuspendLayout()
        Me.GBGWhite.SuspendLayout()
        Me.SuspendLayout()
        '
        'PBRosso1
        '
        Me.PBRosso1.Location = New System.Drawing.Point(9, 72)
        Me.PBRosso1.Name = "PBRosso1"
        Me.PBRosso1.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso1.TabIndex = 0
        Me.PBRosso1.TabStop = False
        '
        'PBRosso2
        '
        Me.PBRosso2.Location = New System.Drawing.Point(83, 72)
        Me.PBRosso2.Name = "PBRosso2"
        Me.PBRosso2.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso2.TabIndex = 1
        Me.PBRosso2.TabStop = False
        '
        'PBRosso3
        '
        Me.PBRosso3.Location = New System.Drawing.Point(9, 152)
        Me.PBRosso3.Name = "PBRosso3"
        Me.PBRosso3.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso3.TabIndex = 2
        Me.PBRosso3.TabStop = False
        '
        'PBRosso4
        '
        Me.PBRosso4.Location = New System.Drawing.Point(83, 152)
        Me.PBRosso4.Name = "PBRosso4"
        Me.PBRosso4.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso4.TabIndex = 3
        Me.PBRosso4.TabStop = False
        '
        'PBRosso5
        '
        Me.PBRosso5.Location = New System.Drawing.Point(9, 232)
        Me.PBRosso5.Name = "PBRosso5"
        Me.PBRosso5.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso5.TabIndex = 4
        Me.PBRosso5.TabStop = False
        '
        'PBRosso6
        '
        Me.PBRosso6.Location = New System.Drawing.Point(83, 232)
        Me.PBRosso6.Name = "PBRosso6"
        Me.PBRosso6.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso6.TabIndex = 5
        Me.PBRosso6.TabStop = False
        '
        'PBRosso7
        '
        Me.PBRosso7.Location = New System.Drawing.Point(9, 312)
        Me.PBRosso7.Name = "PBRosso7"
        Me.PBRosso7.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso7.TabIndex = 6
        Me.PBRosso7.TabStop = False
        '
        'PBRosso8
        '
        Me.PBRosso8.Location = New System.Drawing.Point(83, 312)
        Me.PBRosso8.Name = "PBRosso8"
        Me.PBRosso8.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso8.TabIndex = 7
        Me.PBRosso8.TabStop = False
        '
        'PBRosso9
        '
        Me.PBRosso9.Location = New System.Drawing.Point(9, 392)
        Me.PBRosso9.Name = "PBRosso9"
        Me.PBRosso9.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso9.TabIndex = 8
        Me.PBRosso9.TabStop = False
        '
        'PBRosso10
        '
        Me.PBRosso10.Location = New System.Drawing.Point(83, 392)
        Me.PBRosso10.Name = "PBRosso10"
        Me.PBRosso10.Size = New System.Drawing.Size(74, 74)
        Me.PBRosso10.TabIndex = 9
        Me.PBRosso10.TabStop = False
        '
        'PBVerde10
        '
        Me.PBVerde10.Location = New System.Drawing.Point(83, 392)
        Me.PBVerde10.Name = "PBVerde10"
        Me.PBVerde10.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde10.TabIndex = 19
        Me.PBVerde10.TabStop = False
        '
        'PBVerde9
        '
        Me.PBVerde9.Location = New System.Drawing.Point(9, 392)
        Me.PBVerde9.Name = "PBVerde9"
        Me.PBVerde9.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde9.TabIndex = 18
        Me.PBVerde9.TabStop = False
        '
        'PBVerde8
        '
        Me.PBVerde8.Location = New System.Drawing.Point(83, 312)
        Me.PBVerde8.Name = "PBVerde8"
        Me.PBVerde8.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde8.TabIndex = 17
        Me.PBVerde8.TabStop = False
        '
        'PBVerde7
        '
        Me.PBVerde7.Location = New System.Drawing.Point(9, 312)
        Me.PBVerde7.Name = "PBVerde7"
        Me.PBVerde7.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde7.TabIndex = 16
        Me.PBVerde7.TabStop = False
        '
        'PBVerde6
        '
        Me.PBVerde6.Location = New System.Drawing.Point(83, 232)
        Me.PBVerde6.Name = "PBVerde6"
        Me.PBVerde6.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde6.TabIndex = 15
        Me.PBVerde6.TabStop = False
        '
        'PBVerde5
        '
        Me.PBVerde5.Location = New System.Drawing.Point(9, 232)
        Me.PBVerde5.Name = "PBVerde5"
        Me.PBVerde5.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde5.TabIndex = 14
        Me.PBVerde5.TabStop = False
        '
        'PBVerde4
        '
        Me.PBVerde4.Location = New System.Drawing.Point(83, 152)
        Me.PBVerde4.Name = "PBVerde4"
        Me.PBVerde4.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde4.TabIndex = 13
        Me.PBVerde4.TabStop = False
        '
        'PBVerde3
        '
        Me.PBVerde3.Location = New System.Drawing.Point(9, 152)
        Me.PBVerde3.Name = "PBVerde3"
        Me.PBVerde3.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde3.TabIndex = 12
        Me.PBVerde3.TabStop = False
        '
        'PBVerde2
        '
        Me.PBVerde2.Location = New System.Drawing.Point(83, 72)
        Me.PBVerde2.Name = "PBVerde2"
        Me.PBVerde2.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde2.TabIndex = 11
        Me.PBVerde2.TabStop = False
        '
        'PBVerde1
        '
        Me.PBVerde1.Location = New System.Drawing.Point(9, 72)
        Me.PBVerde1.Name = "PBVerde1"
        Me.PBVerde1.Size = New System.Drawing.Size(74, 74)
        Me.PBVerde1.TabIndex = 10
        Me.PBVerde1.TabStop = False
        '
        'PBBlu10
        '
        Me.PBBlu10.Location = New System.Drawing.Point(83, 392)
        Me.PBBlu10.Name = "PBBlu10"
        Me.PBBlu10.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu10.TabIndex = 29
        Me.PBBlu10.TabStop = False
        '
        'PBBlu9
        '
        Me.PBBlu9.Location = New System.Drawing.Point(9, 392)
        Me.PBBlu9.Name = "PBBlu9"
        Me.PBBlu9.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu9.TabIndex = 28
        Me.PBBlu9.TabStop = False
        '
        'PBBlu8
        '
        Me.PBBlu8.Location = New System.Drawing.Point(83, 312)
        Me.PBBlu8.Name = "PBBlu8"
        Me.PBBlu8.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu8.TabIndex = 27
        Me.PBBlu8.TabStop = False
        '
        'PBBlu7
        '
        Me.PBBlu7.Location = New System.Drawing.Point(9, 312)
        Me.PBBlu7.Name = "PBBlu7"
        Me.PBBlu7.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu7.TabIndex = 26
        Me.PBBlu7.TabStop = False
        '
        'PBBlu6
        '
        Me.PBBlu6.Location = New System.Drawing.Point(83, 232)
        Me.PBBlu6.Name = "PBBlu6"
        Me.PBBlu6.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu6.TabIndex = 25
        Me.PBBlu6.TabStop = False
        '
        'PBBlu5
        '
        Me.PBBlu5.Location = New System.Drawing.Point(9, 232)
        Me.PBBlu5.Name = "PBBlu5"
        Me.PBBlu5.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu5.TabIndex = 24
        Me.PBBlu5.TabStop = False
        '
        'PBBlu4
        '
        Me.PBBlu4.Location = New System.Drawing.Point(83, 152)
        Me.PBBlu4.Name = "PBBlu4"
        Me.PBBlu4.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu4.TabIndex = 23
        Me.PBBlu4.TabStop = False
        '
        'PBBlu3
        '
        Me.PBBlu3.Location = New System.Drawing.Point(9, 152)
        Me.PBBlu3.Name = "PBBlu3"
        Me.PBBlu3.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu3.TabIndex = 22
        Me.PBBlu3.TabStop = False
        '
        'PBBlu2
        '
        Me.PBBlu2.Location = New System.Drawing.Point(83, 72)
        Me.PBBlu2.Name = "PBBlu2"
        Me.PBBlu2.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu2.TabIndex = 21
        Me.PBBlu2.TabStop = False
        '
        'PBBlu1
        '
        Me.PBBlu1.Location = New System.Drawing.Point(9, 72)
        Me.PBBlu1.Name = "PBBlu1"
        Me.PBBlu1.Size = New System.Drawing.Size(74, 74)
        Me.PBBlu1.TabIndex = 20
        Me.PBBlu1.TabStop = False
        '
        'PBBianco10
        '
        Me.PBBianco10.Location = New System.Drawing.Point(83, 393)
        Me.PBBianco10.Name = "PBBianco10"
        Me.PBBianco10.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco10.TabIndex = 39
        Me.PBBianco10.TabStop = False
        '
        'PBBianco9
        '
        Me.PBBianco9.Location = New System.Drawing.Point(9, 393)
        Me.PBBianco9.Name = "PBBianco9"
        Me.PBBianco9.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco9.TabIndex = 38
        Me.PBBianco9.TabStop = False
        '
        'PBBianco8
        '
        Me.PBBianco8.Location = New System.Drawing.Point(83, 313)
        Me.PBBianco8.Name = "PBBianco8"
        Me.PBBianco8.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco8.TabIndex = 37
        Me.PBBianco8.TabStop = False
        '
        'PBBianco7
        '
        Me.PBBianco7.Location = New System.Drawing.Point(9, 313)
        Me.PBBianco7.Name = "PBBianco7"
        Me.PBBianco7.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco7.TabIndex = 36
        Me.PBBianco7.TabStop = False
        '
        'PBBianco6
        '
        Me.PBBianco6.Location = New System.Drawing.Point(83, 233)
        Me.PBBianco6.Name = "PBBianco6"
        Me.PBBianco6.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco6.TabIndex = 35
        Me.PBBianco6.TabStop = False
        '
        'PBBianco5
        '
        Me.PBBianco5.Location = New System.Drawing.Point(9, 233)
        Me.PBBianco5.Name = "PBBianco5"
        Me.PBBianco5.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco5.TabIndex = 34
        Me.PBBianco5.TabStop = False
        '
        'PBBianco4
        '
        Me.PBBianco4.Location = New System.Drawing.Point(83, 153)
        Me.PBBianco4.Name = "PBBianco4"
        Me.PBBianco4.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco4.TabIndex = 33
        Me.PBBianco4.TabStop = False
        '
        'PBBianco3
        '
        Me.PBBianco3.Location = New System.Drawing.Point(9, 153)
        Me.PBBianco3.Name = "PBBianco3"
        Me.PBBianco3.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco3.TabIndex = 32
        Me.PBBianco3.TabStop = False
        '
        'PBBianco2
        '
        Me.PBBianco2.Location = New System.Drawing.Point(83, 73)
        Me.PBBianco2.Name = "PBBianco2"
        Me.PBBianco2.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco2.TabIndex = 31
        Me.PBBianco2.TabStop = False
        '
        'PBBianco1
        '
        Me.PBBianco1.Location = New System.Drawing.Point(9, 73)
        Me.PBBianco1.Name = "PBBianco1"
        Me.PBBianco1.Size = New System.Drawing.Size(74, 74)
        Me.PBBianco1.TabIndex = 30
        Me.PBBianco1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(442, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 24)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Gamma"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Gamma ="
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Gain ="
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Gain ="
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Gamma ="
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "Gain ="
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Gamma ="
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Gain ="
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Gamma ="
        '
        'LabelGammaRosso
        '
        Me.LabelGammaRosso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGammaRosso.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGammaRosso.Location = New System.Drawing.Point(86, 16)
        Me.LabelGammaRosso.Name = "LabelGammaRosso"
        Me.LabelGammaRosso.Size = New System.Drawing.Size(69, 24)
        Me.LabelGammaRosso.TabIndex = 50
        Me.LabelGammaRosso.Text = "0.00001"
        '
        'LabelGainRosso
        '
        Me.LabelGainRosso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGainRosso.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGainRosso.Location = New System.Drawing.Point(86, 40)
        Me.LabelGainRosso.Name = "LabelGainRosso"
        Me.LabelGainRosso.Size = New System.Drawing.Size(69, 24)
        Me.LabelGainRosso.TabIndex = 51
        Me.LabelGainRosso.Text = "0.00001"
        '
        'LabelGainVerde
        '
        Me.LabelGainVerde.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGainVerde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGainVerde.Location = New System.Drawing.Point(86, 40)
        Me.LabelGainVerde.Name = "LabelGainVerde"
        Me.LabelGainVerde.Size = New System.Drawing.Size(69, 24)
        Me.LabelGainVerde.TabIndex = 53
        Me.LabelGainVerde.Text = "0.00001"
        '
        'LabelGammaVerde
        '
        Me.LabelGammaVerde.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGammaVerde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGammaVerde.Location = New System.Drawing.Point(86, 16)
        Me.LabelGammaVerde.Name = "LabelGammaVerde"
        Me.LabelGammaVerde.Size = New System.Drawing.Size(69, 24)
        Me.LabelGammaVerde.TabIndex = 52
        Me.LabelGammaVerde.Text = "0.00001"
        '
        'LabelGainBlu
        '
        Me.LabelGainBlu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGainBlu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGainBlu.Location = New System.Drawing.Point(86, 40)
        Me.LabelGainBlu.Name = "LabelGainBlu"
        Me.LabelGainBlu.Size = New System.Drawing.Size(69, 24)
        Me.LabelGainBlu.TabIndex = 55
        Me.LabelGainBlu.Text = "0.00001"
        '
        'LabelGammaBlu
        '
        Me.LabelGammaBlu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGammaBlu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGammaBlu.Location = New System.Drawing.Point(86, 16)
        Me.LabelGammaBlu.Name = "LabelGammaBlu"
        Me.LabelGammaBlu.Size = New System.Drawing.Size(69, 24)
        Me.LabelGammaBlu.TabIndex = 54
        Me.LabelGammaBlu.Text = "0.00001"
        '
        'LabelGainBianco
        '
        Me.LabelGainBianco.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGainBianco.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGainBianco.Location = New System.Drawing.Point(86, 41)
        Me.LabelGainBianco.Name = "LabelGainBianco"
        Me.LabelGainBianco.Size = New System.Drawing.Size(69, 24)
        Me.LabelGainBianco.TabIndex = 57
        Me.LabelGainBianco.Text = "0.00001"
        '
        'LabelGammaBianco
        '
        Me.LabelGammaBianco.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelGammaBianco.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGammaBianco.Location = New System.Drawing.Point(86, 17)
        Me.LabelGammaBianco.Name = "LabelGammaBianco"
        Me.LabelGammaBianco.Size = New System.Drawing.Size(69, 24)
        Me.LabelGammaBianco.TabIndex = 56
        Me.LabelGammaBianco.Text = "0.00001"
        '
        'ScrollBarGamma
        '
        Me.ScrollBarGamma.LargeChange = 5
        Me.ScrollBarGamma.Location = New System.Drawing.Point(9, 33)
        Me.ScrollBarGamma.Maximum = 350
        Me.ScrollBarGamma.Minimum = 1
        Me.ScrollBarGamma.Name = "ScrollBarGamma"
        Me.ScrollBarGamma.Size = New System.Drawing.Size(996, 24)
        Me.ScrollBarGamma.TabIndex = 60
        Me.ScrollBarGamma.Value = 1
        '
        'GBGRed
        '
        Me.GBGRed.Controls.Add(Me.Label2)
        Me.GBGRed.Controls.Add(Me.PBRosso1)
        Me.GBGRed.Controls.Add(Me.PBRosso2)
        Me.GBGRed.Controls.Add(Me.PBRosso3)
        Me.GBGRed.Controls.Add(Me.PBRosso4)
        Me.GBGRed.Controls.Add(Me.PBRosso5)
        Me.GBGRed.Controls.Add(Me.PBRosso6)
        Me.GBGRed.Controls.Add(Me.PBRosso7)
        Me.GBGRed.Controls.Add(Me.LabelGainRosso)
        Me.GBGRed.Controls.Add(Me.PBRosso8)
        Me.GBGRed.Controls.Add(Me.LabelGammaRosso)
        Me.GBGRed.Controls.Add(Me.PBRosso9)
        Me.GBGRed.Controls.Add(Me.PBRosso10)
        Me.GBGRed.Controls.Add(Me.Label3)
        Me.GBGRed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBGRed.ForeColor = System.Drawing.Color.Red
        Me.GBGRed.Location = New System.Drawing.Point(10, 60)
        Me.GBGRed.Name = "GBGRed"
        Me.GBGRed.Size = New System.Drawing.Size(168, 472)
        Me.GBGRed.TabIndex = 61
        Me.GBGRed.TabStop = False
        Me.GBGRed.Text = "Red"
        '
        'GBGGreen
        '
        Me.GBGGreen.Controls.Add(Me.Label5)
        Me.GBGGreen.Controls.Add(Me.PBVerde1)
        Me.GBGGreen.Controls.Add(Me.PBVerde2)
        Me.GBGGreen.Controls.Add(Me.PBVerde3)
        Me.GBGGreen.Controls.Add(Me.PBVerde4)
        Me.GBGGreen.Controls.Add(Me.PBVerde5)
        Me.GBGGreen.Controls.Add(Me.PBVerde6)
        Me.GBGGreen.Controls.Add(Me.LabelGainVerde)
        Me.GBGGreen.Controls.Add(Me.PBVerde7)
        Me.GBGGreen.Controls.Add(Me.LabelGammaVerde)
        Me.GBGGreen.Controls.Add(Me.PBVerde8)
        Me.GBGGreen.Controls.Add(Me.PBVerde9)
        Me.GBGGreen.Controls.Add(Me.PBVerde10)
        Me.GBGGreen.Controls.Add(Me.Label4)
        Me.GBGGreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBGGreen.ForeColor = System.Drawing.Color.Green
        Me.GBGGreen.Location = New System.Drawing.Point(266, 60)
        Me.GBGGreen.Name = "GBGGreen"
        Me.GBGGreen.Size = New System.Drawing.Size(168, 472)
        Me.GBGGreen.TabIndex = 62
        Me.GBGGreen.TabStop = False
        Me.GBGGreen.Text = "Green"
        '
        'GBGBlue
        '
        Me.GBGBlue.Controls.Add(Me.Label7)
        Me.GBGBlue.Controls.Add(Me.PBBlu1)
        Me.GBGBlue.Controls.Add(Me.PBBlu2)
        Me.GBGBlue.Controls.Add(Me.PBBlu3)
        Me.GBGBlue.Controls.Add(Me.PBBlu4)
        Me.GBGBlue.Controls.Add(Me.PBBlu5)
        Me.GBGBlue.Controls.Add(Me.LabelGainBlu)
        Me.GBGBlue.Controls.Add(Me.PBBlu6)
        Me.GBGBlue.Controls.Add(Me.LabelGammaBlu)
        Me.GBGBlue.Controls.Add(Me.PBBlu7)
        Me.GBGBlue.Controls.Add(Me.PBBlu8)
        Me.GBGBlue.Controls.Add(Me.PBBlu9)
        Me.GBGBlue.Controls.Add(Me.Label6)
        Me.GBGBlue.Controls.Add(Me.PBBlu10)
        Me.GBGBlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBGBlue.ForeColor = System.Drawing.Color.Blue
        Me.GBGBlue.Location = New System.Drawing.Point(520, 60)
        Me.GBGBlue.Name = "GBGBlue"
        Me.GBGBlue.Size = New System.Drawing.Size(168, 472)
        Me.GBGBlue.TabIndex = 63
        Me.GBGBlue.TabStop = False
        Me.GBGBlue.Text = "Blue"
        '
        'GBGWhite
        '
        Me.GBGWhite.Controls.Add(Me.Label9)
        Me.GBGWhite.Controls.Add(Me.PBBianco1)
        Me.GBGWhite.Controls.Add(Me.PBBianco2)
        Me.GBGWhite.Controls.Add(Me.PBBianco3)
        Me.GBGWhite.Controls.Add(Me.PBBianco4)
        Me.GBGWhite.Controls.Add(Me.LabelGainBianco)
        Me.GBGWhite.Controls.Add(Me.PBBianco5)
        Me.GBGWhite.Controls.Add(Me.LabelGammaBianco)
        Me.GBGWhite.Controls.Add(Me.PBBianco6)
        Me.GBGWhite.Controls.Add(Me.Label8)
        Me.GBGWhite.Controls.Add(Me.PBBianco7)
        Me.GBGWhite.Controls.Add(Me.PBBianco8)
        Me.GBGWhite.Controls.Add(Me.PBBianco9)
        Me.GBGWhite.Controls.Add(Me.PBBianco10)
        Me.GBGWhite.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBGWhite.Location = New System.Drawing.Point(774, 60)
        Me.GBGWhite.Name = "GBGWhite"
        Me.GBGWhite.Size = New System.Drawing.Size(168, 472)
        Me.GBGWhite.TabIndex = 64
        Me.GBGWhite.TabStop = False
        Me.GBGWhite.Text = "White"
        '
        'ButtonOK
        '
        Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Location = New System.Drawing.Point(957, 483)
        Me.ButtonOK.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(48, 48)
        Me.ButtonOK.TabIndex = 101
        Me.ButtonOK.Text = "←"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'frmGammaTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.GBGWhite)
        Me.Controls.Add(Me.GBGBlue)
        Me.Controls.Add(Me.GBGGreen)
        Me.Controls.Add(Me.GBGRed)
        Me.Controls.Add(Me.ScrollBarGamma)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmGammaTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gamma test"
        CType(Me.PBRosso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRosso10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBVerde1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBlu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBBianco1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBGRed.ResumeLayout(False)
        Me.GBGGreen.ResumeLayout(False)
        Me.GBGBlue.ResumeLayout(False)
        Me.GBGWhite.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBGRed As System.Windows.Forms.GroupBox
    Friend WithEvents GBGGreen As System.Windows.Forms.GroupBox
    Friend WithEvents GBGBlue As System.Windows.Forms.GroupBox
    Friend WithEvents GBGWhite As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button

End Class
