Imports ElroVel

Public Class AlarmTests
    <Fact>
    Public Sub SetAlarmSavesListsLoadsSwitchesAndDeletesAlarms()
        Dim folder = NewDataFolder()
        Dim file = Path.Combine(folder, "Alarms", "Alarm 1.sta")
        ' Queued before the window opens: WhenShown polls from a timer, so its steps run in
        ' whatever message loop is running once fAlarm shows, and the window is closed when they
        ' end.
        RunElroVel(Sub(f)
                       WhenShown(Of fAlarm)(
                           Sub(a)
                               a.bAdd.PerformClick()
                               Assert.Equal("Alarm 1", a.tname.Text)
                               Assert.True(a.rbEvery.Checked)
                               Assert.Equal(0, a.cmbSound.SelectedIndex)
                               a.tPicker.Value = New Date(2000, 1, 1, 7, 30, 15)
                               a.tdes.Text = "Wake up"
                               a.cmbSound.SelectedIndex = 3
                               a.bSave.PerformClick()
                               ' Each value is saved on its own line: the on flag, the hour,
                               ' minute and second from the picker, a further flag, the sound
                               ' index 3, a sound path, the name and the description.
                               Assert.Equal({"1", "7", "30", "15", "1", "3", "C:\Sound.wav", "Alarm 1", "Wake up"}, IO.File.ReadAllLines(file))
                               Assert.Equal({"Alarm 1"}, a.ListB.Items.Cast(Of String))

                               ' An unsaved edit is dropped when a list item is picked, because
                               ' picking reloads every field from that alarm's file.
                               a.tname.Text = "edited"
                               a.ListB.SelectedItem = "Alarm 1"
                               Assert.Equal("Alarm 1", a.tname.Text)
                               Assert.Equal("Wake up", a.tdes.Text)
                               Assert.Equal(New TimeSpan(7, 30, 15), a.tPicker.Value.TimeOfDay)
                               ' An enabled alarm offers Disable, and pressing it then saving
                               ' writes 0 as the first line.
                               Assert.Equal("Disable", a.bDisable.Text)
                               a.bDisable.PerformClick()
                               a.bSave.PerformClick()
                               Assert.Equal("0", IO.File.ReadAllLines(file)(0))

                               ' MenuEnable lists only enabled alarms, so the now disabled one
                               ' vanishes; MenuDisabled brings it back, and MenuAll lists
                               ' everything again before the alarm is picked and deleted.
                               a.MenuEnable.PerformClick()
                               Assert.Empty(a.ListB.Items)
                               a.MenuDisabled.PerformClick()
                               Assert.Equal({"Alarm 1"}, a.ListB.Items.Cast(Of String))
                               a.MenuAll.PerformClick()
                               a.ListB.SelectedItem = "Alarm 1"
                               a.bDelete.PerformClick()
                               Assert.False(IO.File.Exists(file))
                               Assert.Empty(a.ListB.Items)

                               a.bAdd.PerformClick()
                               a.tname.Text = "Mum/Dad"
                               a.bSave.PerformClick()
                               ' The slash becomes an underscore in the file and list name, while
                               ' the eighth line keeps the name as typed, which is what picking
                               ' the item shows again.
                               Assert.Equal("Mum/Dad", IO.File.ReadAllLines(Path.Combine(folder, "Alarms", "Mum_Dad.sta"))(7))
                               a.ListB.SelectedItem = "Mum_Dad"
                               Assert.Equal("Mum/Dad", a.tname.Text)
                           End Sub)
                       ' Opening the options panel lets its alarm button open fAlarm; once the
                       ' queued steps close it, no alarm window is left shown.
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       f.bAlConfig.PerformClick()
                       Assert.Null(Shown(Of fAlarm)())
                   End Sub)
    End Sub

    <Fact>
    Public Sub CustomSoundAsksForAFileAndFallsBackToRing()
        NewDataFolder()
        RunElroVel(Sub(f)
                       WhenShown(Of fAlarm)(
                           Sub(a)
                               ' Index 5 is the custom sound: with no path saved it asks for a
                               ' file, and closing that dialog unanswered sets the list back to
                               ' the first sound. The Later is queued first so it runs inside the
                               ' dialog's loop.
                               a.bAdd.PerformClick()
                               Later(Function() LibraryDialog() IsNot Nothing, Sub() LibraryDialog().Close())
                               a.cmbSound.SelectedIndex = 5
                               Assert.Equal(0, a.cmbSound.SelectedIndex)

                               ' With a custom sound and its path saved as defaults, a new alarm
                               ' takes both and asks nothing.
                               SAlarm.Default.AlarmSound = 5
                               SAlarm.Default.AlarmSoundPath = CustomSound()
                               Assert.False(ShowsLibraryDialog(Sub() a.bAdd.PerformClick()))
                               Assert.Equal({"5", CustomSound()}, {CStr(a.cmbSound.SelectedIndex), a.tSPath.Text})
                           End Sub)
                       f.SetAlarmToolStripMenuItem.PerformClick()
                   End Sub)
    End Sub
    <Fact>
    Public Sub ClosingTheAlarmWindowPutsEachEnabledAlarmOnTheClock()
        Dim folder = NewDataFolder()
        RunElroVel(Sub(f)
                       Assert.False(f.tAlarm.Enabled)
                       ' Written while the program runs, so only closing the window picks them up;
                       ' only the enabled one gets a picker on the clock, at today's date, and
                       ' 6:45 is 6.75 hours after midnight.
                       WriteAlarm(folder, "on", True, New Date(1, 1, 1, 6, 45, 0), True, 0)
                       WriteAlarm(folder, "off", False, New Date(1, 1, 1, 8, 0, 0), True, 0)
                       WhenShown(Of fAlarm)(Sub(a) a.bclose.PerformClick())
                       f.SetAlarmToolStripMenuItem.PerformClick()
                       Dim times = f.pAlarms.Controls.Cast(Of DateTimePicker).Select(Function(p) p.Value).ToList()
                       Assert.Equal({Today.AddHours(6.75)}, times)
                       Assert.True(f.tAlarm.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AnAlarmRingsAtItsSecondAndAOnceAlarmIsSwitchedOff()
        Dim folder = NewDataFolder()
        RunElroVel(Sub(f)
                       ' A one-time alarm three seconds away; bGetAlarms_Click loads it onto the
                       ' clock at once.
                       Dim file = WriteAlarm(folder, "Tea", True, Now.AddSeconds(3), False, 5, "Brew it")
                       f.bGetAlarms_Click(f, EventArgs.Empty)
                       Dim rang = False
                       WhenShown(Of fAlarmRing)(Sub(ring)
                                                    Assert.Equal("Tea", ring.lAlarmName.Text)
                                                    Assert.Equal("Brew it", ring.lAlarmDes.Text)
                                                    Assert.StartsWith("Time: ", ring.lTime.Text)
                                                    ' By the time the ring window shows, the file
                                                    ' already reads 0, so the one-time alarm is switched
                                                    ' off as it rings.
                                                    Assert.Equal("0", IO.File.ReadAllLines(file)(0))
                                                    ' Silencing disables its own button; New alarm opens
                                                    ' the alarm window, which stays shown after the ring
                                                    ' window closes.
                                                    ring.bSilent.PerformClick()
                                                    Assert.False(ring.bSilent.Enabled)
                                                    ring.bNewAlarm.PerformClick()
                                                    rang = True
                                                End Sub)
                       ' WaitFor keeps the message loop turning, so the clock's timer can fire and
                       ' the ring steps can run; 15 seconds leaves room well beyond the 3-second
                       ' delay.
                       Assert.True(WaitFor(Function() rang, 15))
                       Assert.NotNull(Shown(Of fAlarm)())
                       Assert.Empty(f.pAlarms.Controls)

                       ' A daily alarm loaded the day before, and one whose second no tick lands in.
                       For Each loadedYesterday In {True, False}
                           Dim due = Now.AddSeconds(2)
                           WriteAlarm(folder, "Daily", True, due, True, 0)
                           f.bGetAlarms_Click(f, EventArgs.Empty)
                           Dim picker = f.pAlarms.Controls.Cast(Of DateTimePicker).Single()
                           ' Moving the picker back a day leaves only the time of day matching,
                           ' while stopping the timer makes sure no tick falls in the due second.
                           If loadedYesterday Then picker.Value = picker.Value.AddDays(-1) Else f.tAlarm.Enabled = False
                           rang = False
                           WhenShown(Of fAlarmRing)(Sub(ring) rang = ring.lAlarmName.Text = "Daily")
                           ' This only pauses until well past the due second before the timer
                           ' restarts; either way the alarm must still ring, and the message names
                           ' the case that failed.
                           WaitFor(Function() Now > due.AddSeconds(1.5), 5)
                           f.tAlarm.Enabled = True
                           Assert.True(WaitFor(Function() rang, 5), If(loadedYesterday, "loaded yesterday", "late tick"))
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub OptionsPanelCountsRunningAlarmsAndDisableTurnsThemOffKeepingTheirTimes()
        Dim folder = NewDataFolder()
        Dim first = WriteAlarm(folder, "a", True, New Date(1, 1, 1, 6, 0, 0), True, 0)
        RunElroVel(Sub(f)
                       ' Each read hides the panel, reopens it from the clock and waits for the
                       ' status timer to stop, which is when the labels have been filled in.
                       Dim status = Function()
                                        f.pOptions.Visible = False
                                        f.lTime_Click(f.lTime, EventArgs.Empty)
                                        WaitFor(Function() Not f.tStatus.Enabled)
                                        Return f.lAlarm.Text
                                    End Function
                       Assert.Equal("1 alarm is running", status())
                       ' An alarm written after start is counted, so the count is taken each time
                       ' the panel opens.
                       WriteAlarm(folder, "b", True, New Date(1, 1, 1, 7, 0, 0), True, 0)
                       Assert.Equal("2 alarms are running", status())
                       f.pOptions.Visible = False
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       ' Turning alarms off sets the file's on flag to 0 but keeps 6:00:00, and it
                       ' clears the clock's pickers.
                       f.bAlOff.PerformClick()
                       Assert.Equal({"0", "6", "0", "0"}, IO.File.ReadAllLines(first).Take(4))
                       Assert.Empty(f.pAlarms.Controls)
                       Assert.Equal("Alarms are turned off", status())
                   End Sub)
    End Sub

    <Fact>
    Public Sub WhatTheAlarmWindowSavesTheRingReadsAndOnlyOnceAlarmsSwitchOff()
        Dim folder = NewDataFolder()
        RunElroVel(Sub(f)
                       ' Both a daily and a one-time alarm are made through the window, so the
                       ' ring window reads back exactly what the window saved.
                       For Each everyDay In {True, False}
                           WhenShown(Of fAlarm)(Sub(a)
                                                    a.bAdd.PerformClick()
                                                    a.tname.Text = "Daily " & everyDay
                                                    a.tdes.Text = "said " & everyDay
                                                    a.rbEvery.Checked = everyDay
                                                    a.rbOnce.Checked = Not everyDay
                                                    a.bSave.PerformClick()
                                                End Sub)
                           f.SetAlarmToolStripMenuItem.PerformClick()
                           Dim file = Path.Combine(folder, "Alarms", "Daily " & everyDay & ".sta")
                           WhenShown(Of fAlarmRing)(Sub(r)
                                                        Assert.Equal("Daily " & everyDay, r.lAlarmName.Text)
                                                        Assert.Equal("said " & everyDay, r.lAlarmDes.Text)
                                                    End Sub)
                           ' Disposing the default instance first makes My.Forms hand out a fresh
                           ' ring window, which is then told which file to read and shown modally.
                           ElroVel.My.Forms.fAlarmRing.Dispose()
                           ElroVel.My.Forms.fAlarmRing.tfilename.Text = file
                           ElroVel.My.Forms.fAlarmRing.ShowDialog()
                           ' After ringing, only the one-time alarm's file has 0 as its on flag.
                           Assert.Equal(If(everyDay, "1", "0"), IO.File.ReadAllLines(file)(0))
                       Next
                   End Sub)
    End Sub
End Class
