<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGammaEvaluation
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

    Friend WithEvents PBMezza As System.Windows.Forms.PictureBox
    Friend WithEvents PBPiena As System.Windows.Forms.PictureBox
    Friend WithEvents SBLuminosita As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RBBlu As System.Windows.Forms.RadioButton
    Friend WithEvents RBVerde As System.Windows.Forms.RadioButton
    Friend WithEvents RBRosso As System.Windows.Forms.RadioButton
    Friend WithEvents ListViewRisultati As System.Windows.Forms.ListView
    Friend WithEvents ColumnFosforo As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnGamma As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnGain As System.Windows.Forms.ColumnHeader
    Friend WithEvents RBBianco As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonGamma As System.Windows.Forms.Button
    Friend WithEvents ButtonProssimoPasso As System.Windows.Forms.Button
    Friend WithEvents ButtonGammaCalcolato As System.Windows.Forms.Button
    Friend WithEvents ColumnOffset As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblMod As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PBMezza = New System.Windows.Forms.PictureBox
        Me.PBPiena = New System.Windows.Forms.PictureBox
        Me.SBLuminosita = New System.Windows.Forms.HScrollBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RBBlu = New System.Windows.Forms.RadioButton
        Me.RBBianco = New System.Windows.Forms.RadioButton
        Me.RBVerde = New System.Windows.Forms.RadioButton
        Me.RBRosso = New System.Windows.Forms.RadioButton
        Me.ListViewRisultati = New System.Windows.Forms.ListView
        Me.ColumnFosforo = New System.Windows.Forms.ColumnHeader
        Me.ColumnGamma = New System.Windows.Forms.ColumnHeader
        Me.ColumnGain = New System.Windows.Forms.ColumnHeader
        Me.ColumnOffset = New System.Windows.Forms.ColumnHeader
        Me.ButtonGammaCalcolato = New System.Windows.Forms.Button
        Me.ButtonGamma = New System.Windows.Forms.Button
        Me.ButtonProssimoPasso = New System.Windows.Forms.Button
        Me.lblMod = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TimerRF = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonShowTest = New System.Windows.Forms.Button
        CType(Me.PBMezza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPiena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PBMezza
        '
        Me.PBMezza.Location = New System.Drawing.Point(12, 220)
        Me.PBMezza.Name = "PBMezza"
        Me.PBMezza.Size = New System.Drawing.Size(420, 420)
        Me.PBMezza.TabIndex = 0
        Me.PBMezza.TabStop = False
        '
        'PBPiena
        '
        Me.PBPiena.Location = New System.Drawing.Point(432, 220)
        Me.PBPiena.Name = "PBPiena"
        Me.PBPiena.Size = New System.Drawing.Size(420, 420)
        Me.PBPiena.TabIndex = 1
        Me.PBPiena.TabStop = False
        '
        'SBLuminosita
        '
        Me.SBLuminosita.LargeChange = 1
        Me.SBLuminosita.Location = New System.Drawing.Point(12, 190)
        Me.SBLuminosita.Maximum = 255
        Me.SBLuminosita.Name = "SBLuminosita"
        Me.SBLuminosita.Size = New System.Drawing.Size(840, 24)
        Me.SBLuminosita.TabIndex = 4
        Me.SBLuminosita.Value = 255
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RBBlu)
        Me.GroupBox1.Controls.Add(Me.RBBianco)
        Me.GroupBox1.Controls.Add(Me.RBVerde)
        Me.GroupBox1.Controls.Add(Me.RBRosso)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(186, 156)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Primary lights and white"
        '
        'RBBlu
        '
        Me.RBBlu.ForeColor = System.Drawing.Color.Blue
        Me.RBBlu.Location = New System.Drawing.Point(21, 89)
        Me.RBBlu.Name = "RBBlu"
        Me.RBBlu.Size = New System.Drawing.Size(82, 20)
        Me.RBBlu.TabIndex = 2
        Me.RBBlu.Text = "Blue"
        '
        'RBBianco
        '
        Me.RBBianco.Location = New System.Drawing.Point(21, 115)
        Me.RBBianco.Name = "RBBianco"
        Me.RBBianco.Size = New System.Drawing.Size(82, 22)
        Me.RBBianco.TabIndex = 3
        Me.RBBianco.Text = "White"
        '
        'RBVerde
        '
        Me.RBVerde.ForeColor = System.Drawing.Color.Green
        Me.RBVerde.Location = New System.Drawing.Point(21, 61)
        Me.RBVerde.Name = "RBVerde"
        Me.RBVerde.Size = New System.Drawing.Size(82, 22)
        Me.RBVerde.TabIndex = 1
        Me.RBVerde.Text = "Green"
        '
        'RBRosso
        '
        Me.RBRosso.Checked = True
        Me.RBRosso.ForeColor = System.Drawing.Color.Red
        Me.RBRosso.Location = New System.Drawing.Point(21, 32)
        Me.RBRosso.Name = "RBRosso"
        Me.RBRosso.Size = New System.Drawing.Size(82, 23)
        Me.RBRosso.TabIndex = 0
        Me.RBRosso.TabStop = True
        Me.RBRosso.Text = "Red"
        '
        'ListViewRisultati
        '
        Me.ListViewRisultati.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnFosforo, Me.ColumnGamma, Me.ColumnGain, Me.ColumnOffset})
        Me.ListViewRisultati.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewRisultati.FullRowSelect = True
        Me.ListViewRisultati.GridLines = True
        Me.ListViewRisultati.Location = New System.Drawing.Point(6, 19)
        Me.ListViewRisultati.Name = "ListViewRisultati"
        Me.ListViewRisultati.Size = New System.Drawing.Size(636, 131)
        Me.ListViewRisultati.TabIndex = 18
        Me.ListViewRisultati.UseCompatibleStateImageBehavior = False
        '
        'ColumnFosforo
        '
        Me.ColumnFosforo.Text = "Primary lights and white"
        Me.ColumnFosforo.Width = 192
        '
        'ColumnGamma
        '
        Me.ColumnGamma.Text = "Gamma"
        Me.ColumnGamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnGamma.Width = 172
        '
        'ColumnGain
        '
        Me.ColumnGain.Text = "Gain"
        Me.ColumnGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnGain.Width = 110
        '
        'ColumnOffset
        '
        Me.ColumnOffset.Text = "Offset"
        Me.ColumnOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnOffset.Width = 110
        '
        'ButtonGammaCalcolato
        '
        Me.ButtonGammaCalcolato.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGammaCalcolato.Location = New System.Drawing.Point(874, 339)
        Me.ButtonGammaCalcolato.Name = "ButtonGammaCalcolato"
        Me.ButtonGammaCalcolato.Size = New System.Drawing.Size(128, 48)
        Me.ButtonGammaCalcolato.TabIndex = 21
        Me.ButtonGammaCalcolato.Text = "Update gamma record"
        Me.ButtonGammaCalcolato.Visible = False
        '
        'ButtonGamma
        '
        Me.ButtonGamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGamma.Location = New System.Drawing.Point(874, 274)
        Me.ButtonGamma.Name = "ButtonGamma"
        Me.ButtonGamma.Size = New System.Drawing.Size(128, 48)
        Me.ButtonGamma.TabIndex = 22
        Me.ButtonGamma.Text = "Gamma computation"
        '
        'ButtonProssimoPasso
        '
        Me.ButtonProssimoPasso.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonProssimoPasso.Location = New System.Drawing.Point(874, 220)
        Me.ButtonProssimoPasso.Name = "ButtonProssimoPasso"
        Me.ButtonProssimoPasso.Size = New System.Drawing.Size(128, 48)
        Me.ButtonProssimoPasso.TabIndex = 23
        Me.ButtonProssimoPasso.Text = "Next matching"
        '
        'lblMod
        '
        Me.lblMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMod.ForeColor = System.Drawing.Color.Green
        Me.lblMod.Location = New System.Drawing.Point(871, 558)
        Me.lblMod.Name = "lblMod"
        Me.lblMod.Size = New System.Drawing.Size(143, 64)
        Me.lblMod.TabIndex = 76
        Me.lblMod.Text = "To affect modifies you need to close all open applications and RESTART Color && Co" & _
            "lorimetry"
        Me.lblMod.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListViewRisultati)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(204, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(648, 156)
        Me.GroupBox2.TabIndex = 77
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test Results"
        '
        'TimerRF
        '
        Me.TimerRF.Interval = 1
        '
        'ButtonShowTest
        '
        Me.ButtonShowTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonShowTest.Location = New System.Drawing.Point(874, 31)
        Me.ButtonShowTest.Name = "ButtonShowTest"
        Me.ButtonShowTest.Size = New System.Drawing.Size(128, 48)
        Me.ButtonShowTest.TabIndex = 78
        Me.ButtonShowTest.Text = "General Test"
        '
        'frmGammaEvaluation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1014, 652)
        Me.Controls.Add(Me.ButtonShowTest)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblMod)
        Me.Controls.Add(Me.ButtonProssimoPasso)
        Me.Controls.Add(Me.ButtonGamma)
        Me.Controls.Add(Me.ButtonGammaCalcolato)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SBLuminosita)
        Me.Controls.Add(Me.PBPiena)
        Me.Controls.Add(Me.PBMezza)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmGammaEvaluation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visual evaluation of the Gamma of a CRT monitor"
        CType(Me.PBMezza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPiena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TimerRF As System.Windows.Forms.Timer
    Friend WithEvents ButtonShowTest As System.Windows.Forms.Button

End Class
