Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' Starts a program's own application object the way its Sub Main does, waits until ready says
''' the program is up, runs check on the UI thread, then closes the open forms so Run returns.
''' </summary>
Friend Module AppRunner
    Friend Sub RunApp(app As WindowsFormsApplicationBase, args As String(), ready As Func(Of Boolean), check As Action)
        Dim failure As Exception = Nothing
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick,
            Sub()
                If Not ready() Then Return
                poll.Stop()
                Try
                    check()
                Catch ex As Exception
                    failure = ex
                End Try
                For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
                    f.Close()
                Next
            End Sub
        poll.Start()
        app.Run(args)
        poll.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Raises a control's protected mouse event, as a press or release on it does.</summary>
    Friend Sub Mouse(target As Control, what As String, x As Integer, y As Integer)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        GetType(Control).GetMethod("On" & what, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>Lets the window manager answer what the form asked of it.</summary>
    Friend Sub Settle()
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
    End Sub
End Module
