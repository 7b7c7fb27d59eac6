' Runs a small always-on-top-style desktop clock strip whose options panel reports and controls
' alarms, a countdown timer and dated schedule tasks kept as files under a settings-chosen folder.
' Load applies saved clock settings, then builds one hidden DateTimePicker per active alarm (in
' pAlarms) and per current task (in pTasks), with each picker's Tag holding its file path. Timers
' then act on those pickers: tAlarm opens the ring dialog when an alarm time passes, and tTasks
' opens reminder windows for tasks that are due. Both lists are rebuilt from disk by
' bGetAlarms_Click and bGetTasks_Click, which also decide whether their timers run, so edits made
' elsewhere take effect only after one of those is called.
Imports System.IO

Public Class fMain

#Region " New Form Load and Unload "

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' First run only: put the data folder under My Documents and centre the strip at the top
        ' of the screen, e.g. a 1920-pixel screen and a 300-pixel form give Left = 960 - 150 =
        ' 810.
        If My.Settings.First = True Then
            My.Settings.Path = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "/Timia"
            SClock.Default.Top = 0
            SClock.Default.Left = My.Computer.Screen.Bounds.Width / 2 - Me.Width / 2
            My.Settings.First = False
            My.Settings.Save()
            SClock.Default.Save()
        End If
        ' Start collapsed to just the time row; lTime_Click expands the form to show the options
        ' panel.
        Me.Height = 25
        TrayIcon.Icon = Me.Icon
        picAlarm.BackgroundImage = My.Resources.Alarm.ToBitmap
        PicTimer.BackgroundImage = My.Resources.TimerIcon.ToBitmap
        PicTask.BackgroundImage = My.Resources.Shedule.ToBitmap

        Dim a As New Icon(My.Resources.Alarm, 3, 3)
        bAlConfig.Image = a.ToBitmap
        Dim b As New Icon(My.Resources.Disabled, 3, 3)
        bAlOff.Image = b.ToBitmap
        bTmrOff.Image = b.ToBitmap
        Dim c As New Icon(My.Resources.TimerIcon, 3, 3)
        bTnrConfig.Image = c.ToBitmap
        Dim d As New Icon(My.Resources.Shedule, 3, 3)
        bTaskConfig.Image = d.ToBitmap
        Dim f As New Icon(My.Resources.Calender, 3, 3)
        bCalender.Image = f.ToBitmap
        Dim g As New Icon(My.Resources.Settings, 16, 16)
        bSet.Image = g.ToBitmap
        Dim h As New Icon(My.Resources.Help, 16, 16)
        bHelp.Image = h.ToBitmap

        ' The data folders must exist before the alarm and task scans below, because GetFiles on a
        ' missing folder throws.
        My.Computer.FileSystem.CreateDirectory(My.Settings.Path & "/Alarms")
        My.Computer.FileSystem.CreateDirectory(My.Settings.Path & "/Tasks")
        ' Saved position, colours, font and theme are applied before the splash shows, and the
        ' alarm and task lists are filled after it closes.
        bLSettings_Click(sender, e)
        Splash.ShowDialog()
        bGetAlarms_Click(sender, e)
        bGetTasks_Click(sender, e)
        If My.Settings.HideClock Then
            tClockHider.Enabled = True
        Else : PanelBack.Visible = True
        End If
        ' When both intro windows are shown, their values are derived from half the working width
        ' so they sit either side of centre with 10 pixels each way: on a 1366-pixel area x = 683,
        ' giving 673 minus fGetStart's width and 693.
        If My.Settings.GetStart And My.Settings.WhatsNew Then
            Dim x As Integer = (My.Computer.Screen.WorkingArea.Width / 2)
            tGet.Text = x - fGetStart.Width - 10
            Twht.Text = x + 10
        End If
        fGetStart.Visible = My.Settings.GetStart
        fWhtsNew.Visible = My.Settings.WhatsNew
    End Sub



#End Region

