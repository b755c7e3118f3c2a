''' <summary>
''' Load window shown by CVC.initializeCVC while the library reads its data.
''' </summary>
Public Class frmCVCLoad
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProgressBar1 As New ProgressBar
    Friend WithEvents lblLoad As New Label

    Public Sub New()
        Me.Text = "CVC"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(360, 90)
        Me.lblLoad.SetBounds(12, 12, 336, 20)
        Me.ProgressBar1.SetBounds(12, 44, 336, 24)
        Me.Controls.Add(Me.lblLoad)
        Me.Controls.Add(Me.ProgressBar1)
    End Sub

End Class
