Imports System.Reflection
Imports ColorimetriceXercise

''' <summary>
''' The program's start path, run once for all tests: the main window and its LoadCVC, which
''' initializes the CVC library from the built database. Also the helpers the test classes share.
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

    ''' <summary>The first control of type T named sName inside Parent, at any depth.</summary>
    Friend Function Find(Of T As Control)(ByVal Parent As Control, ByVal sName As String) As T
        Return Parent.Controls.Find(sName, True).OfType(Of T).First()
    End Function

    ''' <summary>The number a control shows (a trailing ° is dropped), read with the invariant culture.</summary>
    Friend Function Num(ByVal Parent As Control, ByVal sName As String) As Double
        Return Double.Parse(Find(Of Control)(Parent, sName).Text.Replace("°", ""), Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Types the values into the named controls of Parent, in order.</summary>
    Friend Sub SetText(ByVal Parent As Control, ByVal sNames() As String, ByVal sValues() As String)
        For i = 0 To sNames.Length - 1
            Find(Of Control)(Parent, sNames(i)).Text = sValues(i)
        Next
    End Sub

    ''' <summary>A field, private or not, of Owner, or a shared one if Owner is a Type.</summary>
    Friend Function Field(Of T)(ByVal Owner As Object, ByVal sName As String) As T
        Dim tp As Type = If(TypeOf Owner Is Type, CType(Owner, Type), Owner.GetType())
        Dim fi = tp.GetField(sName, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static)
        Return CType(fi.GetValue(If(TypeOf Owner Is Type, Nothing, Owner)), T)
    End Function

    ''' <summary>Field(Of T) read as an Object.</summary>
    Friend Function Field(ByVal Owner As Object, ByVal sName As String) As Object
        Return Field(Of Object)(Owner, sName)
    End Function

    ''' <summary>Closes every open window of type T.</summary>
    Friend Sub CloseAll(Of T As Form)()
        For Each f In Application.OpenForms.OfType(Of T).ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>Raises a control's protected event method (OnClick, OnScroll ...) as the mouse would.</summary>
    Friend Sub Raise(ByVal Target As Control, ByVal sMethod As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {Args.GetType()}, Nothing).Invoke(Target, New Object() {Args})
        Application.DoEvents()
    End Sub

    ''' <summary>Moves a scroll bar as the user does: the new Value, then its Scroll event of kind Kind.</summary>
    Friend Sub Scroll(ByVal Bar As ScrollBar, ByVal iValue As Integer, Optional ByVal Kind As ScrollEventType = ScrollEventType.EndScroll)
        Bar.Value = iValue
        Raise(Bar, "OnScroll", New ScrollEventArgs(Kind, iValue))
    End Sub

    ''' <summary>Clicks a patch as the mouse would (PictureBox has no PerformClick); the colour window it opened, or Nothing.</summary>
    Friend Function ClickPatch(ByVal Pic As Control) As CVC.frmColor
        Dim Before = Application.OpenForms.OfType(Of CVC.frmColor).ToList()
        Raise(Pic, "OnClick", EventArgs.Empty)
        Return Application.OpenForms.OfType(Of CVC.frmColor).Except(Before).SingleOrDefault()
    End Function

    ''' <summary>ClickPatch on the picture named sName inside Owner.</summary>
    Friend Function ClickPatch(ByVal Owner As Control, ByVal sName As String) As CVC.frmColor
        Return ClickPatch(Find(Of PictureBox)(Owner, sName))
    End Function

    ''' <summary>True for a MessageBox window.</summary>
    Friend Function IsMessageBox(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>From a timer (inside the next modal loop): hands the newest visible window matching Match to Act, then closes it if still shown.</summary>
    Friend Function WhenShown(ByVal Match As Func(Of Form, Boolean), Optional ByVal Act As Action(Of Form) = Nothing, Optional ByVal bClose As Boolean = True) As Timer
        Dim Tm As New Timer With {.Interval = 100}
        AddHandler Tm.Tick, Sub()
                                Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso Match(x))
                                If f Is Nothing Then Return
                                Tm.Stop()
                                Try
                                    If Act IsNot Nothing Then Act(f)
                                Catch ex As Exception
                                    Tm.Tag = ex
                                End Try
                                If bClose AndAlso Not f.IsDisposed AndAlso f.Visible Then f.Close()
                            End Sub
        Tm.Start()
        Return Tm
    End Function

    ''' <summary>WhenShown for the next window of type T.</summary>
    Friend Function WhenShown(Of T As Form)(Optional ByVal Act As Action(Of T) = Nothing) As Timer
        Return WhenShown(Function(f) TypeOf f Is T, Sub(f) If Act IsNot Nothing Then Act(DirectCast(f, T)))
    End Function

    ''' <summary>Runs Open, which shows a modal window matching Match, driven as WhenShown does; asserts it was shown, rethrows a failure of Drive.</summary>
    Friend Function WithModal(ByVal Open As Action, ByVal Match As Func(Of Form, Boolean), Optional ByVal Drive As Action(Of Form) = Nothing, Optional ByVal bClose As Boolean = True) As Form
        Dim Shown As Form = Nothing
        Dim Tm = WhenShown(Match, Sub(f)
                                      Shown = f
                                      If Drive IsNot Nothing Then Drive(f)
                                  End Sub, bClose)
        Open()
        Tm.Dispose()
        Dim Failure = TryCast(Tm.Tag, Exception)
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
        Assert.True(Shown IsNot Nothing, "the modal window was not shown")
        Return Shown
    End Function

    ''' <summary>WithModal for a window of type T.</summary>
    Friend Function WithModal(Of T As Form)(ByVal Open As Action, Optional ByVal Drive As Action(Of T) = Nothing) As T
        Return DirectCast(WithModal(Open, Function(f) TypeOf f Is T, Sub(f) If Drive IsNot Nothing Then Drive(DirectCast(f, T))), T)
    End Function

    ''' <summary>Answers the next Open/Save file dialog (Mono's DialogForm) as a user would: types sPath, presses Open or Save.</summary>
    Friend Function AnswerFileDialog(ByVal sPath As String) As Timer
        Return WhenShown(Function(f) f.GetType().Name = "DialogForm",
                         Sub(f)
                             f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sPath
                             f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save").PerformClick()
                         End Sub, False)
    End Function

End Module
