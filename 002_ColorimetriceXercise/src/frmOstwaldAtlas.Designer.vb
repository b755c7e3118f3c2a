<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOstwaldAtlas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblG0 As System.Windows.Forms.Label
    Friend WithEvents lblG1 As System.Windows.Forms.Label
    Friend WithEvents lblG2 As System.Windows.Forms.Label
    Friend WithEvents lblG3 As System.Windows.Forms.Label
    Friend WithEvents lblG4 As System.Windows.Forms.Label
    Friend WithEvents lblG5 As System.Windows.Forms.Label
    Friend WithEvents lblG6 As System.Windows.Forms.Label
    Friend WithEvents lblG7 As System.Windows.Forms.Label
    Friend WithEvents lblC14 As System.Windows.Forms.Label
    Friend WithEvents lblC15 As System.Windows.Forms.Label
    Friend WithEvents lblC16 As System.Windows.Forms.Label
    Friend WithEvents lblC20 As System.Windows.Forms.Label
    Friend WithEvents lblC21 As System.Windows.Forms.Label
    Friend WithEvents lblC22 As System.Windows.Forms.Label
    Friend WithEvents lblC23 As System.Windows.Forms.Label
    Friend WithEvents lblC24 As System.Windows.Forms.Label
    Friend WithEvents lblC26 As System.Windows.Forms.Label
    Friend WithEvents lblC25 As System.Windows.Forms.Label
    Friend WithEvents lblC36 As System.Windows.Forms.Label
    Friend WithEvents lblC35 As System.Windows.Forms.Label
    Friend WithEvents lblC34 As System.Windows.Forms.Label
    Friend WithEvents lblC33 As System.Windows.Forms.Label
    Friend WithEvents lblC32 As System.Windows.Forms.Label
    Friend WithEvents lblC31 As System.Windows.Forms.Label
    Friend WithEvents lblC30 As System.Windows.Forms.Label
    Friend WithEvents lblC46 As System.Windows.Forms.Label
    Friend WithEvents lblC45 As System.Windows.Forms.Label
    Friend WithEvents lblC44 As System.Windows.Forms.Label
    Friend WithEvents lblC43 As System.Windows.Forms.Label
    Friend WithEvents lblC42 As System.Windows.Forms.Label
    Friend WithEvents lblC41 As System.Windows.Forms.Label
    Friend WithEvents lblC40 As System.Windows.Forms.Label
    Friend WithEvents lblC56 As System.Windows.Forms.Label
    Friend WithEvents lblC55 As System.Windows.Forms.Label
    Friend WithEvents lblC54 As System.Windows.Forms.Label
    Friend WithEvents lblC53 As System.Windows.Forms.Label
    Friend WithEvents lblC52 As System.Windows.Forms.Label
    Friend WithEvents lblC51 As System.Windows.Forms.Label
    Friend WithEvents lblC50 As System.Windows.Forms.Label
    Friend WithEvents lblC66 As System.Windows.Forms.Label
    Friend WithEvents lblC65 As System.Windows.Forms.Label
    Friend WithEvents lblC64 As System.Windows.Forms.Label
    Friend WithEvents lblC63 As System.Windows.Forms.Label
    Friend WithEvents lblC62 As System.Windows.Forms.Label
    Friend WithEvents lblC61 As System.Windows.Forms.Label
    Friend WithEvents lblC60 As System.Windows.Forms.Label
    Friend WithEvents lblC10 As System.Windows.Forms.Label
    Friend WithEvents lblC11 As System.Windows.Forms.Label
    Friend WithEvents lblC12 As System.Windows.Forms.Label
    Friend WithEvents lblC13 As System.Windows.Forms.Label
    Friend WithEvents lblC06 As System.Windows.Forms.Label
    Friend WithEvents lblC05 As System.Windows.Forms.Label
    Friend WithEvents lblC04 As System.Windows.Forms.Label
    Friend WithEvents lblC03 As System.Windows.Forms.Label
    Friend WithEvents lblC02 As System.Windows.Forms.Label
    Friend WithEvents lblC00 As System.Windows.Forms.Label
    Friend WithEvents lblC01 As System.Windows.Forms.Label
    Friend WithEvents PanelTot As System.Windows.Forms.Panel
    Friend WithEvents ScrollBarGrigio As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelGrigio As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl14 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl15 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl16 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl20 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl21 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl22 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl23 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl24 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl26 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl25 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl36 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl35 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl34 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl33 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl32 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl31 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl30 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl46 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl45 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl44 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl43 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl42 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl41 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl40 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl56 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl55 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl54 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl53 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl52 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl51 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl50 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl66 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl65 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl64 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl63 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl62 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl61 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl60 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl10 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl11 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl12 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl13 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl06 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl05 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl04 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl03 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl02 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl00 As System.Windows.Forms.Label
    Friend WithEvents lblCCompl01 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblG0 = New System.Windows.Forms.Label
        Me.lblG1 = New System.Windows.Forms.Label
        Me.lblG2 = New System.Windows.Forms.Label
        Me.lblG3 = New System.Windows.Forms.Label
        Me.lblG4 = New System.Windows.Forms.Label
        Me.lblG5 = New System.Windows.Forms.Label
        Me.lblG6 = New System.Windows.Forms.Label
        Me.lblG7 = New System.Windows.Forms.Label
        Me.PanelTot = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelGrigio = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ScrollBarGrigio = New System.Windows.Forms.HScrollBar
        Me.lblC00 = New System.Windows.Forms.Label
        Me.lblC01 = New System.Windows.Forms.Label
        Me.lblC10 = New System.Windows.Forms.Label
        Me.lblC11 = New System.Windows.Forms.Label
        Me.lblC12 = New System.Windows.Forms.Label
        Me.lblC13 = New System.Windows.Forms.Label
        Me.lblC06 = New System.Windows.Forms.Label
        Me.lblC05 = New System.Windows.Forms.Label
        Me.lblC04 = New System.Windows.Forms.Label
        Me.lblC03 = New System.Windows.Forms.Label
        Me.lblC02 = New System.Windows.Forms.Label
        Me.lblC14 = New System.Windows.Forms.Label
        Me.lblC15 = New System.Windows.Forms.Label
        Me.lblC16 = New System.Windows.Forms.Label
        Me.lblC20 = New System.Windows.Forms.Label
        Me.lblC21 = New System.Windows.Forms.Label
        Me.lblC22 = New System.Windows.Forms.Label
        Me.lblC23 = New System.Windows.Forms.Label
        Me.lblC24 = New System.Windows.Forms.Label
        Me.lblC26 = New System.Windows.Forms.Label
        Me.lblC25 = New System.Windows.Forms.Label
        Me.lblC36 = New System.Windows.Forms.Label
        Me.lblC35 = New System.Windows.Forms.Label
        Me.lblC34 = New System.Windows.Forms.Label
        Me.lblC33 = New System.Windows.Forms.Label
        Me.lblC32 = New System.Windows.Forms.Label
        Me.lblC31 = New System.Windows.Forms.Label
        Me.lblC30 = New System.Windows.Forms.Label
        Me.lblC46 = New System.Windows.Forms.Label
        Me.lblC45 = New System.Windows.Forms.Label
        Me.lblC44 = New System.Windows.Forms.Label
        Me.lblC43 = New System.Windows.Forms.Label
        Me.lblC42 = New System.Windows.Forms.Label
        Me.lblC41 = New System.Windows.Forms.Label
        Me.lblC40 = New System.Windows.Forms.Label
        Me.lblC56 = New System.Windows.Forms.Label
        Me.lblC55 = New System.Windows.Forms.Label
        Me.lblC54 = New System.Windows.Forms.Label
        Me.lblC53 = New System.Windows.Forms.Label
        Me.lblC52 = New System.Windows.Forms.Label
        Me.lblC51 = New System.Windows.Forms.Label
        Me.lblC50 = New System.Windows.Forms.Label
        Me.lblC66 = New System.Windows.Forms.Label
        Me.lblC65 = New System.Windows.Forms.Label
        Me.lblC64 = New System.Windows.Forms.Label
        Me.lblC63 = New System.Windows.Forms.Label
        Me.lblC62 = New System.Windows.Forms.Label
        Me.lblC61 = New System.Windows.Forms.Label
        Me.lblC60 = New System.Windows.Forms.Label
        Me.PanelHue = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonCalcola = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.LabelOSTW = New System.Windows.Forms.Label
        Me.ScrollBarOSTW = New System.Windows.Forms.HScrollBar
        Me.lblCCompl00 = New System.Windows.Forms.Label
        Me.lblCCompl01 = New System.Windows.Forms.Label
        Me.lblCCompl10 = New System.Windows.Forms.Label
        Me.lblCCompl11 = New System.Windows.Forms.Label
        Me.lblCCompl12 = New System.Windows.Forms.Label
        Me.lblCCompl13 = New System.Windows.Forms.Label
        Me.lblCCompl06 = New System.Windows.Forms.Label
        Me.lblCCompl05 = New System.Windows.Forms.Label
        Me.lblCCompl04 = New System.Windows.Forms.Label
        Me.lblCCompl03 = New System.Windows.Forms.Label
        Me.lblCCompl02 = New System.Windows.Forms.Label
        Me.lblCCompl14 = New System.Windows.Forms.Label
        Me.lblCCompl15 = New System.Windows.Forms.Label
        Me.lblCCompl16 = New System.Windows.Forms.Label
        Me.lblCCompl20 = New System.Windows.Forms.Label
        Me.lblCCompl21 = New System.Windows.Forms.Label
        Me.lblCCompl22 = New System.Windows.Forms.Label
        Me.lblCCompl23 = New System.Windows.Forms.Label
        Me.lblCCompl24 = New System.Windows.Forms.Label
        Me.lblCCompl26 = New System.Windows.Forms.Label
        Me.lblCCompl25 = New System.Windows.Forms.Label
        Me.lblCCompl36 = New System.Windows.Forms.Label
        Me.lblCCompl35 = New System.Windows.Forms.Label
        Me.lblCCompl34 = New System.Windows.Forms.Label
        Me.lblCCompl33 = New System.Windows.Forms.Label
        Me.lblCCompl32 = New System.Windows.Forms.Label
        Me.lblCCompl31 = New System.Windows.Forms.Label
        Me.lblCCompl30 = New System.Windows.Forms.Label
        Me.lblCCompl46 = New System.Windows.Forms.Label
        Me.lblCCompl45 = New System.Windows.Forms.Label
        Me.lblCCompl44 = New System.Windows.Forms.Label
        Me.lblCCompl43 = New System.Windows.Forms.Label
        Me.lblCCompl42 = New System.Windows.Forms.Label
        Me.lblCCompl41 = New System.Windows.Forms.Label
        Me.lblCCompl40 = New System.Windows.Forms.Label
        Me.lblCCompl56 = New System.Windows.Forms.Label
        Me.lblCCompl55 = New System.Windows.Forms.Label
        Me.lblCCompl54 = New System.Windows.Forms.Label
        Me.lblCCompl53 = New System.Windows.Forms.Label
        Me.lblCCompl52 = New System.Windows.Forms.Label
        Me.lblCCompl51 = New System.Windows.Forms.Label
        Me.lblCCompl50 = New System.Windows.Forms.Label
        Me.lblCCompl66 = New System.Windows.Forms.Label
        Me.lblCCompl65 = New System.Windows.Forms.Label
        Me.lblCCompl64 = New System.Windows.Forms.Label
        Me.lblCCompl63 = New System.Windows.Forms.Label
        Me.lblCCompl62 = New System.Windows.Forms.Label
        Me.lblCCompl61 = New System.Windows.Forms.Label
        Me.lblCCompl60 = New System.Windows.Forms.Label
        Me.PanelTot.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelHue.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblG0
        '
        Me.lblG0.AutoSize = True
        Me.lblG0.BackColor = System.Drawing.Color.Transparent
        Me.lblG0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG0.Location = New System.Drawing.Point(0, 0)
        Me.lblG0.Name = "lblG0"
        Me.lblG0.Size = New System.Drawing.Size(16, 18)
        Me.lblG0.TabIndex = 0
        Me.lblG0.Text = "a"
        Me.lblG0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG1
        '
        Me.lblG1.AutoSize = True
        Me.lblG1.BackColor = System.Drawing.Color.Transparent
        Me.lblG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG1.Location = New System.Drawing.Point(0, 0)
        Me.lblG1.Name = "lblG1"
        Me.lblG1.Size = New System.Drawing.Size(16, 18)
        Me.lblG1.TabIndex = 0
        Me.lblG1.Text = "c"
        Me.lblG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG2
        '
        Me.lblG2.AutoSize = True
        Me.lblG2.BackColor = System.Drawing.Color.Transparent
        Me.lblG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG2.Location = New System.Drawing.Point(0, 0)
        Me.lblG2.Name = "lblG2"
        Me.lblG2.Size = New System.Drawing.Size(16, 18)
        Me.lblG2.TabIndex = 0
        Me.lblG2.Text = "e"
        Me.lblG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG3
        '
        Me.lblG3.AutoSize = True
        Me.lblG3.BackColor = System.Drawing.Color.Transparent
        Me.lblG3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG3.Location = New System.Drawing.Point(0, 0)
        Me.lblG3.Name = "lblG3"
        Me.lblG3.Size = New System.Drawing.Size(16, 18)
        Me.lblG3.TabIndex = 0
        Me.lblG3.Text = "g"
        Me.lblG3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG4
        '
        Me.lblG4.AutoSize = True
        Me.lblG4.BackColor = System.Drawing.Color.Transparent
        Me.lblG4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG4.Location = New System.Drawing.Point(0, 0)
        Me.lblG4.Name = "lblG4"
        Me.lblG4.Size = New System.Drawing.Size(11, 18)
        Me.lblG4.TabIndex = 0
        Me.lblG4.Text = "i"
        Me.lblG4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG5
        '
        Me.lblG5.AutoSize = True
        Me.lblG5.BackColor = System.Drawing.Color.Transparent
        Me.lblG5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG5.Location = New System.Drawing.Point(0, 0)
        Me.lblG5.Name = "lblG5"
        Me.lblG5.Size = New System.Drawing.Size(11, 18)
        Me.lblG5.TabIndex = 0
        Me.lblG5.Text = "l"
        Me.lblG5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG6
        '
        Me.lblG6.AutoSize = True
        Me.lblG6.BackColor = System.Drawing.Color.Transparent
        Me.lblG6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG6.Location = New System.Drawing.Point(0, 0)
        Me.lblG6.Name = "lblG6"
        Me.lblG6.Size = New System.Drawing.Size(16, 18)
        Me.lblG6.TabIndex = 0
        Me.lblG6.Text = "n"
        Me.lblG6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG7
        '
        Me.lblG7.AutoSize = True
        Me.lblG7.BackColor = System.Drawing.Color.Transparent
        Me.lblG7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG7.Location = New System.Drawing.Point(0, 0)
        Me.lblG7.Name = "lblG7"
        Me.lblG7.Size = New System.Drawing.Size(16, 18)
        Me.lblG7.TabIndex = 0
        Me.lblG7.Text = "p"
        Me.lblG7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelTot
        '
        Me.PanelTot.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelTot.BackColor = System.Drawing.Color.Transparent
        Me.PanelTot.Controls.Add(Me.GroupBox1)
        Me.PanelTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelTot.Location = New System.Drawing.Point(819, 12)
        Me.PanelTot.Name = "PanelTot"
        Me.PanelTot.Size = New System.Drawing.Size(183, 108)
        Me.PanelTot.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelGrigio)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ScrollBarGrigio)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 88)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "C Illuminant"
        '
        'LabelGrigio
        '
        Me.LabelGrigio.AutoSize = True
        Me.LabelGrigio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGrigio.Location = New System.Drawing.Point(128, 32)
        Me.LabelGrigio.Name = "LabelGrigio"
        Me.LabelGrigio.Size = New System.Drawing.Size(32, 18)
        Me.LabelGrigio.TabIndex = 0
        Me.LabelGrigio.Text = "100"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 18)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Background level:"
        '
        'ScrollBarGrigio
        '
        Me.ScrollBarGrigio.LargeChange = 1
        Me.ScrollBarGrigio.Location = New System.Drawing.Point(16, 56)
        Me.ScrollBarGrigio.Name = "ScrollBarGrigio"
        Me.ScrollBarGrigio.Size = New System.Drawing.Size(146, 16)
        Me.ScrollBarGrigio.TabIndex = 0
        Me.ScrollBarGrigio.Value = 100
        '
        'lblC00
        '
        Me.lblC00.AutoSize = True
        Me.lblC00.BackColor = System.Drawing.Color.Transparent
        Me.lblC00.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC00.Location = New System.Drawing.Point(0, 0)
        Me.lblC00.Name = "lblC00"
        Me.lblC00.Size = New System.Drawing.Size(24, 18)
        Me.lblC00.TabIndex = 0
        Me.lblC00.Text = "ca"
        Me.lblC00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC01
        '
        Me.lblC01.AutoSize = True
        Me.lblC01.BackColor = System.Drawing.Color.Transparent
        Me.lblC01.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC01.Location = New System.Drawing.Point(0, 0)
        Me.lblC01.Name = "lblC01"
        Me.lblC01.Size = New System.Drawing.Size(24, 18)
        Me.lblC01.TabIndex = 0
        Me.lblC01.Text = "ec"
        Me.lblC01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC10
        '
        Me.lblC10.AutoSize = True
        Me.lblC10.BackColor = System.Drawing.Color.Transparent
        Me.lblC10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC10.Location = New System.Drawing.Point(0, 0)
        Me.lblC10.Name = "lblC10"
        Me.lblC10.Size = New System.Drawing.Size(24, 18)
        Me.lblC10.TabIndex = 0
        Me.lblC10.Text = "ea"
        Me.lblC10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC11
        '
        Me.lblC11.AutoSize = True
        Me.lblC11.BackColor = System.Drawing.Color.Transparent
        Me.lblC11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC11.Location = New System.Drawing.Point(0, 0)
        Me.lblC11.Name = "lblC11"
        Me.lblC11.Size = New System.Drawing.Size(24, 18)
        Me.lblC11.TabIndex = 0
        Me.lblC11.Text = "gc"
        Me.lblC11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC12
        '
        Me.lblC12.AutoSize = True
        Me.lblC12.BackColor = System.Drawing.Color.Transparent
        Me.lblC12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC12.Location = New System.Drawing.Point(0, 0)
        Me.lblC12.Name = "lblC12"
        Me.lblC12.Size = New System.Drawing.Size(19, 18)
        Me.lblC12.TabIndex = 0
        Me.lblC12.Text = "ie"
        Me.lblC12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC13
        '
        Me.lblC13.AutoSize = True
        Me.lblC13.BackColor = System.Drawing.Color.Transparent
        Me.lblC13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC13.Location = New System.Drawing.Point(0, 0)
        Me.lblC13.Name = "lblC13"
        Me.lblC13.Size = New System.Drawing.Size(19, 18)
        Me.lblC13.TabIndex = 0
        Me.lblC13.Text = "lg"
        Me.lblC13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC06
        '
        Me.lblC06.AutoSize = True
        Me.lblC06.BackColor = System.Drawing.Color.Transparent
        Me.lblC06.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC06.Location = New System.Drawing.Point(0, 0)
        Me.lblC06.Name = "lblC06"
        Me.lblC06.Size = New System.Drawing.Size(24, 18)
        Me.lblC06.TabIndex = 0
        Me.lblC06.Text = "pn"
        Me.lblC06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC05
        '
        Me.lblC05.AutoSize = True
        Me.lblC05.BackColor = System.Drawing.Color.Transparent
        Me.lblC05.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC05.Location = New System.Drawing.Point(0, 0)
        Me.lblC05.Name = "lblC05"
        Me.lblC05.Size = New System.Drawing.Size(19, 18)
        Me.lblC05.TabIndex = 0
        Me.lblC05.Text = "nl"
        Me.lblC05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC04
        '
        Me.lblC04.AutoSize = True
        Me.lblC04.BackColor = System.Drawing.Color.Transparent
        Me.lblC04.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC04.Location = New System.Drawing.Point(0, 0)
        Me.lblC04.Name = "lblC04"
        Me.lblC04.Size = New System.Drawing.Size(14, 18)
        Me.lblC04.TabIndex = 0
        Me.lblC04.Text = "li"
        Me.lblC04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC03
        '
        Me.lblC03.AutoSize = True
        Me.lblC03.BackColor = System.Drawing.Color.Transparent
        Me.lblC03.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC03.Location = New System.Drawing.Point(0, 0)
        Me.lblC03.Name = "lblC03"
        Me.lblC03.Size = New System.Drawing.Size(19, 18)
        Me.lblC03.TabIndex = 0
        Me.lblC03.Text = "ig"
        Me.lblC03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC02
        '
        Me.lblC02.AutoSize = True
        Me.lblC02.BackColor = System.Drawing.Color.Transparent
        Me.lblC02.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC02.Location = New System.Drawing.Point(0, 0)
        Me.lblC02.Name = "lblC02"
        Me.lblC02.Size = New System.Drawing.Size(24, 18)
        Me.lblC02.TabIndex = 0
        Me.lblC02.Text = "ge"
        Me.lblC02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC14
        '
        Me.lblC14.AutoSize = True
        Me.lblC14.BackColor = System.Drawing.Color.Transparent
        Me.lblC14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC14.Location = New System.Drawing.Point(0, 0)
        Me.lblC14.Name = "lblC14"
        Me.lblC14.Size = New System.Drawing.Size(19, 18)
        Me.lblC14.TabIndex = 0
        Me.lblC14.Text = "ni"
        Me.lblC14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC15
        '
        Me.lblC15.AutoSize = True
        Me.lblC15.BackColor = System.Drawing.Color.Transparent
        Me.lblC15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC15.Location = New System.Drawing.Point(0, 0)
        Me.lblC15.Name = "lblC15"
        Me.lblC15.Size = New System.Drawing.Size(19, 18)
        Me.lblC15.TabIndex = 0
        Me.lblC15.Text = "pl"
        Me.lblC15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC16
        '
        Me.lblC16.AutoSize = True
        Me.lblC16.BackColor = System.Drawing.Color.Transparent
        Me.lblC16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC16.Location = New System.Drawing.Point(0, 0)
        Me.lblC16.Name = "lblC16"
        Me.lblC16.Size = New System.Drawing.Size(14, 18)
        Me.lblC16.TabIndex = 0
        Me.lblC16.Text = "*"
        Me.lblC16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC16.Visible = False
        '
        'lblC20
        '
        Me.lblC20.AutoSize = True
        Me.lblC20.BackColor = System.Drawing.Color.Transparent
        Me.lblC20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC20.Location = New System.Drawing.Point(0, 0)
        Me.lblC20.Name = "lblC20"
        Me.lblC20.Size = New System.Drawing.Size(24, 18)
        Me.lblC20.TabIndex = 0
        Me.lblC20.Text = "ga"
        Me.lblC20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC21
        '
        Me.lblC21.AutoSize = True
        Me.lblC21.BackColor = System.Drawing.Color.Transparent
        Me.lblC21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC21.Location = New System.Drawing.Point(0, 0)
        Me.lblC21.Name = "lblC21"
        Me.lblC21.Size = New System.Drawing.Size(19, 18)
        Me.lblC21.TabIndex = 0
        Me.lblC21.Text = "ic"
        Me.lblC21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC22
        '
        Me.lblC22.AutoSize = True
        Me.lblC22.BackColor = System.Drawing.Color.Transparent
        Me.lblC22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC22.Location = New System.Drawing.Point(0, 0)
        Me.lblC22.Name = "lblC22"
        Me.lblC22.Size = New System.Drawing.Size(19, 18)
        Me.lblC22.TabIndex = 0
        Me.lblC22.Text = "le"
        Me.lblC22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC23
        '
        Me.lblC23.AutoSize = True
        Me.lblC23.BackColor = System.Drawing.Color.Transparent
        Me.lblC23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC23.Location = New System.Drawing.Point(0, 0)
        Me.lblC23.Name = "lblC23"
        Me.lblC23.Size = New System.Drawing.Size(24, 18)
        Me.lblC23.TabIndex = 0
        Me.lblC23.Text = "ng"
        Me.lblC23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC24
        '
        Me.lblC24.AutoSize = True
        Me.lblC24.BackColor = System.Drawing.Color.Transparent
        Me.lblC24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC24.Location = New System.Drawing.Point(0, 0)
        Me.lblC24.Name = "lblC24"
        Me.lblC24.Size = New System.Drawing.Size(19, 18)
        Me.lblC24.TabIndex = 0
        Me.lblC24.Text = "pi"
        Me.lblC24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC26
        '
        Me.lblC26.AutoSize = True
        Me.lblC26.BackColor = System.Drawing.Color.Transparent
        Me.lblC26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC26.Location = New System.Drawing.Point(0, 0)
        Me.lblC26.Name = "lblC26"
        Me.lblC26.Size = New System.Drawing.Size(14, 18)
        Me.lblC26.TabIndex = 0
        Me.lblC26.Text = "*"
        Me.lblC26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC26.Visible = False
        '
        'lblC25
        '
        Me.lblC25.AutoSize = True
        Me.lblC25.BackColor = System.Drawing.Color.Transparent
        Me.lblC25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC25.Location = New System.Drawing.Point(0, 0)
        Me.lblC25.Name = "lblC25"
        Me.lblC25.Size = New System.Drawing.Size(14, 18)
        Me.lblC25.TabIndex = 0
        Me.lblC25.Text = "*"
        Me.lblC25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC25.Visible = False
        '
        'lblC36
        '
        Me.lblC36.AutoSize = True
        Me.lblC36.BackColor = System.Drawing.Color.Transparent
        Me.lblC36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC36.Location = New System.Drawing.Point(0, 0)
        Me.lblC36.Name = "lblC36"
        Me.lblC36.Size = New System.Drawing.Size(14, 18)
        Me.lblC36.TabIndex = 0
        Me.lblC36.Text = "*"
        Me.lblC36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC36.Visible = False
        '
        'lblC35
        '
        Me.lblC35.AutoSize = True
        Me.lblC35.BackColor = System.Drawing.Color.Transparent
        Me.lblC35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC35.Location = New System.Drawing.Point(0, 0)
        Me.lblC35.Name = "lblC35"
        Me.lblC35.Size = New System.Drawing.Size(14, 18)
        Me.lblC35.TabIndex = 0
        Me.lblC35.Text = "*"
        Me.lblC35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC35.Visible = False
        '
        'lblC34
        '
        Me.lblC34.AutoSize = True
        Me.lblC34.BackColor = System.Drawing.Color.Transparent
        Me.lblC34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC34.Location = New System.Drawing.Point(0, 0)
        Me.lblC34.Name = "lblC34"
        Me.lblC34.Size = New System.Drawing.Size(14, 18)
        Me.lblC34.TabIndex = 0
        Me.lblC34.Text = "*"
        Me.lblC34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC34.Visible = False
        '
        'lblC33
        '
        Me.lblC33.AutoSize = True
        Me.lblC33.BackColor = System.Drawing.Color.Transparent
        Me.lblC33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC33.Location = New System.Drawing.Point(0, 0)
        Me.lblC33.Name = "lblC33"
        Me.lblC33.Size = New System.Drawing.Size(24, 18)
        Me.lblC33.TabIndex = 0
        Me.lblC33.Text = "pg"
        Me.lblC33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC32
        '
        Me.lblC32.AutoSize = True
        Me.lblC32.BackColor = System.Drawing.Color.Transparent
        Me.lblC32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC32.Location = New System.Drawing.Point(0, 0)
        Me.lblC32.Name = "lblC32"
        Me.lblC32.Size = New System.Drawing.Size(24, 18)
        Me.lblC32.TabIndex = 0
        Me.lblC32.Text = "ne"
        Me.lblC32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC31
        '
        Me.lblC31.AutoSize = True
        Me.lblC31.BackColor = System.Drawing.Color.Transparent
        Me.lblC31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC31.Location = New System.Drawing.Point(0, 0)
        Me.lblC31.Name = "lblC31"
        Me.lblC31.Size = New System.Drawing.Size(19, 18)
        Me.lblC31.TabIndex = 0
        Me.lblC31.Text = "lc"
        Me.lblC31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC30
        '
        Me.lblC30.AutoSize = True
        Me.lblC30.BackColor = System.Drawing.Color.Transparent
        Me.lblC30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC30.Location = New System.Drawing.Point(0, 0)
        Me.lblC30.Name = "lblC30"
        Me.lblC30.Size = New System.Drawing.Size(19, 18)
        Me.lblC30.TabIndex = 0
        Me.lblC30.Text = "ia"
        Me.lblC30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC46
        '
        Me.lblC46.AutoSize = True
        Me.lblC46.BackColor = System.Drawing.Color.Transparent
        Me.lblC46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC46.Location = New System.Drawing.Point(0, 0)
        Me.lblC46.Name = "lblC46"
        Me.lblC46.Size = New System.Drawing.Size(14, 18)
        Me.lblC46.TabIndex = 0
        Me.lblC46.Text = "*"
        Me.lblC46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC46.Visible = False
        '
        'lblC45
        '
        Me.lblC45.AutoSize = True
        Me.lblC45.BackColor = System.Drawing.Color.Transparent
        Me.lblC45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC45.Location = New System.Drawing.Point(0, 0)
        Me.lblC45.Name = "lblC45"
        Me.lblC45.Size = New System.Drawing.Size(14, 18)
        Me.lblC45.TabIndex = 0
        Me.lblC45.Text = "*"
        Me.lblC45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC45.Visible = False
        '
        'lblC44
        '
        Me.lblC44.AutoSize = True
        Me.lblC44.BackColor = System.Drawing.Color.Transparent
        Me.lblC44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC44.Location = New System.Drawing.Point(0, 0)
        Me.lblC44.Name = "lblC44"
        Me.lblC44.Size = New System.Drawing.Size(14, 18)
        Me.lblC44.TabIndex = 0
        Me.lblC44.Text = "*"
        Me.lblC44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC44.Visible = False
        '
        'lblC43
        '
        Me.lblC43.AutoSize = True
        Me.lblC43.BackColor = System.Drawing.Color.Transparent
        Me.lblC43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC43.Location = New System.Drawing.Point(0, 0)
        Me.lblC43.Name = "lblC43"
        Me.lblC43.Size = New System.Drawing.Size(14, 18)
        Me.lblC43.TabIndex = 0
        Me.lblC43.Text = "*"
        Me.lblC43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC43.Visible = False
        '
        'lblC42
        '
        Me.lblC42.AutoSize = True
        Me.lblC42.BackColor = System.Drawing.Color.Transparent
        Me.lblC42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC42.Location = New System.Drawing.Point(0, 0)
        Me.lblC42.Name = "lblC42"
        Me.lblC42.Size = New System.Drawing.Size(24, 18)
        Me.lblC42.TabIndex = 0
        Me.lblC42.Text = "pe"
        Me.lblC42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC41
        '
        Me.lblC41.AutoSize = True
        Me.lblC41.BackColor = System.Drawing.Color.Transparent
        Me.lblC41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC41.Location = New System.Drawing.Point(0, 0)
        Me.lblC41.Name = "lblC41"
        Me.lblC41.Size = New System.Drawing.Size(24, 18)
        Me.lblC41.TabIndex = 0
        Me.lblC41.Text = "nc"
        Me.lblC41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC40
        '
        Me.lblC40.AutoSize = True
        Me.lblC40.BackColor = System.Drawing.Color.Transparent
        Me.lblC40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC40.Location = New System.Drawing.Point(0, 0)
        Me.lblC40.Name = "lblC40"
        Me.lblC40.Size = New System.Drawing.Size(19, 18)
        Me.lblC40.TabIndex = 0
        Me.lblC40.Text = "la"
        Me.lblC40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC56
        '
        Me.lblC56.AutoSize = True
        Me.lblC56.BackColor = System.Drawing.Color.Transparent
        Me.lblC56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC56.Location = New System.Drawing.Point(0, 0)
        Me.lblC56.Name = "lblC56"
        Me.lblC56.Size = New System.Drawing.Size(14, 18)
        Me.lblC56.TabIndex = 0
        Me.lblC56.Text = "*"
        Me.lblC56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC56.Visible = False
        '
        'lblC55
        '
        Me.lblC55.AutoSize = True
        Me.lblC55.BackColor = System.Drawing.Color.Transparent
        Me.lblC55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC55.Location = New System.Drawing.Point(0, 0)
        Me.lblC55.Name = "lblC55"
        Me.lblC55.Size = New System.Drawing.Size(14, 18)
        Me.lblC55.TabIndex = 0
        Me.lblC55.Text = "*"
        Me.lblC55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC55.Visible = False
        '
        'lblC54
        '
        Me.lblC54.AutoSize = True
        Me.lblC54.BackColor = System.Drawing.Color.Transparent
        Me.lblC54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC54.Location = New System.Drawing.Point(0, 0)
        Me.lblC54.Name = "lblC54"
        Me.lblC54.Size = New System.Drawing.Size(14, 18)
        Me.lblC54.TabIndex = 0
        Me.lblC54.Text = "*"
        Me.lblC54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC54.Visible = False
        '
        'lblC53
        '
        Me.lblC53.AutoSize = True
        Me.lblC53.BackColor = System.Drawing.Color.Transparent
        Me.lblC53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC53.Location = New System.Drawing.Point(0, 0)
        Me.lblC53.Name = "lblC53"
        Me.lblC53.Size = New System.Drawing.Size(14, 18)
        Me.lblC53.TabIndex = 0
        Me.lblC53.Text = "*"
        Me.lblC53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC53.Visible = False
        '
        'lblC52
        '
        Me.lblC52.AutoSize = True
        Me.lblC52.BackColor = System.Drawing.Color.Transparent
        Me.lblC52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC52.Location = New System.Drawing.Point(0, 0)
        Me.lblC52.Name = "lblC52"
        Me.lblC52.Size = New System.Drawing.Size(14, 18)
        Me.lblC52.TabIndex = 0
        Me.lblC52.Text = "*"
        Me.lblC52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC52.Visible = False
        '
        'lblC51
        '
        Me.lblC51.AutoSize = True
        Me.lblC51.BackColor = System.Drawing.Color.Transparent
        Me.lblC51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC51.Location = New System.Drawing.Point(0, 0)
        Me.lblC51.Name = "lblC51"
        Me.lblC51.Size = New System.Drawing.Size(24, 18)
        Me.lblC51.TabIndex = 0
        Me.lblC51.Text = "pc"
        Me.lblC51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC50
        '
        Me.lblC50.AutoSize = True
        Me.lblC50.BackColor = System.Drawing.Color.Transparent
        Me.lblC50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC50.Location = New System.Drawing.Point(0, 0)
        Me.lblC50.Name = "lblC50"
        Me.lblC50.Size = New System.Drawing.Size(24, 18)
        Me.lblC50.TabIndex = 0
        Me.lblC50.Text = "na"
        Me.lblC50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblC66
        '
        Me.lblC66.AutoSize = True
        Me.lblC66.BackColor = System.Drawing.Color.Transparent
        Me.lblC66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC66.Location = New System.Drawing.Point(0, 0)
        Me.lblC66.Name = "lblC66"
        Me.lblC66.Size = New System.Drawing.Size(14, 18)
        Me.lblC66.TabIndex = 0
        Me.lblC66.Text = "*"
        Me.lblC66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC66.Visible = False
        '
        'lblC65
        '
        Me.lblC65.AutoSize = True
        Me.lblC65.BackColor = System.Drawing.Color.Transparent
        Me.lblC65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC65.Location = New System.Drawing.Point(0, 0)
        Me.lblC65.Name = "lblC65"
        Me.lblC65.Size = New System.Drawing.Size(14, 18)
        Me.lblC65.TabIndex = 0
        Me.lblC65.Text = "*"
        Me.lblC65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC65.Visible = False
        '
        'lblC64
        '
        Me.lblC64.AutoSize = True
        Me.lblC64.BackColor = System.Drawing.Color.Transparent
        Me.lblC64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC64.Location = New System.Drawing.Point(0, 0)
        Me.lblC64.Name = "lblC64"
        Me.lblC64.Size = New System.Drawing.Size(14, 18)
        Me.lblC64.TabIndex = 0
        Me.lblC64.Text = "*"
        Me.lblC64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC64.Visible = False
        '
        'lblC63
        '
        Me.lblC63.AutoSize = True
        Me.lblC63.BackColor = System.Drawing.Color.Transparent
        Me.lblC63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC63.Location = New System.Drawing.Point(0, 0)
        Me.lblC63.Name = "lblC63"
        Me.lblC63.Size = New System.Drawing.Size(14, 18)
        Me.lblC63.TabIndex = 0
        Me.lblC63.Text = "*"
        Me.lblC63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC63.Visible = False
        '
        'lblC62
        '
        Me.lblC62.AutoSize = True
        Me.lblC62.BackColor = System.Drawing.Color.Transparent
        Me.lblC62.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC62.Location = New System.Drawing.Point(0, 0)
        Me.lblC62.Name = "lblC62"
        Me.lblC62.Size = New System.Drawing.Size(14, 18)
        Me.lblC62.TabIndex = 0
        Me.lblC62.Text = "*"
        Me.lblC62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC62.Visible = False
        '
        'lblC61
        '
        Me.lblC61.AutoSize = True
        Me.lblC61.BackColor = System.Drawing.Color.Transparent
        Me.lblC61.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC61.Location = New System.Drawing.Point(0, 0)
        Me.lblC61.Name = "lblC61"
        Me.lblC61.Size = New System.Drawing.Size(14, 18)
        Me.lblC61.TabIndex = 0
        Me.lblC61.Text = "*"
        Me.lblC61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblC61.Visible = False
        '
        'lblC60
        '
        Me.lblC60.AutoSize = True
        Me.lblC60.BackColor = System.Drawing.Color.Transparent
        Me.lblC60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC60.Location = New System.Drawing.Point(0, 0)
        Me.lblC60.Name = "lblC60"
        Me.lblC60.Size = New System.Drawing.Size(24, 18)
        Me.lblC60.TabIndex = 0
        Me.lblC60.Text = "pa"
        Me.lblC60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelHue
        '
        Me.PanelHue.Controls.Add(Me.GroupBox2)
        Me.PanelHue.Location = New System.Drawing.Point(819, 355)
        Me.PanelHue.Name = "PanelHue"
        Me.PanelHue.Size = New System.Drawing.Size(183, 177)
        Me.PanelHue.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ButtonCalcola)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.LabelOSTW)
        Me.GroupBox2.Controls.Add(Me.ScrollBarOSTW)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(172, 161)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CIE '31 Observer"
        '
        'ButtonCalcola
        '
        Me.ButtonCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalcola.Location = New System.Drawing.Point(8, 96)
        Me.ButtonCalcola.Name = "ButtonCalcola"
        Me.ButtonCalcola.Size = New System.Drawing.Size(154, 48)
        Me.ButtonCalcola.TabIndex = 0
        Me.ButtonCalcola.Text = "Show"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 18)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Hue="
        '
        'LabelOSTW
        '
        Me.LabelOSTW.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOSTW.Location = New System.Drawing.Point(56, 32)
        Me.LabelOSTW.Name = "LabelOSTW"
        Me.LabelOSTW.Size = New System.Drawing.Size(54, 18)
        Me.LabelOSTW.TabIndex = 0
        Me.LabelOSTW.Text = "1|13"
        '
        'ScrollBarOSTW
        '
        Me.ScrollBarOSTW.LargeChange = 1
        Me.ScrollBarOSTW.Location = New System.Drawing.Point(7, 64)
        Me.ScrollBarOSTW.Maximum = 24
        Me.ScrollBarOSTW.Minimum = 1
        Me.ScrollBarOSTW.Name = "ScrollBarOSTW"
        Me.ScrollBarOSTW.Size = New System.Drawing.Size(155, 16)
        Me.ScrollBarOSTW.TabIndex = 0
        Me.ScrollBarOSTW.Value = 1
        '
        'lblCCompl00
        '
        Me.lblCCompl00.AutoSize = True
        Me.lblCCompl00.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl00.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl00.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl00.Name = "lblCCompl00"
        Me.lblCCompl00.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl00.TabIndex = 0
        Me.lblCCompl00.Text = "ca"
        Me.lblCCompl00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl01
        '
        Me.lblCCompl01.AutoSize = True
        Me.lblCCompl01.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl01.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl01.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl01.Name = "lblCCompl01"
        Me.lblCCompl01.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl01.TabIndex = 0
        Me.lblCCompl01.Text = "ec"
        Me.lblCCompl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl10
        '
        Me.lblCCompl10.AutoSize = True
        Me.lblCCompl10.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl10.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl10.Name = "lblCCompl10"
        Me.lblCCompl10.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl10.TabIndex = 0
        Me.lblCCompl10.Text = "ea"
        Me.lblCCompl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl11
        '
        Me.lblCCompl11.AutoSize = True
        Me.lblCCompl11.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl11.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl11.Name = "lblCCompl11"
        Me.lblCCompl11.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl11.TabIndex = 0
        Me.lblCCompl11.Text = "gc"
        Me.lblCCompl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl12
        '
        Me.lblCCompl12.AutoSize = True
        Me.lblCCompl12.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl12.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl12.Name = "lblCCompl12"
        Me.lblCCompl12.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl12.TabIndex = 0
        Me.lblCCompl12.Text = "ie"
        Me.lblCCompl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl13
        '
        Me.lblCCompl13.AutoSize = True
        Me.lblCCompl13.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl13.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl13.Name = "lblCCompl13"
        Me.lblCCompl13.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl13.TabIndex = 0
        Me.lblCCompl13.Text = "lg"
        Me.lblCCompl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl06
        '
        Me.lblCCompl06.AutoSize = True
        Me.lblCCompl06.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl06.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl06.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl06.Name = "lblCCompl06"
        Me.lblCCompl06.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl06.TabIndex = 0
        Me.lblCCompl06.Text = "pn"
        Me.lblCCompl06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl05
        '
        Me.lblCCompl05.AutoSize = True
        Me.lblCCompl05.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl05.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl05.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl05.Name = "lblCCompl05"
        Me.lblCCompl05.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl05.TabIndex = 0
        Me.lblCCompl05.Text = "nl"
        Me.lblCCompl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl04
        '
        Me.lblCCompl04.AutoSize = True
        Me.lblCCompl04.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl04.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl04.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl04.Name = "lblCCompl04"
        Me.lblCCompl04.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl04.TabIndex = 0
        Me.lblCCompl04.Text = "li"
        Me.lblCCompl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl03
        '
        Me.lblCCompl03.AutoSize = True
        Me.lblCCompl03.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl03.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl03.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl03.Name = "lblCCompl03"
        Me.lblCCompl03.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl03.TabIndex = 0
        Me.lblCCompl03.Text = "ig"
        Me.lblCCompl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl02
        '
        Me.lblCCompl02.AutoSize = True
        Me.lblCCompl02.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl02.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl02.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl02.Name = "lblCCompl02"
        Me.lblCCompl02.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl02.TabIndex = 0
        Me.lblCCompl02.Text = "ge"
        Me.lblCCompl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl14
        '
        Me.lblCCompl14.AutoSize = True
        Me.lblCCompl14.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl14.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl14.Name = "lblCCompl14"
        Me.lblCCompl14.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl14.TabIndex = 0
        Me.lblCCompl14.Text = "ni"
        Me.lblCCompl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl15
        '
        Me.lblCCompl15.AutoSize = True
        Me.lblCCompl15.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl15.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl15.Name = "lblCCompl15"
        Me.lblCCompl15.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl15.TabIndex = 0
        Me.lblCCompl15.Text = "pl"
        Me.lblCCompl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl16
        '
        Me.lblCCompl16.AutoSize = True
        Me.lblCCompl16.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl16.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl16.Name = "lblCCompl16"
        Me.lblCCompl16.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl16.TabIndex = 0
        Me.lblCCompl16.Text = "*"
        Me.lblCCompl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl16.Visible = False
        '
        'lblCCompl20
        '
        Me.lblCCompl20.AutoSize = True
        Me.lblCCompl20.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl20.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl20.Name = "lblCCompl20"
        Me.lblCCompl20.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl20.TabIndex = 0
        Me.lblCCompl20.Text = "ga"
        Me.lblCCompl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl21
        '
        Me.lblCCompl21.AutoSize = True
        Me.lblCCompl21.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl21.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl21.Name = "lblCCompl21"
        Me.lblCCompl21.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl21.TabIndex = 0
        Me.lblCCompl21.Text = "ic"
        Me.lblCCompl21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl22
        '
        Me.lblCCompl22.AutoSize = True
        Me.lblCCompl22.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl22.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl22.Name = "lblCCompl22"
        Me.lblCCompl22.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl22.TabIndex = 0
        Me.lblCCompl22.Text = "le"
        Me.lblCCompl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl23
        '
        Me.lblCCompl23.AutoSize = True
        Me.lblCCompl23.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl23.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl23.Name = "lblCCompl23"
        Me.lblCCompl23.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl23.TabIndex = 0
        Me.lblCCompl23.Text = "ng"
        Me.lblCCompl23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl24
        '
        Me.lblCCompl24.AutoSize = True
        Me.lblCCompl24.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl24.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl24.Name = "lblCCompl24"
        Me.lblCCompl24.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl24.TabIndex = 0
        Me.lblCCompl24.Text = "pi"
        Me.lblCCompl24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl26
        '
        Me.lblCCompl26.AutoSize = True
        Me.lblCCompl26.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl26.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl26.Name = "lblCCompl26"
        Me.lblCCompl26.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl26.TabIndex = 0
        Me.lblCCompl26.Text = "*"
        Me.lblCCompl26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl26.Visible = False
        '
        'lblCCompl25
        '
        Me.lblCCompl25.AutoSize = True
        Me.lblCCompl25.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl25.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl25.Name = "lblCCompl25"
        Me.lblCCompl25.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl25.TabIndex = 0
        Me.lblCCompl25.Text = "*"
        Me.lblCCompl25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl25.Visible = False
        '
        'lblCCompl36
        '
        Me.lblCCompl36.AutoSize = True
        Me.lblCCompl36.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl36.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl36.Name = "lblCCompl36"
        Me.lblCCompl36.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl36.TabIndex = 0
        Me.lblCCompl36.Text = "*"
        Me.lblCCompl36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl36.Visible = False
        '
        'lblCCompl35
        '
        Me.lblCCompl35.AutoSize = True
        Me.lblCCompl35.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl35.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl35.Name = "lblCCompl35"
        Me.lblCCompl35.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl35.TabIndex = 0
        Me.lblCCompl35.Text = "*"
        Me.lblCCompl35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl35.Visible = False
        '
        'lblCCompl34
        '
        Me.lblCCompl34.AutoSize = True
        Me.lblCCompl34.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl34.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl34.Name = "lblCCompl34"
        Me.lblCCompl34.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl34.TabIndex = 0
        Me.lblCCompl34.Text = "*"
        Me.lblCCompl34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl34.Visible = False
        '
        'lblCCompl33
        '
        Me.lblCCompl33.AutoSize = True
        Me.lblCCompl33.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl33.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl33.Name = "lblCCompl33"
        Me.lblCCompl33.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl33.TabIndex = 0
        Me.lblCCompl33.Text = "pg"
        Me.lblCCompl33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl32
        '
        Me.lblCCompl32.AutoSize = True
        Me.lblCCompl32.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl32.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl32.Name = "lblCCompl32"
        Me.lblCCompl32.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl32.TabIndex = 0
        Me.lblCCompl32.Text = "ne"
        Me.lblCCompl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl31
        '
        Me.lblCCompl31.AutoSize = True
        Me.lblCCompl31.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl31.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl31.Name = "lblCCompl31"
        Me.lblCCompl31.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl31.TabIndex = 0
        Me.lblCCompl31.Text = "lc"
        Me.lblCCompl31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl30
        '
        Me.lblCCompl30.AutoSize = True
        Me.lblCCompl30.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl30.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl30.Name = "lblCCompl30"
        Me.lblCCompl30.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl30.TabIndex = 0
        Me.lblCCompl30.Text = "ia"
        Me.lblCCompl30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl46
        '
        Me.lblCCompl46.AutoSize = True
        Me.lblCCompl46.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl46.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl46.Name = "lblCCompl46"
        Me.lblCCompl46.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl46.TabIndex = 0
        Me.lblCCompl46.Text = "*"
        Me.lblCCompl46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl46.Visible = False
        '
        'lblCCompl45
        '
        Me.lblCCompl45.AutoSize = True
        Me.lblCCompl45.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl45.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl45.Name = "lblCCompl45"
        Me.lblCCompl45.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl45.TabIndex = 0
        Me.lblCCompl45.Text = "*"
        Me.lblCCompl45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl45.Visible = False
        '
        'lblCCompl44
        '
        Me.lblCCompl44.AutoSize = True
        Me.lblCCompl44.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl44.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl44.Name = "lblCCompl44"
        Me.lblCCompl44.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl44.TabIndex = 0
        Me.lblCCompl44.Text = "*"
        Me.lblCCompl44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl44.Visible = False
        '
        'lblCCompl43
        '
        Me.lblCCompl43.AutoSize = True
        Me.lblCCompl43.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl43.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl43.Name = "lblCCompl43"
        Me.lblCCompl43.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl43.TabIndex = 0
        Me.lblCCompl43.Text = "*"
        Me.lblCCompl43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl43.Visible = False
        '
        'lblCCompl42
        '
        Me.lblCCompl42.AutoSize = True
        Me.lblCCompl42.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl42.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl42.Name = "lblCCompl42"
        Me.lblCCompl42.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl42.TabIndex = 0
        Me.lblCCompl42.Text = "pe"
        Me.lblCCompl42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl41
        '
        Me.lblCCompl41.AutoSize = True
        Me.lblCCompl41.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl41.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl41.Name = "lblCCompl41"
        Me.lblCCompl41.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl41.TabIndex = 0
        Me.lblCCompl41.Text = "nc"
        Me.lblCCompl41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl40
        '
        Me.lblCCompl40.AutoSize = True
        Me.lblCCompl40.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl40.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl40.Name = "lblCCompl40"
        Me.lblCCompl40.Size = New System.Drawing.Size(19, 18)
        Me.lblCCompl40.TabIndex = 0
        Me.lblCCompl40.Text = "la"
        Me.lblCCompl40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl56
        '
        Me.lblCCompl56.AutoSize = True
        Me.lblCCompl56.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl56.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl56.Name = "lblCCompl56"
        Me.lblCCompl56.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl56.TabIndex = 0
        Me.lblCCompl56.Text = "*"
        Me.lblCCompl56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl56.Visible = False
        '
        'lblCCompl55
        '
        Me.lblCCompl55.AutoSize = True
        Me.lblCCompl55.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl55.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl55.Name = "lblCCompl55"
        Me.lblCCompl55.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl55.TabIndex = 0
        Me.lblCCompl55.Text = "*"
        Me.lblCCompl55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl55.Visible = False
        '
        'lblCCompl54
        '
        Me.lblCCompl54.AutoSize = True
        Me.lblCCompl54.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl54.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl54.Name = "lblCCompl54"
        Me.lblCCompl54.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl54.TabIndex = 0
        Me.lblCCompl54.Text = "*"
        Me.lblCCompl54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl54.Visible = False
        '
        'lblCCompl53
        '
        Me.lblCCompl53.AutoSize = True
        Me.lblCCompl53.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl53.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl53.Name = "lblCCompl53"
        Me.lblCCompl53.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl53.TabIndex = 0
        Me.lblCCompl53.Text = "*"
        Me.lblCCompl53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl53.Visible = False
        '
        'lblCCompl52
        '
        Me.lblCCompl52.AutoSize = True
        Me.lblCCompl52.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl52.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl52.Name = "lblCCompl52"
        Me.lblCCompl52.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl52.TabIndex = 0
        Me.lblCCompl52.Text = "*"
        Me.lblCCompl52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl52.Visible = False
        '
        'lblCCompl51
        '
        Me.lblCCompl51.AutoSize = True
        Me.lblCCompl51.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl51.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl51.Name = "lblCCompl51"
        Me.lblCCompl51.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl51.TabIndex = 0
        Me.lblCCompl51.Text = "pc"
        Me.lblCCompl51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl50
        '
        Me.lblCCompl50.AutoSize = True
        Me.lblCCompl50.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl50.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl50.Name = "lblCCompl50"
        Me.lblCCompl50.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl50.TabIndex = 0
        Me.lblCCompl50.Text = "na"
        Me.lblCCompl50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCCompl66
        '
        Me.lblCCompl66.AutoSize = True
        Me.lblCCompl66.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl66.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl66.Name = "lblCCompl66"
        Me.lblCCompl66.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl66.TabIndex = 0
        Me.lblCCompl66.Text = "*"
        Me.lblCCompl66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl66.Visible = False
        '
        'lblCCompl65
        '
        Me.lblCCompl65.AutoSize = True
        Me.lblCCompl65.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl65.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl65.Name = "lblCCompl65"
        Me.lblCCompl65.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl65.TabIndex = 0
        Me.lblCCompl65.Text = "*"
        Me.lblCCompl65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl65.Visible = False
        '
        'lblCCompl64
        '
        Me.lblCCompl64.AutoSize = True
        Me.lblCCompl64.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl64.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl64.Name = "lblCCompl64"
        Me.lblCCompl64.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl64.TabIndex = 0
        Me.lblCCompl64.Text = "*"
        Me.lblCCompl64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl64.Visible = False
        '
        'lblCCompl63
        '
        Me.lblCCompl63.AutoSize = True
        Me.lblCCompl63.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl63.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl63.Name = "lblCCompl63"
        Me.lblCCompl63.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl63.TabIndex = 0
        Me.lblCCompl63.Text = "*"
        Me.lblCCompl63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl63.Visible = False
        '
        'lblCCompl62
        '
        Me.lblCCompl62.AutoSize = True
        Me.lblCCompl62.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl62.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl62.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl62.Name = "lblCCompl62"
        Me.lblCCompl62.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl62.TabIndex = 0
        Me.lblCCompl62.Text = "*"
        Me.lblCCompl62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl62.Visible = False
        '
        'lblCCompl61
        '
        Me.lblCCompl61.AutoSize = True
        Me.lblCCompl61.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl61.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl61.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl61.Name = "lblCCompl61"
        Me.lblCCompl61.Size = New System.Drawing.Size(14, 18)
        Me.lblCCompl61.TabIndex = 0
        Me.lblCCompl61.Text = "*"
        Me.lblCCompl61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCCompl61.Visible = False
        '
        'lblCCompl60
        '
        Me.lblCCompl60.AutoSize = True
        Me.lblCCompl60.BackColor = System.Drawing.Color.Transparent
        Me.lblCCompl60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCompl60.Location = New System.Drawing.Point(0, 0)
        Me.lblCCompl60.Name = "lblCCompl60"
        Me.lblCCompl60.Size = New System.Drawing.Size(24, 18)
        Me.lblCCompl60.TabIndex = 0
        Me.lblCCompl60.Text = "pa"
        Me.lblCCompl60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmOstwaldAtlas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 544)
        Me.Controls.Add(Me.PanelHue)
        Me.Controls.Add(Me.lblC66)
        Me.Controls.Add(Me.lblC65)
        Me.Controls.Add(Me.lblC64)
        Me.Controls.Add(Me.lblC63)
        Me.Controls.Add(Me.lblC62)
        Me.Controls.Add(Me.lblC61)
        Me.Controls.Add(Me.lblC60)
        Me.Controls.Add(Me.lblC56)
        Me.Controls.Add(Me.lblC55)
        Me.Controls.Add(Me.lblC54)
        Me.Controls.Add(Me.lblC53)
        Me.Controls.Add(Me.lblC52)
        Me.Controls.Add(Me.lblC51)
        Me.Controls.Add(Me.lblC50)
        Me.Controls.Add(Me.lblC46)
        Me.Controls.Add(Me.lblC45)
        Me.Controls.Add(Me.lblC44)
        Me.Controls.Add(Me.lblC43)
        Me.Controls.Add(Me.lblC42)
        Me.Controls.Add(Me.lblC41)
        Me.Controls.Add(Me.lblC40)
        Me.Controls.Add(Me.lblC36)
        Me.Controls.Add(Me.lblC35)
        Me.Controls.Add(Me.lblC34)
        Me.Controls.Add(Me.lblC33)
        Me.Controls.Add(Me.lblC32)
        Me.Controls.Add(Me.lblC31)
        Me.Controls.Add(Me.lblC30)
        Me.Controls.Add(Me.lblC25)
        Me.Controls.Add(Me.lblC26)
        Me.Controls.Add(Me.lblC24)
        Me.Controls.Add(Me.lblC23)
        Me.Controls.Add(Me.lblC22)
        Me.Controls.Add(Me.lblC21)
        Me.Controls.Add(Me.lblC20)
        Me.Controls.Add(Me.lblC16)
        Me.Controls.Add(Me.lblC15)
        Me.Controls.Add(Me.lblC14)
        Me.Controls.Add(Me.lblC01)
        Me.Controls.Add(Me.lblC00)
        Me.Controls.Add(Me.lblC02)
        Me.Controls.Add(Me.lblC03)
        Me.Controls.Add(Me.lblC04)
        Me.Controls.Add(Me.lblC05)
        Me.Controls.Add(Me.lblC06)
        Me.Controls.Add(Me.lblC13)
        Me.Controls.Add(Me.lblC12)
        Me.Controls.Add(Me.lblC11)
        Me.Controls.Add(Me.lblC10)
        Me.Controls.Add(Me.lblG7)
        Me.Controls.Add(Me.lblG6)
        Me.Controls.Add(Me.lblG5)
        Me.Controls.Add(Me.lblG4)
        Me.Controls.Add(Me.lblG3)
        Me.Controls.Add(Me.lblG2)
        Me.Controls.Add(Me.lblG1)
        Me.Controls.Add(Me.lblG0)
        Me.Controls.Add(Me.lblCCompl66)
        Me.Controls.Add(Me.lblCCompl65)
        Me.Controls.Add(Me.lblCCompl64)
        Me.Controls.Add(Me.lblCCompl63)
        Me.Controls.Add(Me.lblCCompl62)
        Me.Controls.Add(Me.lblCCompl61)
        Me.Controls.Add(Me.lblCCompl60)
        Me.Controls.Add(Me.lblCCompl56)
        Me.Controls.Add(Me.lblCCompl55)
        Me.Controls.Add(Me.lblCCompl54)
        Me.Controls.Add(Me.lblCCompl53)
        Me.Controls.Add(Me.lblCCompl52)
        Me.Controls.Add(Me.lblCCompl51)
        Me.Controls.Add(Me.lblCCompl50)
        Me.Controls.Add(Me.lblCCompl46)
        Me.Controls.Add(Me.lblCCompl45)
        Me.Controls.Add(Me.lblCCompl44)
        Me.Controls.Add(Me.lblCCompl43)
        Me.Controls.Add(Me.lblCCompl42)
        Me.Controls.Add(Me.lblCCompl41)
        Me.Controls.Add(Me.lblCCompl40)
        Me.Controls.Add(Me.lblCCompl36)
        Me.Controls.Add(Me.lblCCompl35)
        Me.Controls.Add(Me.lblCCompl34)
        Me.Controls.Add(Me.lblCCompl33)
        Me.Controls.Add(Me.lblCCompl32)
        Me.Controls.Add(Me.lblCCompl31)
        Me.Controls.Add(Me.lblCCompl30)
        Me.Controls.Add(Me.lblCCompl25)
        Me.Controls.Add(Me.lblCCompl26)
        Me.Controls.Add(Me.lblCCompl24)
        Me.Controls.Add(Me.lblCCompl23)
        Me.Controls.Add(Me.lblCCompl22)
        Me.Controls.Add(Me.lblCCompl21)
        Me.Controls.Add(Me.lblCCompl20)
        Me.Controls.Add(Me.lblCCompl16)
        Me.Controls.Add(Me.lblCCompl15)
        Me.Controls.Add(Me.lblCCompl14)
        Me.Controls.Add(Me.lblCCompl01)
        Me.Controls.Add(Me.lblCCompl00)
        Me.Controls.Add(Me.lblCCompl02)
        Me.Controls.Add(Me.lblCCompl03)
        Me.Controls.Add(Me.lblCCompl04)
        Me.Controls.Add(Me.lblCCompl05)
        Me.Controls.Add(Me.lblCCompl06)
        Me.Controls.Add(Me.lblCCompl13)
        Me.Controls.Add(Me.lblCCompl12)
        Me.Controls.Add(Me.lblCCompl11)
        Me.Controls.Add(Me.lblCCompl10)
        Me.Controls.Add(Me.PanelTot)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(48, 466)
        Me.MaximizeBox = False
        Me.Name = "frmOstwaldAtlas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ostwald atlas"
        Me.PanelTot.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelHue.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelHue As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonCalcola As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LabelOSTW As System.Windows.Forms.Label
    Friend WithEvents ScrollBarOSTW As System.Windows.Forms.HScrollBar
End Class
