''' <summary>
''' Shows one schedule note as a small form that drifts across the screen. On load it reads a title,
''' day, month, year and description, one per line, from the file named in tFileName, labels the
''' date relative to today, and starts tmrPos. After a random delay tmrPos hands off to tMove, which
''' slides the form leftward and wraps it back to the right edge. Clicking the note opens
''' fScheduleAsk as a dialog. Afterwards, a Tasks/1 file under My.Settings.Path decides whether
''' scrolling resumes or the form closes.
''' </summary>
Public Class fScheduleShow
    Friend clx As Boolean = False

    ''' <summary>
    ''' Clicking the form body behaves exactly like clicking the message label.
    ''' </summary>
    Private Sub fScheduleShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        LMessage_Click(sender, e)
    End Sub

    Private Sub fScheduleShow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LFileName As String = tFileName.Text
        Dim LStreamReader As IO.StreamReader = New IO.StreamReader(LFileName)
        'Read Body
        Dim TitleNote As String = LStreamReader.ReadLine
        ' Lines are converted implicitly, so a non-numeric line throws here.
        Dim DayScheduleDD As Long = LStreamReader.ReadLine
        Dim DayScheduleMM As Long = LStreamReader.ReadLine
        Dim DayScheduleYYYY As Integer = LStreamReader.ReadLine
        ' Today carries a midnight time, so these are all zero and TP.Value holds a pure date,
        ' which lets the equality tests below match.
        Dim TimeScheduleHH As Integer = Today.Hour
        Dim TimeScheduleMM As Integer = Today.Minute
        Dim TimeScheduleSS As Integer = Today.Second
        Dim DescriptionNote As String = LStreamReader.ReadLine
        ' An impossible date such as day 31 of month 2 throws here.
        TP.Value = New DateTime(DayScheduleYYYY, DayScheduleMM, DayScheduleDD, TimeScheduleHH, TimeScheduleMM, TimeScheduleSS)
        LStreamReader.Close()

        If TP.Value = Today() Then lMessage.Text = "Today : " & TitleNote & " (" & DescriptionNote & ")"
        If TP.Value = Today.AddDays(1) Then lMessage.Text = "Tomorrow : " & TitleNote & " (" & DescriptionNote & ")"
        If TP.Value = Today.AddDays(2) Then lMessage.Text = "Day after tomorrow : " & TitleNote & " (" & DescriptionNote & ")"
        ' Runs only when none of the three labels applied, e.g. a date three days ahead or in the
        ' past.
        If TP.Value <> Today() Then If TP.Value <> Today.AddDays(1) Then If TP.Value <> Today.AddDays(2) Then lMessage.Text = TP.Value.ToLongDateString() & " : " & TitleNote & " (" & DescriptionNote & ")"

        Dim RandomMove As Random = New Random()
        ' Initial delay is 500 to 14999 ms, because the upper bound is exclusive.
        tmrPos.Interval = RandomMove.Next(500, 15000)
        tmrPos.Enabled = True
    End Sub

    Private Sub fScheduleShow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' Disabling sys marks a drag in progress for MouseUp.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fScheduleShow_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Offset is release point minus press point, e.g. press at 10 and release at 60 moves
            ' the form 50 pixels right.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub tmrPos_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPos.Tick
        Dim RandomTop As Random = New Random()
        ' Throws if the form is taller than the screen, since the bound would be negative.
        Me.Top = RandomTop.Next(My.Computer.Screen.Bounds.Height - Me.Height)
        tmrPos.Enabled = False
        tMove.Enabled = True
    End Sub

    Private Sub tMove_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tMove.Tick
        ' Once fully off the left edge, the form re-enters at the right edge at a new random
        ' height; otherwise it moves one pixel per tick.
        If Me.Left + Me.Width <= 0 Then
            Dim RandomTop As Random = New Random()
            Me.Top = RandomTop.Next(My.Computer.Screen.Bounds.Height - Me.Height)
            Me.Left = My.Computer.Screen.Bounds.Width
        Else
            Me.Left = Me.Left - 1
        End If
    End Sub

    Private Sub LMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lMessage.Click
        tMove.Stop()
        Try
            ' Clearing the marker first means the check below sees only a file created while the
            ' dialog was open.
            My.Computer.FileSystem.DeleteFile(My.Settings.Path & "/Tasks/" & 1, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception
        End Try
        ' Disposing the default instance makes the next access build a fresh dialog.
        fScheduleAsk.Dispose()
        fScheduleAsk.lMessage.Text = lMessage.Text
        fScheduleAsk.lMessage.Tag = tFileName.Text
        fScheduleAsk.ShowDialog()
        ' If the marker file exists, it is removed and scrolling resumes; if not, this note
        ' closes.
        If My.Computer.FileSystem.FileExists(My.Settings.Path & "/Tasks/" & 1) = True Then
            My.Computer.FileSystem.DeleteFile(My.Settings.Path & "/Tasks/" & 1, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            tMove.Start()
        Else
            Me.Close()
        End If
    End Sub
End Class
