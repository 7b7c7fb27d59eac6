''' <summary>
''' Presents a month calendar as a desktop form whose position, colours, font, first weekday and
''' resting opacity are read from SCalendar.Default at load. Pressing the mouse on the form or on
''' the calendar records the press point in the X and Y Text and disables sys, which marks a drag in
''' progress; the matching release moves the form by the offset and saves the new position. Focus
''' events and the tOpacity timer make the form fully opaque while it has focus or the cursor is
''' over it, and return it to the stored percentage otherwise. Menu items hand work to
''' fScheduleTasks, fMain, fSettings, fAbout and an external help program.
''' </summary>
Public Class fCalDesk

    Private Sub Calendar_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles Calendar.DateChanged

    End Sub

    Private Sub Calendar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calendar.GotFocus
        Me.Opacity = 1
    End Sub

    ''' <summary>
    ''' The stored setting is a percentage, so a value of 80 gives an Opacity of 0.8.
    ''' </summary>
    Private Sub Calendar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Calendar.LostFocus
        Me.Opacity = SCalendar.Default.Opacity / 100
    End Sub

    ''' <summary>
    ''' Starts a drag: the release handler only moves the form while sys is disabled.
    ''' </summary>
    Private Sub Calendar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Calendar.MouseDown
        Me.X.Text = e.Location.X
        Me.Y.Text = e.Location.Y
        Me.sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub Calendar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Calendar.MouseMove

    End Sub

    Private Sub Calendar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Calendar.MouseUp
        If Me.sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The offset is measured in client coordinates from the stored press point. For
            ' example, pressing at X 40 and releasing at X 100 moves the form 60 pixels right.
            Me.Left = Me.Left + (e.Location.X - Me.X.Text)
            Me.Top = Me.Top + (e.Location.Y - Me.Y.Text)
            Me.sys.Enabled = True
            ' Saving on every completed drag lets fCalDesk_Load restore the same spot the next
            ' time the form loads.
            SCalendar.Default.Top = Me.Top
            SCalendar.Default.Left = Me.Left
            SCalendar.Default.Save()
        End If
    End Sub

    Private Sub fCalDesk_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    End Sub

    ''' <summary>
    ''' The form is sized to the calendar and takes its back colour, so the form shows no margin
    ''' around the control.
    ''' </summary>
    Private Sub fCalDesk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = Calendar.Width
        Me.Height = Calendar.Height
        Me.Top = SCalendar.Default.Top
        Me.Left = SCalendar.Default.Left
        Calendar.BackColor = SCalendar.Default.BackColour
        Me.BackColor = Calendar.BackColor
        Calendar.ForeColor = SCalendar.Default.ForeColour
        Calendar.Font = SCalendar.Default.Font
        ' A value of 0 keeps the culture's default first weekday, and 1 to 7 run from Monday to
        ' Sunday. Any other value leaves the designer's setting in place.
        Select Case SCalendar.Default.FirstDay
            Case 0 : Calendar.FirstDayOfWeek = Day.Default
            Case 1 : Calendar.FirstDayOfWeek = Day.Monday
            Case 2 : Calendar.FirstDayOfWeek = Day.Tuesday
            Case 3 : Calendar.FirstDayOfWeek = Day.Wednesday
            Case 4 : Calendar.FirstDayOfWeek = Day.Thursday
            Case 5 : Calendar.FirstDayOfWeek = Day.Friday
            Case 6 : Calendar.FirstDayOfWeek = Day.Saturday
            Case 7 : Calendar.FirstDayOfWeek = Day.Sunday
        End Select
        Me.Opacity = SCalendar.Default.Opacity / 100
    End Sub

    ''' <summary>
    ''' Same drag start as on the calendar, so a drag can begin on either surface.
    ''' </summary>
    Private Sub fCalDesk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.X.Text = e.Location.X
        Me.Y.Text = e.Location.Y
        Me.sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fCalDesk_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If Me.sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - Me.X.Text)
            Me.Top = Me.Top + (e.Location.Y - Me.Y.Text)
            Me.sys.Enabled = True
            SCalendar.Default.Top = Me.Top
            SCalendar.Default.Left = Me.Left
            SCalendar.Default.Save()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' The form is hidden rather than closed, and Startup is saved as False.
        Me.Hide()
        SCalendar.Default.Startup = False
        SCalendar.Default.Save()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Calendar.SelectionStart = Today.Date
    End Sub

    Private Sub AddTaskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTaskToolStripMenuItem.Click
        ' Pre-fills the task date with the calendar's selected date and leaves it editable.
        fScheduleTasks.DeDate.Value = Calendar.SelectionStart
        fScheduleTasks.DeDate.Enabled = True
        fScheduleTasks.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The click is passed on to fMain's lTime_Click handler with this menu item as sender.
        fMain.Focus()
        fMain.lTime_Click(sender, e)
    End Sub

    Private Sub tOpacity_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tOpacity.Tick
        Dim posX, posY As Integer
        posX = Windows.Forms.Cursor.Position.X
        posY = Windows.Forms.Cursor.Position.Y
        ' The comparisons are strict, so a cursor lying exactly on the form's edge counts as
        ' outside and gets the resting opacity.
        If posX > Me.Left And posX < Me.Left + Me.Width And posY > Me.Top And posY < Me.Top + Me.Height Then
            Me.Opacity = 1
        Else
            Me.Opacity = SCalendar.Default.Opacity / 100
        End If
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        ' Opens the settings dialog directly on its fifth tab.
        fSettings.TabC.SelectedIndex = 4
        fSettings.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        'Help_Desk
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then
            ' The help program runs only if it exists under fMain.currPath, and it receives the
            ' /Calendar argument.
            Shell(fMain.currPath & "\Help Desk\Help.exe" & " /Calendar", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Disposing the default instance first makes the next reference to fAbout create a fresh
        ' form before it is shown.
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub
End Class
