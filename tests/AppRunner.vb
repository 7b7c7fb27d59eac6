Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' Runs a program's own application object the way its Sub Main does, and drives its forms from
''' timers on the UI thread, so that steps also run inside the modal dialogs the program opens.
''' </summary>
Friend Module AppRunner
    Private failure As Exception

    ''' <summary>Runs action once ready holds, inside whatever message loop runs then.</summary>
    Friend Sub Later(ready As Func(Of Boolean), action As Action)
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick,
            Sub()
                If Not ready() Then Return
                poll.Dispose()
                Try
                    action()
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                    For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).Reverse().ToList()
                        f.Close()
                    Next
                End Try
            End Sub
        poll.Start()
    End Sub

    ''' <summary>Starts the program, runs check once ready holds, then closes its forms.</summary>
    Friend Sub RunApp(app As WindowsFormsApplicationBase, args As String(), ready As Func(Of Boolean), check As Action)
        failure = Nothing
        Dim started = Now
        Later(Function() ready() OrElse Now > started.AddSeconds(60),
              Sub()
                  Try
                      If Not ready() Then Throw New TimeoutException("the program did not get ready")
                      check()
                  Finally
                      CloseAll()
                  End Try
              End Sub)
        Dim unhandled As Threading.ThreadExceptionEventHandler =
            Sub(sender, e)
                If failure Is Nothing Then failure = e.Exception
            End Sub
        AddHandler Application.ThreadException, unhandled
        app.Run(args)
        RemoveHandler Application.ThreadException, unhandled
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The shown form of type T, or Nothing.</summary>
    Friend Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Runs action on the form of type T once it shows, then closes it if still open.</summary>
    Friend Sub WhenShown(Of T As Form)(action As Action(Of T))
        Later(Function() Shown(Of T)() IsNot Nothing,
              Sub()
                  Dim form = Shown(Of T)()
                  Try
                      action(form)
                  Finally
                      If Not form.IsDisposed AndAlso form.Visible Then form.Close()
                  End Try
              End Sub)
    End Sub

    ''' <summary>Waits, letting the program's timers run, until done holds or seconds pass.</summary>
    Friend Function WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return done()
    End Function

    Private Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>The shown dialog of Windows Forms itself (a file, colour or font dialog), or Nothing.</summary>
    Friend Function LibraryDialog() As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Assembly Is GetType(Form).Assembly)
    End Function

    ''' <summary>Runs action, cancelling each dialog of Windows Forms that it shows; True if one showed.</summary>
    Friend Function ShowsLibraryDialog(action As Action) As Boolean
        Dim done = False, shown = False
        Dim cancel As Action = Nothing
        cancel = Sub() Later(Function() done OrElse LibraryDialog() IsNot Nothing,
                             Sub()
                                 If done Then Return
                                 shown = True
                                 LibraryDialog().Close()
                                 cancel()
                             End Sub)
        cancel()
        action()
        done = True
        Return shown
    End Function

    ''' <summary>Presses a button of the next message box, when it shows.</summary>
    Friend Sub Answer(button As String)
        Later(Function() MessageBoxButton(button) IsNot Nothing, Sub() MessageBoxButton(button).PerformClick())
    End Sub

    Private Function MessageBoxButton(text As String) As Button
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name.Contains("MessageBox")) _
            .SelectMany(Function(f) f.Controls.OfType(Of Button)) _
            .FirstOrDefault(Function(b) b.Text.Replace("&", "") = text)
    End Function

    ''' <summary>Raises a control's protected mouse event, as a press or release on it does.</summary>
    Friend Sub Mouse(target As Control, what As String, x As Integer, y As Integer)
        Raise(target, "On" & what, New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    ''' <summary>Calls a component's non-public On... method, as the event it stands for does.</summary>
    Friend Sub Raise(target As Object, method As String, args As EventArgs)
        Dim type = target.GetType()
        Do Until type.GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly) IsNot Nothing
            type = type.BaseType
        Loop
        type.GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Lets the window manager answer what the form asked of it.</summary>
    Friend Sub Settle()
        WaitFor(Function() False, 1)
    End Sub
End Module
