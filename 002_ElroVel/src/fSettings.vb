''' <summary>
''' Settings window that previews each change live on the clock form (fMain) and the desktop
''' calendar (fCalDesk), then either writes it to the SClock, SAlarm, STimer, SSchedule, SCalendar
''' and My.Settings stores or puts the live forms back. Load fills the controls from those stores,
''' and the handlers push edits straight onto the other forms. Save reads the clock values back from
''' fMain itself and all other sections from this form's controls. Both Save and Cancel end in
''' bclose_Click, which uses the two flags captured when the form was created to undo the visibility
''' changes made for previewing.
''' </summary>
Public Class fSettings
    Dim currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
    Dim calshow As Boolean = fCalDesk.Visible
    Dim timeshow As Boolean = fMain.PanelBack.Visible
    Private Sub fSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F1 opens the same help page as the Help button.
        If e.KeyCode = Keys.F1 Then 'Check if the presed key is F1
            bHelp_Click(sender, e) 'Call help
        End If
    End Sub
    Private Sub fSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Icons
        Dim Icon1 As New Icon(My.Resources.Save, 3, 3)
        ' The save icon is built from the icon resource at a requested size of 3x3, while the help
        ' icon asks for 16x16.
        bSave.Image = Icon1.ToBitmap 'Set save icon
        Dim Icon2 As New Icon(My.Resources.Help, 16, 16)
        bHelp.Image = Icon2.ToBitmap 'Set help icon

        'If background not visible
        fMain.PanelBack.Visible = True 'Make it visible


        'Apply settings and sets controles...
        nmTheme.Value = SClock.Default.Theme 'Backgrounf theme
        bFont.Font = SClock.Default.Font 'Clock font

        'Default alarm
        tname.Text = SAlarm.Default.AlarmName
        If SAlarm.Default.AlarmOnce = True Then
            rbOnce.Checked = True
        Else : rbEvery.Checked = True
        End If
        tSPath.Text = SAlarm.Default.AlarmSoundPath
        ' Setting the index raises cmbSound_SelectedIndexChanged, so loading can play a preview
        ' or, for a custom sound whose file is missing, open the file chooser.
        cmbSound.SelectedIndex = SAlarm.Default.AlarmSound
        chkFullAlarm.Checked = SAlarm.Default.FullScreen
        ' The preview boxes are ticked only after the sound combos are filled. Whether the
        ' load-time selection plays a sound depends on each box's state at that moment.
        chkPre.Checked = True

        'Timer default
        nmHH.Value = STimer.Default.HH
        nmMM.Value = STimer.Default.MM
        nmSS.Value = STimer.Default.SS
        tTPath.Text = STimer.Default.TimerSPath
        ' Like the alarm combo above, this assignment runs cmbTSound_SelectedIndexChanged.
        cmbTSound.SelectedIndex = STimer.Default.TimerSound
        chkPre2.Checked = True

        'Schedule
        nmDays.Value = SSchedule.Default.Days
        chkOldTasks.Checked = SSchedule.Default.RemoveOld

        'Calendar
        bcb.BackColor = SCalendar.Default.BackColour
        bcf.BackColor = SCalendar.Default.ForeColour
        cmbFday.SelectedIndex = SCalendar.Default.FirstDay
        bCalFont.Font = SCalendar.Default.Font
        nmCalOP.Value = SCalendar.Default.Opacity
        ChkCalVis.Checked = SCalendar.Default.Startup

        'General
        chkHide.Checked = My.Settings.HideClock
        chkGetStart.Checked = My.Settings.GetStart
        chkWhtsNew.Checked = My.Settings.WhatsNew

    End Sub


    Private Sub fSettings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' The press point is kept as text in the X and Y labels. sys being disabled marks a drag
        ' in progress until the mouse is released.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub

    Private Sub fSettings_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Cursor = Cursors.Arrow
            ' The form moves by the release point minus the press point. For example, pressing at
            ' (10, 20) and releasing at (60, 25) adds 50 to Left and 5 to Top. The label text is
            ' converted to a number for the subtraction.
            Left += (e.Location.X - X.Text)
            Top += (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' The calendar is closed, and the clock background hidden, only if each was hidden when this
        ' window opened.
        If calshow = False Then
            fCalDesk.Close()
        End If
        If timeshow = False Then fMain.PanelBack.Visible = False
        Close()
    End Sub
    Private Sub bc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc1.Click
        ' Each preset colour button gives the clock text its own back colour. The colour is only
        ' previewed until Save copies it from fMain into SClock.
        fMain.lTime.ForeColor = bc1.BackColor
    End Sub
    Private Sub bc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc2.Click
        fMain.lTime.ForeColor = bc2.BackColor
    End Sub
    Private Sub bc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc3.Click
        fMain.lTime.ForeColor = bc3.BackColor
    End Sub
    Private Sub bc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc4.Click
        fMain.lTime.ForeColor = bc4.BackColor
    End Sub
    Private Sub bc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc5.Click
        fMain.lTime.ForeColor = bc5.BackColor
    End Sub
    Private Sub bc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc6.Click
        fMain.lTime.ForeColor = bc6.BackColor
    End Sub
    Private Sub bc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc7.Click
        fMain.lTime.ForeColor = bc7.BackColor
    End Sub
    Private Sub bc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc8.Click
        fMain.lTime.ForeColor = bc8.BackColor
    End Sub
    Private Sub BSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSelect.Click
        ' The dialog opens on the current custom colour. Only OK changes the swatch and the clock
        ' text.
        clrD.Color = Bcc.BackColor
        If clrD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Bcc.BackColor = clrD.Color
            fMain.lTime.ForeColor = Bcc.BackColor
        End If
    End Sub

    Private Sub bkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bkt.Click
        ' Theme 0 means no background image, only a plain colour. Save stores nmTheme.Value and
        ' Cancel maps it back to an image.
        fMain.PanelBack.BackgroundImage = Nothing
        fMain.PanelBack.BackColor = Color.Violet
        nmTheme.Value = 0
    End Sub
    Private Sub bk5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bk5.Click
        ' Each image button records its number in nmTheme. The same numbers are used by the If
        ' chain in bCan_Click.
        fMain.PanelBack.BackgroundImage = My.Resources.bk5
        nmTheme.Value = 5
    End Sub

    Private Sub bk1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bk1.Click
        fMain.PanelBack.BackgroundImage = My.Resources.Bk1
        nmTheme.Value = 1
    End Sub
    Private Sub bk2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bk2.Click
        fMain.PanelBack.BackgroundImage = My.Resources.bk2
        nmTheme.Value = 2
    End Sub
    Private Sub bk3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bk3.Click
        fMain.PanelBack.BackgroundImage = My.Resources.bk3
        nmTheme.Value = 3
    End Sub
    Private Sub bk4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bk4.Click
        fMain.PanelBack.BackgroundImage = My.Resources.bk4
        nmTheme.Value = 4
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        clrD.Color = bkc.BackColor
        If clrD.ShowDialog = Windows.Forms.DialogResult.OK Then
            bkc.BackColor = clrD.Color
            ' A custom colour clears any image so the colour shows, and records theme 0.
            fMain.PanelBack.BackgroundImage = Nothing
            fMain.PanelBack.BackColor = bkc.BackColor
            nmTheme.Value = 0
        End If
    End Sub

    Private Sub bFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFont.Click
        ' The dialog opens on the current clock font. On OK, the font is kept on the button for
        ' display and applied to the clock.
        FontD.Font = bFont.Font
        If FontD.ShowDialog = Windows.Forms.DialogResult.OK Then
            bFont.Font = FontD.Font
            fMain.lTime.Font = bFont.Font
        End If
    End Sub

    Private Sub BLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLeft.Click
        fMain.Left = 0
    End Sub

    Private Sub BRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRight.Click
        ' This right-aligns the clock against the full width of the primary screen.
        fMain.Left = My.Computer.Screen.Bounds.Width - fMain.Width
    End Sub

    Private Sub BCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCenter.Click
        ' This centres the clock horizontally. With a 1920-pixel screen and a 400-pixel clock,
        ' Left becomes 960 - 200 = 760.
        fMain.Left = My.Computer.Screen.Bounds.Width / 2 - fMain.Width / 2
    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        ' Cancel reverts every live preview to the last saved values. It then closes through
        ' bclose_Click so the preview visibility is undone too.
        fMain.lTime.ForeColor = SClock.Default.Colour
        fMain.PanelBack.BackColor = SClock.Default.BackColor
        fMain.Left = SClock.Default.Left
        fMain.Top = SClock.Default.Top
        fMain.lTime.Font = SClock.Default.Font
        Dim i As Integer = SClock.Default.Theme
        ' Any theme number outside 0 to 5 leaves the current image in place.
        If i = 0 Then
            fMain.PanelBack.BackgroundImage = Nothing 'Change background theme
        ElseIf i = 1 Then
            fMain.PanelBack.BackgroundImage = My.Resources.Bk1 'Change background theme
        ElseIf i = 2 Then
            fMain.PanelBack.BackgroundImage = My.Resources.bk2 'Change background theme
        ElseIf i = 3 Then
            fMain.PanelBack.BackgroundImage = My.Resources.bk3 'Change background theme
        ElseIf i = 4 Then
            fMain.PanelBack.BackgroundImage = My.Resources.bk4 'Change background theme
        ElseIf i = 5 Then
            fMain.PanelBack.BackgroundImage = My.Resources.bk5 'Change background theme
        End If

        fCalDesk.Opacity = SCalendar.Default.Opacity / 100 'Set transparency
        fCalDesk.Calendar.BackColor = SCalendar.Default.BackColour
        fCalDesk.BackColor = SCalendar.Default.BackColour
        fCalDesk.Calendar.ForeColor = SCalendar.Default.ForeColour
        fCalDesk.Calendar.Font = SCalendar.Default.Font
        ' FirstDay stores the cmbFday index, where 0 is the system default and 1 to 7 are Monday
        ' to Sunday. Subtracting 1 gives the Day value, so 1 becomes Day.Monday (0) and 7 becomes
        ' Day.Sunday (6).
        fCalDesk.Calendar.FirstDayOfWeek = If(SCalendar.Default.FirstDay = 0, Day.Default, SCalendar.Default.FirstDay - 1)

        bclose_Click(sender, e)
    End Sub

    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        'clock
        SClock.Default.Colour = fMain.lTime.ForeColor
        SClock.Default.BackColor = fMain.PanelBack.BackColor
        SClock.Default.Theme = nmTheme.Value
        SClock.Default.Left = fMain.Left
        SClock.Default.Top = fMain.Top
        SClock.Default.Font = fMain.lTime.Font
        SClock.Default.Save()

        'alarm
        SAlarm.Default.AlarmName = tname.Text
        SAlarm.Default.AlarmOnce = rbOnce.Checked
        SAlarm.Default.AlarmSound = cmbSound.SelectedIndex
        SAlarm.Default.AlarmSoundPath = tSPath.Text
        SAlarm.Default.FullScreen = chkFullAlarm.Checked
        SAlarm.Default.Save() 'Save changes

        'timer
        STimer.Default.HH = nmHH.Value
        STimer.Default.MM = nmMM.Value
        STimer.Default.SS = nmSS.Value
        STimer.Default.TimerSound = cmbTSound.SelectedIndex
        STimer.Default.TimerSPath = tTPath.Text
        STimer.Default.Save() 'Save changes


        'schedule tasks
        SSchedule.Default.Days = nmDays.Value
        SSchedule.Default.RemoveOld = chkOldTasks.Checked
        SSchedule.Default.Save() 'Save changes


        'calendar
        SCalendar.Default.BackColour = bcb.BackColor
        SCalendar.Default.ForeColour = bcf.BackColor
        SCalendar.Default.FirstDay = cmbFday.SelectedIndex
        SCalendar.Default.Font = bCalFont.Font
        SCalendar.Default.Opacity = nmCalOP.Value
        SCalendar.Default.Startup = ChkCalVis.Checked
        SCalendar.Default.Save() 'Save changes

        'general
        My.Settings.WhatsNew = chkWhtsNew.Checked
        My.Settings.GetStart = chkGetStart.Checked
        My.Settings.HideClock = chkHide.Checked
        My.Settings.Save() 'Save changes


        ' After saving, this closes the same way as the close button, restoring the calendar and
        ' clock background visibility.
        bclose_Click(sender, e)
    End Sub

    Private Sub cmbSound_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSound.SelectedIndexChanged
        ' Index 5 is the custom-file entry. It unlocks the path box and the browse button.
        If cmbSound.SelectedIndex = 5 Then 'Selected custome sound
            tSPath.Enabled = True
            bSChange.Enabled = True
            If My.Computer.FileSystem.FileExists(tSPath.Text) = False Then 'Selected sound not exist
                ' A missing custom file sends the user to the chooser. If no valid file is chosen,
                ' bSChange_Click sets the index back to 0.
                bSChange_Click(sender, e)
            Else
                'Play the selected file
                If chkPre.Checked = True Then
                    My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.Background)
                End If
            End If
        Else 'play the sound
            If chkPre.Checked = True Then
                ' Built-in sounds are found by the item's text. An item "Bell" would play
                ' "<program folder>\Sounds\Bell.ssn".
                My.Computer.Audio.Play(currPath & "\Sounds\" & cmbSound.SelectedItem & ".ssn", AudioPlayMode.Background)

            End If
        End If
    End Sub

    Private Sub bSChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSChange.Click
        If OpenD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The file is checked whether the dialog was confirmed or cancelled, so a cancel keeps
            ' the previous path if it still exists.
            tSPath.Text = OpenD.FileName
        End If
        If My.Computer.FileSystem.FileExists(tSPath.Text) = False Then 'Selected sound not exist
            ' Falling back to index 0 raises cmbSound_SelectedIndexChanged again. Because the
            ' index is no longer 5, that call previews the first built-in sound instead of
            ' returning here.
            cmbSound.SelectedIndex = 0
        Else
            'Play the selected file
            If chkPre.Checked = True Then
                My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Private Sub chkPre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPre.CheckedChanged
        If (chkPre.Checked = False) Then
            ' Unticking preview stops any sound still playing in the background.
            My.Computer.Audio.Stop()
        End If
    End Sub

    Private Sub bAlarmDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAlarmDefault.Click
        ' This resets only the controls; nothing is stored until Save. Setting the index to 0
        ' plays a preview through the combo handler. The custom path is left as it is.
        tname.Text = "Alarm"
        rbEvery.Checked = True
        cmbSound.SelectedIndex = 0
        chkFullAlarm.Checked = False
    End Sub

    Private Sub bClockDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClockDefault.Click
        ' The lTime label on this form holds the default clock colour and font. Reading from it
        ' keeps the defaults in the designer rather than in code.
        fMain.lTime.ForeColor = lTime.ForeColor
        ' The default background is the violet plain colour with theme 0, set by bkt_Click.
        bkt_Click(sender, e)
        BCenter_Click(sender, e)
        ' Together with the centring above, this places the clock at the top middle of the screen.
        fMain.Top = 0
        fMain.lTime.Font = lTime.Font
        bFont.Font = lTime.Font
    End Sub


    Private Sub chkPre2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPre2.CheckedChanged
        If (chkPre2.Checked = False) Then
            ' This does the same for the timer sound preview as chkPre does for the alarm.
            My.Computer.Audio.Stop()
        End If
    End Sub


    Private Sub cmbTSound_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTSound.SelectedIndexChanged
        If cmbTSound.SelectedIndex = 5 Then 'Selected custome sound
            tTPath.Enabled = True
            BTChange.Enabled = True
            If My.Computer.FileSystem.FileExists(tTPath.Text) = False Then 'Selected sound not exist
                ' As with the alarm sound, a missing custom timer file opens the chooser, and the
                ' chooser falls back to index 0.
                BTChange_Click(sender, e)
            Else
                'Play the selected file
                If chkPre2.Checked = True Then
                    My.Computer.Audio.Play(tTPath.Text, AudioPlayMode.Background)
                End If
            End If
        Else 'play the sound
            If chkPre2.Checked = True Then
                My.Computer.Audio.Play(currPath & "\Sounds\" & cmbTSound.SelectedItem & ".ssn", AudioPlayMode.Background)

            End If
        End If
    End Sub

    Private Sub BTChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTChange.Click
        If OpenD.ShowDialog = Windows.Forms.DialogResult.OK Then
            tTPath.Text = OpenD.FileName
        End If
        If My.Computer.FileSystem.FileExists(tTPath.Text) = False Then 'Selected sound not exist
            ' Resetting to index 0 re-enters cmbTSound_SelectedIndexChanged, which then previews
            ' the first built-in sound.
            cmbTSound.SelectedIndex = 0
        Else
            'Play the selected file
            If chkPre2.Checked = True Then
                My.Computer.Audio.Play(tTPath.Text, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Private Sub bScheduleDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bScheduleDefault.Click
        ' Two days and no removal of old tasks are the schedule defaults. They reach SSchedule
        ' only on Save.
        nmDays.Value = 2
        chkOldTasks.Checked = False
    End Sub

    Private Sub TabC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabC.SelectedIndexChanged
        ' Tab 4 is the calendar page, so the calendar is shown and raised for previewing. Leaving
        ' that tab hides it again only if it was hidden when this window opened.
        If TabC.SelectedIndex = 4 Then 'Calendar show
            fCalDesk.Visible = True
            fCalDesk.BringToFront()
        Else
            If calshow = False Then
                fCalDesk.Hide()
            End If
        End If

        ' Tab 0 is the clock page. The clock background is hidden on other tabs only if it was
        ' hidden at opening.
        If TabC.SelectedIndex = 0 Then 'Clock show
            fMain.PanelBack.Visible = True
        Else
            If timeshow = False Then
                fMain.PanelBack.Visible = False
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        clrD.Color = bcb.BackColor
        If clrD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The back colour is applied to both the calendar control and its host form so no
            ' border shows in another colour.
            bcb.BackColor = clrD.Color
            fCalDesk.Calendar.BackColor = clrD.Color
            fCalDesk.BackColor = clrD.Color
        End If
    End Sub

    Private Sub bTimerDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTimerDefault.Click
        nmHH.Value = 0
        nmMM.Value = 15
        nmSS.Value = 0
        cmbTSound.SelectedIndex = 0
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        clrD.Color = bcf.BackColor
        If clrD.ShowDialog = Windows.Forms.DialogResult.OK Then
            bcf.BackColor = clrD.Color
            ' Only the calendar control's text colour changes; the host form's fore colour is left
            ' as it is.
            fCalDesk.Calendar.ForeColor = bcf.BackColor
        End If
    End Sub

    Private Sub bCalFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCalFont.Click
        FontD.Font = bCalFont.Font
        If FontD.ShowDialog = Windows.Forms.DialogResult.OK Then
            bCalFont.Font = FontD.Font
            fCalDesk.Calendar.Font = FontD.Font
        End If
    End Sub

    Private Sub cmbFday_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFday.SelectedIndexChanged
        ' Index 0 maps to Day.Default, and 1 to 7 map to Monday to Sunday. bCan_Click relies on
        ' this order when it converts the stored index back.
        Select Case cmbFday.SelectedIndex
            Case Is = 0
                fCalDesk.Calendar.FirstDayOfWeek = Day.Default
            Case Is = 1
                fCalDesk.Calendar.FirstDayOfWeek = Day.Monday
            Case Is = 2
                fCalDesk.Calendar.FirstDayOfWeek = Day.Tuesday
            Case Is = 3
                fCalDesk.Calendar.FirstDayOfWeek = Day.Wednesday
            Case Is = 4
                fCalDesk.Calendar.FirstDayOfWeek = Day.Thursday
            Case Is = 5
                fCalDesk.Calendar.FirstDayOfWeek = Day.Friday
            Case Is = 6
                fCalDesk.Calendar.FirstDayOfWeek = Day.Saturday
            Case Is = 7
                fCalDesk.Calendar.FirstDayOfWeek = Day.Sunday
        End Select
    End Sub

    Private Sub nmCalOP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmCalOP.ValueChanged
        ' The box holds a percentage while Opacity runs from 0 to 1, so 30 becomes 0.3.
        fCalDesk.Opacity = nmCalOP.Value / 100
    End Sub

    Private Sub bCalDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCalDefault.Click
        bcb.BackColor = Color.Orchid
        bcf.BackColor = Color.Black
        ' The lSample label supplies the default calendar font, as lTime does for the clock.
        bCalFont.Font = lSample.Font
        cmbFday.SelectedIndex = 0
        ' Setting these two values raises their change handlers, which apply the first day and
        ' opacity to the calendar. The colours and font have no such handler and are applied
        ' below.
        nmCalOP.Value = 30
        fCalDesk.Calendar.BackColor = bcb.BackColor
        fCalDesk.BackColor = bcb.BackColor
        fCalDesk.Calendar.ForeColor = bcf.BackColor
        fCalDesk.Calendar.Font = bCalFont.Font
        ChkCalVis.Checked = False
    End Sub

    Private Sub bGenDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGenDefault.Click
        chkHide.Checked = False
        chkGetStart.Checked = True
        chkWhtsNew.Checked = True
    End Sub

    Private Sub bDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDefault.Click
        ' This runs every section's reset in turn. Nothing is stored until Save, and Cancel can
        ' still restore the saved state.
        bClockDefault_Click(sender, e)
        bAlarmDefault_Click(sender, e)
        bTimerDefault_Click(sender, e)
        bScheduleDefault_Click(sender, e)
        bCalDefault_Click(sender, e)
        bGenDefault_Click(sender, e)
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help runs only if the help program exists in fMain's folder. The /Settings argument is
        ' passed along to it.
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") = True Then
            Shell(fMain.currPath & "\Help Desk\Help.exe /Settings") 'Open settings
        End If
    End Sub
End Class
