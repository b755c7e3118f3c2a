''' <summary>
''' When the form loads, it fills its text boxes with the horizontal and vertical resolution, bits
''' per pixel and vertical refresh from the current settings, and attaches frmClose to the OK
''' button's click.
''' </summary>
Public Class frmShowSettings
    Private Sub frmShowSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cBPP As String

        Call AdjustForm(Me)
        Me.ShowIcon = False
        'Set up some events
        AddHandler Me.ButtonOK.Click, AddressOf frmClose
        With f.CurrentSettings
            Select Case .BitsPerPixel
                Case 4
                    cBPP = "(16 Color)"
                Case 8
                    cBPP = "(256 Color)"
                Case 16
                    cBPP = "(High Color)"
                ' The 24-bit and 32-bit depths get the same true-color label; any depth not listed
                ' leaves the label unset.
                Case 24, 32
                    cBPP = "(True Color)"
            End Select
            Me.txtHR.Text = .HorizontalResolution
            Me.txtVR.Text = .VerticalResolution
            Me.txtCD.Text = .BitsPerPixel
            Me.txtVRefr.Text = .VerticalRefresh
        End With
    End Sub
End Class