#Region " Main Time "

    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        Me.Visible = True
        ' TimeOfDay gives the current time, so the label refreshes on every tick.
        lTime.Text = TimeOfDay
    End Sub

    Friend Sub lTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lTime.Click
        ' Fixed expanded height: 25 for the time row plus 283 for the options panel, set even when
        ' the click hides the panel.
        Me.Height = 25 + 283
        If Not pOptions.Visible Then
            pOptions.Visible = True
            pOptions.Focus()
        Else
            pOptions.Visible = False
        End If
    End Sub

    Private Sub lTime_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lTime.MouseDown
        ' The press point is parked in the X and Y controls, and sys being disabled marks a drag
        ' in progress for lTime_MouseUp.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub lTime_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lTime.MouseHover
        ToolTip2.IsBalloon = True
        ToolTip2.ToolTipIcon = ToolTipIcon.Info
        ToolTip2.SetToolTip(lTime, "Today : " + Today.ToLongDateString + vbNewLine + vbNewLine + "(Click here to show notification. Right click for options)")
    End Sub

    Private Sub ToolTip_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip.Popup

    End Sub

#End Region

#Region " Options "

    Private Sub pOptions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles pOptions.LostFocus
        ' Leaving the panel does not hide it at once; tHide closes it on its next tick.
        tHide.Enabled = True
    End Sub


    Private Sub pOptions_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pOptions.Paint

    End Sub

    Private Sub tHide_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tHide.Tick
        ' One-shot: the timer turns itself off so the panel is hidden once per focus loss.
        tHide.Enabled = False
        pOptions.Visible = False

    End Sub

#End Region

#Region " Alarm"

    Private Sub bAlOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAlOff.Click
        ' Each .sta file begins with an on/off flag character ("1" = on), so replacing that first
        ' character with "0" switches every alarm off while keeping its stored time.
        For Each a In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Alarms", FileIO.SearchOption.SearchAllSubDirectories, "*.sta")
            Dim b As String = My.Computer.FileSystem.ReadAllText(a)
            b = b.Remove(0, 1)
            b = "0" & b
            My.Computer.FileSystem.WriteAllText(a, b, False)
        Next
        bAlOff.Enabled = False
        ' Rebuild the alarm list so the switched-off alarms stop being watched and tAlarm stops
        ' when none are left.
        bGetAlarms_Click(sender, e)
    End Sub

    Friend Sub bAlConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAlConfig.Click
        ' Disposing the default instance makes the next reference to fAlarm create a fresh form,
        ' so the dialog opens with clean state each time.
        fAlarm.Dispose()
        pOptions.Visible = False
        fAlarm.Focus()
        fAlarm.ShowDialog()
    End Sub
#End Region

#Region " Timer"
    Private Sub bTmrOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTmrOff.Click
        ' Stop the timer's countdown before closing so it cannot fire, and hide its tray icon so
        ' none is left behind.
        fTimer.tmrMain.Enabled = False
        fTimer.TrayIcon.Visible = False
        fTimer.Close()
        bTmrOff.Enabled = False

    End Sub
#End Region

