Imports ElroVel

Public Class SettingsTests
    ''' <summary>Opens fSettings from the options panel and runs change on it while it shows.</summary>
    Private Shared Sub InSettings(f As fMain, change As Action(Of fSettings))
        ' The pointer stays off the calendar, which turns opaque under it.
        Cursor.Position = New Drawing.Point(0, Screen.PrimaryScreen.Bounds.Height - 1)
        ' The handler waits for fSettings, which opens on the bSet click below; once that click
        ' returns no fSettings may be shown, so each change must close the window.
        Later(Function() Shown(Of fSettings)() IsNot Nothing, Sub() change(Shown(Of fSettings)()))
        ' Clicking the time opens the options panel that holds bSet.
        f.lTime_Click(f.lTime, EventArgs.Empty)
        f.bSet.PerformClick()
        Assert.Null(Shown(Of fSettings)())
    End Sub

    ''' <summary>Presses OK in the colour or font dialog that the next step opens.</summary>
    Private Shared Sub AcceptLibraryDialog()
        ' The OK button may sit inside a child control, so the dialog's controls and their
        ' children are searched for a button whose text reads OK once the & is removed.
        Later(Function() LibraryDialog() IsNot Nothing,
              Sub() LibraryDialog().Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.Cast(Of Control).Concat({c})).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK").PerformClick())
    End Sub

    <Fact>
    Public Sub EveryTabPreviewsLiveSavesItsGroupAndTheNextStartUsesIt()
        NewDataFolder()
        ' right is the screen width, and BRight must put the clock at right minus its width.
        Dim right = Screen.PrimaryScreen.Bounds.Width
        RunElroVel(Sub(f)
                       InSettings(f, Sub(s)
                                         s.TabC.SelectedIndex = 0
                                         ' The colour buttons preview at once: the clock takes the
                                         ' clicked button's BackColor.
                                         s.bc3.PerformClick()
                                         Assert.Equal(s.bc3.BackColor, f.lTime.ForeColor)
                                         ' AcceptLibraryDialog is set up before BSelect opens the
                                         ' colour dialog, and accepting it makes the Bcc swatch
                                         ' the clock's colour.
                                         AcceptLibraryDialog()
                                         s.BSelect.PerformClick()
                                         Assert.Equal(s.Bcc.BackColor, f.lTime.ForeColor)
                                         ' bk2 sets a background image; Button9, after its dialog
                                         ' is accepted, clears the image, takes bkc's colour and
                                         ' puts nmTheme to 0.
                                         s.bk2.PerformClick()
                                         Assert.NotNull(f.PanelBack.BackgroundImage)
                                         AcceptLibraryDialog()
                                         s.Button9.PerformClick()
                                         Assert.Null(f.PanelBack.BackgroundImage)
                                         Assert.Equal(s.bkc.BackColor, f.PanelBack.BackColor)
                                         Assert.Equal(0D, s.nmTheme.Value)
                                         ' Picking bk2 again leaves theme 2 in place, which the
                                         ' checks after bSave expect.
                                         s.bk2.PerformClick()
                                         AcceptLibraryDialog()
                                         ' The font accepted in the dialog shows on both bFont and
                                         ' the clock.
                                         s.bFont.PerformClick()
                                         Assert.Equal(s.bFont.Font, f.lTime.Font)
                                         ' bLeft puts the clock at x 0 and BRight at screen width
                                         ' minus form width: with a 1920-wide screen and a
                                         ' 200-wide clock, 1720.
                                         s.bLeft.PerformClick()
                                         Assert.Equal(0, f.Left)
                                         s.BRight.PerformClick()
                                         Assert.Equal(right - f.Width, f.Left)

                                         ' The other tabs are changed here but take effect only
                                         ' through bSave, and the second run checks them.
                                         s.TabC.SelectedIndex = 1
                                         s.tname.Text = "Wake"
                                         s.rbOnce.Checked = True
                                         s.cmbSound.SelectedIndex = 2
                                         s.chkFullAlarm.Checked = True
                                         s.TabC.SelectedIndex = 2
                                         s.nmMM.Value = 5
                                         s.nmSS.Value = 30
                                         s.cmbTSound.SelectedIndex = 1
                                         s.TabC.SelectedIndex = 3
                                         s.nmDays.Value = 4
                                         s.chkOldTasks.Checked = True
                                         s.TabC.SelectedIndex = 4
                                         ' Opening the calendar tab shows fCalDesk, so its preview
                                         ' follows the fields: first-day index 1 gives Monday, and
                                         ' opacity 50 gives 0.5.
                                         Assert.True(ElroVel.My.Forms.fCalDesk.Visible)
                                         s.cmbFday.SelectedIndex = 1
                                         Assert.Equal(Day.Monday, ElroVel.My.Forms.fCalDesk.Calendar.FirstDayOfWeek)
                                         s.nmCalOP.Value = 50
                                         Assert.Equal(0.5, ElroVel.My.Forms.fCalDesk.Opacity, 2)
                                         s.ChkCalVis.Checked = True
                                         s.TabC.SelectedIndex = 5
                                         s.chkWhtsNew.Checked = False
                                         s.bSave.PerformClick()
                                     End Sub)
                       ' bSave has written the clock's place, theme and colour into SClock.
                       Assert.Equal(right - f.Width, SClock.Default.Left)
                       Assert.Equal(2, SClock.Default.Theme)
                       Assert.Equal(f.lTime.ForeColor.ToArgb(), SClock.Default.Colour.ToArgb())
                   End Sub)
        Dim placed As Integer
        ' Left is read as soon as Splash exists, which shows that the saved place is applied
        ' before the clock appears.
        Later(Function() Shown(Of Splash)() IsNot Nothing, Sub() placed = ElroVel.My.Forms.fMain.Left)
        RunElroVel(Sub(f)
                       Assert.Equal(right - f.Width, placed)
                       Assert.Equal(SClock.Default.Colour.ToArgb(), f.lTime.ForeColor.ToArgb())
                       Assert.NotNull(f.PanelBack.BackgroundImage)
                       Dim calendar = ElroVel.My.Forms.fCalDesk
                       Assert.True(calendar.Visible)
                       Assert.Equal(Day.Monday, calendar.Calendar.FirstDayOfWeek)
                       ' The pointer moves off the calendar, which must fade to the saved opacity
                       ' of 0.5 within the 3 passed to WaitFor.
                       Cursor.Position = New Drawing.Point(calendar.Right + 50, calendar.Bottom + 50)
                       Assert.True(WaitFor(Function() calendar.Opacity < 1, 3))
                       Assert.Equal(0.5, calendar.Opacity, 2)
                       Assert.False(ElroVel.My.Settings.WhatsNew)
                       ' A new alarm takes the saved name with a number, "Wake 1", and the saved
                       ' Once choice and sound index.
                       WhenShown(Of fAlarm)(Sub(a)
                                                a.bAdd.PerformClick()
                                                Assert.Equal("Wake 1", a.tname.Text)
                                                Assert.True(a.rbOnce.Checked)
                                                Assert.Equal(2, a.cmbSound.SelectedIndex)
                                            End Sub)
                       f.SetAlarmToolStripMenuItem.PerformClick()
                       ' The timer window opens at the saved 0:05:30 with sound index 1.
                       f.SetTimerToolStripMenuItem.PerformClick()
                       Dim t = ElroVel.My.Forms.fTimer
                       Assert.Equal({0D, 5D, 30D}, {t.nmHH.Value, t.nmMM.Value, t.nmSS.Value})
                       Assert.Equal(1, t.cmbSound.SelectedIndex)
                       Assert.Equal(4, SSchedule.Default.Days)
                       Assert.True(SSchedule.Default.RemoveOld)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheSavedLookAndTheSavedFirstDay()
        NewDataFolder()
        ' FirstDay 1 (Monday) is saved with the calendar shown at start; every change below is
        ' only previewed before Cancel.
        SCalendar.Default.FirstDay = 1
        SCalendar.Default.Startup = True
        SCalendar.Default.Save()
        RunElroVel(Sub(f)
                       Dim look = {f.lTime.ForeColor.ToArgb(), f.Left}
                       InSettings(f, Sub(s)
                                         s.bc5.PerformClick()
                                         s.bk4.PerformClick()
                                         s.BRight.PerformClick()
                                         s.TabC.SelectedIndex = 4
                                         s.cmbFday.SelectedIndex = 6
                                         s.nmCalOP.Value = 90
                                         s.bCan.PerformClick()
                                     End Sub)
                       ' Cancel restores the saved colour and place, removes the background and
                       ' puts back Monday and opacity 0.3, and the stored FirstDay stays 1.
                       Assert.Equal(look, {f.lTime.ForeColor.ToArgb(), f.Left})
                       Assert.Null(f.PanelBack.BackgroundImage)
                       Assert.Equal(Day.Monday, ElroVel.My.Forms.fCalDesk.Calendar.FirstDayOfWeek)
                       Assert.Equal(0.3, ElroVel.My.Forms.fCalDesk.Opacity, 2)
                       Assert.Equal(1, SCalendar.Default.FirstDay)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DefaultButtonsResetTheFieldsWithoutSaving()
        NewDataFolder()
        SAlarm.Default.AlarmName = "Wake"
        SAlarm.Default.AlarmSound = 5
        ' Sound 5 with a sound file that exists lets both combos show the custom sound, and
        ' ShowsLibraryDialog must find that no dialog opened.
        SAlarm.Default.AlarmSoundPath = CustomSound()
        STimer.Default.TimerSound = 5
        STimer.Default.TimerSPath = CustomSound()
        SAlarm.Default.Save()
        RunElroVel(Sub(f)
                       Assert.False(ShowsLibraryDialog(Sub() InSettings(f, Sub(s)
                                         Assert.Equal({5, 5}, {s.cmbSound.SelectedIndex, s.cmbTSound.SelectedIndex})
                                         s.nmMM.Value = 1
                                         s.nmDays.Value = 6
                                         s.cmbFday.SelectedIndex = 3
                                         s.nmCalOP.Value = 70
                                         s.chkHide.Checked = True
                                         s.bc1.PerformClick()
                                         ' bDefault resets the fields and the preview: name Alarm,
                                         ' 15 minutes, 2 days, first-day index 0, opacity 30, hide
                                         ' off, getting started on, and the clock back to 255,
                                         ' 255, 128.
                                         s.bDefault.PerformClick()
                                         Assert.Equal("Alarm", s.tname.Text)
                                         Assert.Equal(15D, s.nmMM.Value)
                                         Assert.Equal(2D, s.nmDays.Value)
                                         Assert.Equal(0, s.cmbFday.SelectedIndex)
                                         Assert.Equal(30D, s.nmCalOP.Value)
                                         Assert.False(s.chkHide.Checked)
                                         Assert.True(s.chkGetStart.Checked)
                                         Assert.Equal(Drawing.Color.FromArgb(255, 255, 128).ToArgb(), f.lTime.ForeColor.ToArgb())
                                         s.bclose.PerformClick()
                                     End Sub)))
                       ' Closing with bclose saves nothing, so the name stays Wake.
                       Assert.Equal("Wake", SAlarm.Default.AlarmName)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FirstDayIndexesMapToTheirDaysAndOpacityIsAPercentage()
        NewDataFolder()
        RunElroVel(Sub(f)
                       InSettings(f, Sub(s)
                                         s.TabC.SelectedIndex = 4
                                         ' Index 0 is Day.Default and indexes 1 to 7 run from
                                         ' Monday to Sunday; the loop counts down, so each step
                                         ' sets a new value.
                                         Dim days = {Day.Default, Day.Monday, Day.Tuesday, Day.Wednesday, Day.Thursday, Day.Friday, Day.Saturday, Day.Sunday}
                                         For i = 7 To 0 Step -1
                                             s.cmbFday.SelectedIndex = i
                                             Assert.Equal(days(i), ElroVel.My.Forms.fCalDesk.Calendar.FirstDayOfWeek)
                                         Next
                                         ' nmCalOP is a percentage: 25 gives an opacity of 0.25.
                                         s.nmCalOP.Value = 25
                                         Assert.Equal(0.25, ElroVel.My.Forms.fCalDesk.Opacity, 2)
                                         s.bclose.PerformClick()
                                     End Sub)
                   End Sub)
    End Sub
End Class
