Partial Class frm4MixColors
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Inoltre il suo utilizzo è necessario per la finestra di progettazione di Windows Form.
    'Può essere modificato in tale finestra.
    'Non modificarlo nell'editor del codice.
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbIlluminant As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxOsservatore As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIndiceRifrazione As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPigm4 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents SBPigm4 As System.Windows.Forms.HScrollBar
    Friend WithEvents CBComponenteSpeculare As System.Windows.Forms.CheckBox
    Friend WithEvents lblPercPigm As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PanelColori As System.Windows.Forms.Panel
    Friend WithEvents PB231 As System.Windows.Forms.PictureBox
    Friend WithEvents PB230 As System.Windows.Forms.PictureBox
    Friend WithEvents PB229 As System.Windows.Forms.PictureBox
    Friend WithEvents PB228 As System.Windows.Forms.PictureBox
    Friend WithEvents PB227 As System.Windows.Forms.PictureBox
    Friend WithEvents PB226 As System.Windows.Forms.PictureBox
    Friend WithEvents PB225 As System.Windows.Forms.PictureBox
    Friend WithEvents PB224 As System.Windows.Forms.PictureBox
    Friend WithEvents PB223 As System.Windows.Forms.PictureBox
    Friend WithEvents PB222 As System.Windows.Forms.PictureBox
    Friend WithEvents PB221 As System.Windows.Forms.PictureBox
    Friend WithEvents PB220 As System.Windows.Forms.PictureBox
    Friend WithEvents PB219 As System.Windows.Forms.PictureBox
    Friend WithEvents PB218 As System.Windows.Forms.PictureBox
    Friend WithEvents PB217 As System.Windows.Forms.PictureBox
    Friend WithEvents PB216 As System.Windows.Forms.PictureBox
    Friend WithEvents PB215 As System.Windows.Forms.PictureBox
    Friend WithEvents PB214 As System.Windows.Forms.PictureBox
    Friend WithEvents PB213 As System.Windows.Forms.PictureBox
    Friend WithEvents PB212 As System.Windows.Forms.PictureBox
    Friend WithEvents PB211 As System.Windows.Forms.PictureBox
    Friend WithEvents PB210 As System.Windows.Forms.PictureBox
    Friend WithEvents PB209 As System.Windows.Forms.PictureBox
    Friend WithEvents PB208 As System.Windows.Forms.PictureBox
    Friend WithEvents PB207 As System.Windows.Forms.PictureBox
    Friend WithEvents PB206 As System.Windows.Forms.PictureBox
    Friend WithEvents PB205 As System.Windows.Forms.PictureBox
    Friend WithEvents PB204 As System.Windows.Forms.PictureBox
    Friend WithEvents PB203 As System.Windows.Forms.PictureBox
    Friend WithEvents PB202 As System.Windows.Forms.PictureBox
    Friend WithEvents PB201 As System.Windows.Forms.PictureBox
    Friend WithEvents PB200 As System.Windows.Forms.PictureBox
    Friend WithEvents PB199 As System.Windows.Forms.PictureBox
    Friend WithEvents PB198 As System.Windows.Forms.PictureBox
    Friend WithEvents PB197 As System.Windows.Forms.PictureBox
    Friend WithEvents PB196 As System.Windows.Forms.PictureBox
    Friend WithEvents PB195 As System.Windows.Forms.PictureBox
    Friend WithEvents PB194 As System.Windows.Forms.PictureBox
    Friend WithEvents PB193 As System.Windows.Forms.PictureBox
    Friend WithEvents PB192 As System.Windows.Forms.PictureBox
    Friend WithEvents PB191 As System.Windows.Forms.PictureBox
    Friend WithEvents PB190 As System.Windows.Forms.PictureBox
    Friend WithEvents PB189 As System.Windows.Forms.PictureBox
    Friend WithEvents PB188 As System.Windows.Forms.PictureBox
    Friend WithEvents PB187 As System.Windows.Forms.PictureBox
    Friend WithEvents PB186 As System.Windows.Forms.PictureBox
    Friend WithEvents PB185 As System.Windows.Forms.PictureBox
    Friend WithEvents PB184 As System.Windows.Forms.PictureBox
    Friend WithEvents PB183 As System.Windows.Forms.PictureBox
    Friend WithEvents PB182 As System.Windows.Forms.PictureBox
    Friend WithEvents PB181 As System.Windows.Forms.PictureBox
    Friend WithEvents PB180 As System.Windows.Forms.PictureBox
    Friend WithEvents PB179 As System.Windows.Forms.PictureBox
    Friend WithEvents PB178 As System.Windows.Forms.PictureBox
    Friend WithEvents PB177 As System.Windows.Forms.PictureBox
    Friend WithEvents PB176 As System.Windows.Forms.PictureBox
    Friend WithEvents PB175 As System.Windows.Forms.PictureBox
    Friend WithEvents PB174 As System.Windows.Forms.PictureBox
    Friend WithEvents PB173 As System.Windows.Forms.PictureBox
    Friend WithEvents PB172 As System.Windows.Forms.PictureBox
    Friend WithEvents PB171 As System.Windows.Forms.PictureBox
    Friend WithEvents PB170 As System.Windows.Forms.PictureBox
    Friend WithEvents PB169 As System.Windows.Forms.PictureBox
    Friend WithEvents PB168 As System.Windows.Forms.PictureBox
    Friend WithEvents PB167 As System.Windows.Forms.PictureBox
    Friend WithEvents PB166 As System.Windows.Forms.PictureBox
End Class
