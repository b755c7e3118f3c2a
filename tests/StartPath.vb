Imports ColorimetriceXercise

''' <summary>
''' The program's start path, run once for all tests: the main window and its LoadCVC, which
''' initializes the CVC library from the built database.
''' </summary>
Friend Module StartPath

    Private MainWindow As frmMainInterface

    Friend Function Main() As frmMainInterface
        If MainWindow Is Nothing Then
            MainWindow = New frmMainInterface
            MainWindow.LoadCVC()
        End If
        Return MainWindow
    End Function

    ''' <summary>
    ''' Clicks a menu item of the main window, found by its top menu and caption.
    ''' </summary>
    Friend Sub ClickMenu(ByVal sMenu As String, ByVal sItem As String)
        Dim Top As ToolStripMenuItem = Main().MainMenuStrip.Items.Cast(Of ToolStripMenuItem).First(Function(m) m.Text.Replace("&", "") = sMenu)
        Top.DropDownItems.Cast(Of ToolStripItem).First(Function(m) m.Text = sItem).PerformClick()
    End Sub

    ''' <summary>
    ''' The open window of type T, after it has been shown and its Load has run.
    ''' </summary>
    Friend Function OpenForm(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T).Last()
    End Function

End Module
