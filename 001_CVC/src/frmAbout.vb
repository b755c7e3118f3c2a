''' <summary>
''' About window opened by CVC.ShowAbout.
''' </summary>
Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblAbout As New Label
    Friend WithEvents ButtonOK As New Button

    Public Sub New()
        Me.Text = "About"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(320, 200)
        ' The label spans 12 + 296 + 12 = 320 pixels, the full client width with equal margins,
        ' and ends at 152, above the button.
        Me.lblAbout.SetBounds(12, 12, 296, 140)
        Me.lblAbout.TextAlign = ContentAlignment.MiddleCenter
        Me.lblAbout.Text = "Colorimetric eXercise" & vbCrLf & "CVC colorimetry library" & vbCrLf & vbCrLf & _
            "Copyright®" & vbCrLf & "Example Publishing" & vbCrLf & "January 2016"
        ' The button is centred, because 122 + 76 + 122 = 320.
        Me.ButtonOK.SetBounds(122, 160, 76, 28)
        Me.ButtonOK.Text = "OK"
        Me.Controls.Add(Me.lblAbout)
        Me.Controls.Add(Me.ButtonOK)
        ' Pressing Enter clicks OK, so ButtonOK_Click closes the form.
        Me.AcceptButton = Me.ButtonOK
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOK.Click
        Me.Close()
    End Sub

End Class
