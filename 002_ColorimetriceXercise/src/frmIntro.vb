''' <summary>
''' An intro window that strips the Close item from its system menu on load, so it can be left only
''' through its buttons: Exit asks for confirmation and ends the application, while Continue hands
''' control to the main form held in frmM.
''' </summary>
Public Class frmIntro
    Public frmM As frmMainInterface
    ''' <summary>
    ''' With this flag, RemoveMenu treats nPosition as a zero-based item index rather than a command
    ''' ID.
    ''' </summary>
    Private Const MF_BYPOSITION As Long = &H400

    Private Declare Function GetSystemMenu Lib "user32" (ByVal hWnd As IntPtr, ByVal bRevert As Boolean) As IntPtr
    Private Declare Function RemoveMenu Lib "user32" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer

    Private Sub frmIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ShowIcon = False
        DisableCloseButton()

    End Sub


    ''' <summary>
    ''' Removes the item at index 6 and returns True when RemoveMenu returns nonzero; the Load
    ''' handler ignores the result.
    ''' </summary>
    Public Function DisableCloseButton() As Boolean

        Dim hMenu As IntPtr
        Dim lngResult As Long

        ' Get the System menu.
        hMenu = GetSystemMenu(Me.Handle, False)

        ' Remove the "Close" item.
        lngResult = RemoveMenu(hMenu, 6, MF_BYPOSITION)

        ' Return True if successful.
        If lngResult <> 0 Then
            Return True   ' Success
        Else
            Return False  ' Failure.
        End If

    End Function

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click

        Dim Answer As DialogResult

        Answer = MessageBox.Show("Are you sure you want to exit?", "", MessageBoxButtons.YesNo)
        If Answer = Windows.Forms.DialogResult.Yes Then
            Me.Close()
            ' Closing this form alone would leave any other open forms running.
            Application.Exit()
        End If
    End Sub



    Private Sub ButtonContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonContinue.Click

        Me.Close()
        ' frmM must be assigned before this button is clicked.
        frmM.LoadCVC()

    End Sub

End Class