#Region " Left Right Click "

    Private Sub lTime_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lTime.MouseLeave
        ToolTip = fAlarm.ToolTip
    End Sub

    Private Sub lTime_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lTime.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The form moves by how far the pointer travelled between press and release, e.g.
            ' pressed at (40,10) and released at (140,5) moves it 100 right and 5 up; the new
            ' position is saved so bLSettings_Click restores it.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
            SClock.Default.Left = Me.Left
            SClock.Default.Top = Me.Top
            SClock.Default.Save()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If MsgBox("All alarms, schedule tasks and timers will be deactivated. Are you sure you want to exit ElroVel?", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exit ElroVel") = MsgBoxResult.Yes Then
            ' End stops the process at once, so the tray icon is hidden first to keep it from
            ' lingering in the notification area.
            TrayIcon.Visible = False
            End
        End If
    End Sub


#End Region

#Region " Options Form Status"

    Private Sub tStatus_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tStatus.Tick
        ' One-shot: the status is refreshed once each time pOptions becomes visible (see
        ' pOptions_VisibleChanged).
        tStatus.Enabled = False

        Dim ALs As Integer = 0
        ' Only alarms whose flag character is "1" count as running, matching the test
        ' bGetAlarms_Click uses.
        For Each a In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Alarms", FileIO.SearchOption.SearchAllSubDirectories, "*.sta")
            If My.Computer.FileSystem.ReadAllText(a)(0) = "1" Then
                ALs = ALs + 1
            End If
        Next
        If ALs = 0 Then
            bAlOff.Enabled = False
            lAlarm.Text = "Alarms are turned off"
        ElseIf ALs = 1 Then
            bAlOff.Enabled = True
            lAlarm.Text = ALs & " alarm is running"
        Else
            bAlOff.Enabled = True
            lAlarm.Text = ALs & " alarms are running"
        End If

        ' The timer section reads fTimer's own timer directly, so it is reported as running only
        ' while that timer is enabled.
        If fTimer.tmrMain.Enabled Then
            lTimer.Text = "Timer is running"
            bTmrOff.Enabled = True
        Else
            lTimer.Text = "Timer is turned off"
            bTmrOff.Enabled = False
        End If


        ALs = 0
        ' Every .sts file counts, whether or not its date has passed.
        For Each a In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Tasks", FileIO.SearchOption.SearchAllSubDirectories, "*.sts")
            ALs = ALs + 1
        Next
        If ALs = 0 Then
            lTasks.Text = "There are no schedule tasks"
        ElseIf ALs = 1 Then
            lTasks.Text = "There is " & ALs & " schedule task"
        Else
            lTasks.Text = "There are " & ALs & " schedule tasks"
        End If
    End Sub

    Private Sub pOptions_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pOptions.VisibleChanged
        If pOptions.Visible Then
            tStatus.Enabled = True
        End If
    End Sub

#End Region

#Region " Tray Icon "

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        lTime_Click(sender, e)
    End Sub

#End Region

#Region " Alarms"

    ''' <summary>When tAlarm_Tick, or bGetAlarms_Click, last looked for due alarms.</summary>
    Private alarmChecked As Date

    Friend Sub bGetAlarms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGetAlarms.Click
        pAlarms.Controls.Clear()
        ' Only alarms flagged "1" get a picker; the file's second to fourth lines hold hour,
        ' minute and second, which are combined with today's date, so hour must be 0–23 and minute
        ' and second 0–59.
        For Each file In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Alarms", FileIO.SearchOption.SearchAllSubDirectories, "*.sta")
            If My.Computer.FileSystem.ReadAllText(file)(0) = "1" Then
                Dim g As New DateTimePicker
                g.Tag = file
                g.Format = DateTimePickerFormat.Time
                g.ShowUpDown = True
                g.Width = 100
                g.Value = Today.Date
                Dim sr As New StreamReader(file)
                sr.ReadLine()
                Dim day As Long = Today.Day
                Dim month As Long = Today.Month
                Dim year As Integer = Today.Year
                Dim hour As Integer = sr.ReadLine
                Dim Min As Integer = sr.ReadLine
                Dim sec As Integer = sr.ReadLine
                g.Value = New DateTime(year, month, day, hour, Min, sec)
                sr.Close()
                pAlarms.Controls.Add(g)

            End If
        Next
        ' Alarms count from now, so none that came while they were off or a ring showed rings late.
        alarmChecked = Now
        If pAlarms.Controls.Count > 0 Then
            ' tAlarm runs only while at least one alarm is listed.
            tAlarm.Enabled = True
        Else : tAlarm.Enabled = False
        End If
    End Sub

    Private Sub tAlarm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAlarm.Tick
        Dim since As Date = alarmChecked
        alarmChecked = Now
        ' Example: an alarm at 07:00 with the last check at 06:59:58 and now 07:00:01 gives due =
        ' today 07:00, which is after the last check, so it rings; an alarm at 23:00 checked at
        ' 00:00:01 moves back to yesterday 23:00, which is not after a last check of 23:59:59, so
        ' it stays quiet.
        For Each ctl In pAlarms.Controls
            Dim y As DateTimePicker = CType(ctl, DateTimePicker)
            ' Only the picker's time of day counts: the alarm was last due at that time today, or
            ' yesterday if that is still to come. It rings if that was since the last tick, so
            ' neither a late tick nor a new day skips it.
            Dim due As Date = alarmChecked.Date.Add(y.Value.TimeOfDay)
            If due > alarmChecked Then due = due.AddDays(-1)
            If due > since Then
                ' Ringing stops tAlarm, which stays off until bGetAlarms_Click runs again and
                ' finds active alarms.
                tAlarm.Enabled = False
                fAlarmRing.Dispose()
                ' The ring dialog gets the alarm's file path through its tfilename text box before
                ' it opens.
                fAlarmRing.tfilename.Text = y.Tag.ToString
                fAlarmRing.ShowDialog()
            End If
        Next
    End Sub

    Private Sub SetAlarmToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetAlarmToolStripMenuItem.Click
        fAlarm.Dispose()
        fAlarm.ShowDialog()
    End Sub

#End Region

#Region " Calender "

    Friend Sub bCalender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCalender.Click
        ' The calendar opens as a fresh instance behind other windows, and Startup is saved so
        ' bLSettings_Click reopens it at the next start.
        fCalDesk.Dispose()
        fCalDesk.Show()
        fCalDesk.SendToBack()
        SCalendar.Default.Startup = True
        SCalendar.Default.Save()
    End Sub

    Private Sub ViewCalenderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCalenderToolStripMenuItem.Click
        bCalender_Click(sender, e)
    End Sub

#End Region

#Region "Timer"
    Friend Sub bTnrConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTnrConfig.Click
        fTimer.Visible = True

    End Sub

#End Region

#Region "Hide"
    Friend Sub MenuHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuHide.Click
        ' The menu text holds the shown/hidden state: the tray icon is visible only while the
        ' clock strip is hidden, so the program can still be reached, and the choice is saved for
        ' the next start.
        If MenuHide.Text = "Hide clock" Then
            MenuHide.Text = "Show clock"
            Me.PanelBack.Visible = False
            TrayIcon.Visible = True
            TrayIcon.ShowBalloonTip(15)
            My.Settings.HideClock = True
        Else
            MenuHide.Text = "Hide clock"
            Me.PanelBack.Visible = True
            TrayIcon.Visible = False
            My.Settings.HideClock = False
        End If
        My.Settings.Save()
    End Sub

    Private Sub TrayIcon_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        ' Same toggle as MenuHide_Click, so double-clicking the tray icon while the clock is
        ' hidden shows it again.
        If MenuHide.Text = "Hide clock" Then
            MenuHide.Text = "Show clock"
            Me.PanelBack.Visible = False
            TrayIcon.Visible = True
            TrayIcon.ShowBalloonTip(15)
            My.Settings.HideClock = True
        Else
            MenuHide.Text = "Hide clock"
            Me.PanelBack.Visible = True
            TrayIcon.Visible = False
            My.Settings.HideClock = False
        End If
        My.Settings.Save()
    End Sub
#End Region

#Region " Tasks"

#Region " Config "

    Friend Sub bTaskConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTaskConfig.Click
        fScheduleTasks.Dispose()
        pOptions.Visible = False
        fScheduleTasks.ShowDialog()

    End Sub

    Private Sub SetTimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetTimerToolStripMenuItem.Click
        fTimer.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        bTaskConfig_Click(sender, e)
    End Sub

#End Region

#Region " Show "

    Friend Sub bGetTasks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGetTasks.Click
        pTasks.Controls.Clear()
        ' Each .sts file's second to fourth lines hold day, month and year; Today is midnight, so
        ' the picker ends up with that date at 00:00:00.
        For Each file In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Tasks", FileIO.SearchOption.SearchAllSubDirectories, "*.sts")
            Dim g As New DateTimePicker
            g.Tag = file
            g.Format = DateTimePickerFormat.Short
            g.ShowUpDown = True
            g.Width = 100
            g.Value = Today.Date
            Dim sr As New StreamReader(file)
            sr.ReadLine()
            Dim day As Long = sr.ReadLine
            Dim month As Long = sr.ReadLine
            Dim year As Integer = sr.ReadLine
            Dim hour As Integer = Today.Hour
            Dim Min As Integer = Today.Minute
            Dim sec As Integer = Today.Second
            g.Value = New DateTime(year, month, day, hour, Min, sec)
            sr.Close()
            ' A date before today is dropped from the list and, when RemoveOld is set, its file is
            ' deleted for good; e.g. yesterday's task goes, today's stays.
            If g.Value < Today Then
                If SSchedule.Default.RemoveOld Then
                    My.Computer.FileSystem.DeleteFile(file, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
                End If
            Else
                pTasks.Controls.Add(g)
            End If
        Next
        ' Ticks at once so reminders appear without waiting 2000 ms, but not while a reminder that
        ' tTasks_Tick opened is still open.
        If pTasks.Controls.Count > 0 And Not Application.OpenForms.OfType(Of fScheduleShow).Any() Then
            tTasks.Enabled = True
            tTasks_Tick(sender, e)
        Else : tTasks.Enabled = False
        End If
    End Sub

    Private Sub tTasks_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tTasks.Tick
        ' Set when any reminder opens; tTasks then stops so the same reminders are not opened
        ' again on later ticks.
        Dim x As Boolean = False
        For Each ctl In pTasks.Controls
            Dim y As DateTimePicker = CType(ctl, DateTimePicker)
            Dim i As Integer = SSchedule.Default.Days
            If y.Value = Today Then
                Dim q As New fScheduleShow
                x = True
                q.tFileName.Text = y.Tag.ToString
                q.Visible = True
            End If
            ' Counts i down from SSchedule.Default.Days to 1, so with Days = 3 a task dated two
            ' days ahead matches when i = 2 and is announced early.
            While i <> 0
                If y.Value = Today.AddDays(i) Then
                    Dim q As New fScheduleShow
                    x = True
                    q.tFileName.Text = y.Tag.ToString
                    q.Visible = True
                End If
                i = i - 1
            End While
        Next
        If x Then
            tTasks.Enabled = False
        End If
    End Sub

    Private Sub tSchedule_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tSchedule.Tick
        ' Rescans the task files on each tick, so the list follows the date and any changed files.
        bGetTasks_Click(sender, e)
    End Sub

#End Region

#End Region

#Region " Helpm Settings,Inside Updates Also "

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help.exe is looked for under a Help Desk folder beside the executable and started with
        ' the /Main argument, and nothing happens if it is not there.
        If My.Computer.FileSystem.FileExists(currPath & "\Help Desk\Help.exe") Then
            Shell(currPath & "\Help Desk\Help.exe /Main", AppWinStyle.NormalFocus)
        End If
    End Sub


#Region " Settings"
    Friend Sub bSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSet.Click
        pOptions.Visible = False
        fSettings.Dispose()
        fSettings.ShowDialog()
    End Sub

#End Region


#Region " Clock settings "

    Private Sub bLSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLSettings.Click
        Me.Top = SClock.Default.Top
        Me.Left = SClock.Default.Left
        lTime.ForeColor = SClock.Default.Colour
        lTime.Font = SClock.Default.Font
        PanelBack.BackColor = SClock.Default.BackColor
        ' Themes 1–5 pick a background image and 0 clears it; any other value leaves the current
        ' background in place.
        Select Case SClock.Default.Theme
            Case 0 : PanelBack.BackgroundImage = Nothing
            Case 1 : PanelBack.BackgroundImage = My.Resources.Bk1
            Case 2 : PanelBack.BackgroundImage = My.Resources.bk2
            Case 3 : PanelBack.BackgroundImage = My.Resources.bk3
            Case 4 : PanelBack.BackgroundImage = My.Resources.bk4
            Case 5 : PanelBack.BackgroundImage = My.Resources.bk5
        End Select
        ' Reopens the desk calendar at load when bCalender_Click last saved Startup as True.
        If SCalendar.Default.Startup Then
            fCalDesk.Dispose()
            fCalDesk.Show()
        End If
    End Sub

#End Region

    Private Sub tClockHider_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tClockHider.Tick
        ' Runs once after load to apply a saved hidden state through the same toggle the menu
        ' uses, so it only hides if the menu still reads "Hide clock".
        MenuHide_Click(sender, e)
        tClockHider.Enabled = False
    End Sub


#End Region

#Region "Last"
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        bSet_Click(sender, e)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        fGetStart.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        fWhtsNew.Show()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        bHelp_Click(sender, e)
    End Sub

    Private Sub UpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesToolStripMenuItem.Click
        ' Opens the update page in the default browser.
        Process.Start("http://updates.example/timia.php")
    End Sub

    ''' <summary>
    ''' Folder of the running executable, set when the form is constructed; bHelp_Click builds the
    ''' help path from it.
    ''' </summary>
    Friend currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
#End Region


End Class
