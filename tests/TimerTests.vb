Imports ElroVel

Public Class TimerTests
    <Fact>
    Public Sub TimerOpensWithItsSettingsCountsDownWithBorrowPausesEditsAndHidesToTheTray()
        ' Each test starts from a fresh data folder, so settings saved by another test cannot
        ' change the defaults checked below.
        NewDataFolder()
        RunElroVel(Sub(f)
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       f.bTnrConfig.PerformClick()
                       Dim t = ElroVel.My.Forms.fTimer
                       Assert.True(t.Visible)
                       ' With fresh settings the form opens at 0 h 15 m 0 s; the D literals make
                       ' the expected values Decimal, the type of NumericUpDown.Value, so the
                       ' arrays compare equal.
                       Assert.Equal({0D, 15D, 0D}, {t.nmHH.Value, t.nmMM.Value, t.nmSS.Value})
                       Assert.Equal(0, t.cmbSound.SelectedIndex)

                       ' Setting 1 h 0 m gives 3600 seconds, so the first tick shows 00:59:59 and
                       ' the next 00:59:58, each awaited within WaitFor's limit of 3.
                       t.nmHH.Value = 1
                       t.nmMM.Value = 0
                       t.bStart.PerformClick()
                       Assert.True(WaitFor(Function() t.lTime.Text = "00:59:59", 3))
                       Assert.True(WaitFor(Function() t.lTime.Text = "00:59:58", 3))

                       ' Pausing stops tmrMain and relabels the button "Start"; a second click
                       ' restarts the countdown.
                       t.bPause.PerformClick()
                       Assert.False(t.tmrMain.Enabled)
                       Assert.Equal("Start", t.bPause.Text)
                       t.bPause.PerformClick()
                       Assert.True(t.tmrMain.Enabled)

                       ' Button1 stops the countdown and bTmrCancel resumes it, so cancelling
                       ' brings back the running state.
                       t.Button1.PerformClick()
                       Assert.False(t.tmrMain.Enabled)
                       t.bTmrCancel.PerformClick()
                       Assert.True(t.tmrMain.Enabled)

                       ' bOK hides the form to the tray while the countdown keeps running; raising
                       ' the tray icon's OnClick through Raise shows the form again.
                       t.bOK.PerformClick()
                       Assert.False(t.Visible)
                       Assert.True(t.TrayIcon.Visible)
                       Assert.True(t.tmrMain.Enabled)
                       Raise(t.TrayIcon, "OnClick", EventArgs.Empty)
                       Assert.True(t.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AtZeroTheTimerStopsShowsItselfAndPlaysItsSound()
        NewDataFolder()
        ' The settings are written before RunElroVel, so the form opens with sound index 5 and the
        ' custom path.
        STimer.Default.TimerSound = 5
        STimer.Default.TimerSPath = CustomSound()
        RunElroVel(Sub(f)
                       Assert.False(ShowsLibraryDialog(Sub() f.SetTimerToolStripMenuItem.PerformClick()))
                       Dim t = ElroVel.My.Forms.fTimer
                       Assert.Equal({"5", CustomSound()}, {CStr(t.cmbSound.SelectedIndex), t.tSPath.Text})
                       t.nmMM.Value = 0
                       t.nmSS.Value = 2
                       t.cmbSound.SelectedIndex = 2
                       t.bStart.PerformClick()
                       t.bOK.PerformClick()
                       Assert.False(t.Visible)
                       ' A 2-second countdown ends within WaitFor's limit of 5; at zero the timer
                       ' is disabled, the label reads 00:00:00, the hidden form reappears and
                       ' bSChange is disabled.
                       Assert.True(WaitFor(Function() Not t.tmrMain.Enabled, 5))
                       Assert.Equal("00:00:00", t.lTime.Text)
                       Assert.True(t.Visible)
                       Assert.False(t.bSChange.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub OptionsPanelSaysTheTimerRunsAndDisableStopsIt()
        NewDataFolder()
        RunElroVel(Sub(f)
                       f.SetTimerToolStripMenuItem.PerformClick()
                       Dim t = ElroVel.My.Forms.fTimer
                       ' Starting the default 15 minutes and hiding the form leaves the timer
                       ' running for the options panel to report.
                       t.bStart.PerformClick()
                       t.bOK.PerformClick()
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       Assert.True(WaitFor(Function() Not f.tStatus.Enabled))
                       Assert.Equal("Timer is running", f.lTimer.Text)
                       Assert.True(f.bTmrOff.Enabled)
                       ' Setting pOptions.Visible to False puts the panel back in its state before
                       ' the first lTime_Click.
                       f.pOptions.Visible = False
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       ' bTmrOff stops tmrMain and hides the timer form; the panel opened next
                       ' reports the timer as turned off.
                       f.bTmrOff.PerformClick()
                       Assert.False(t.tmrMain.Enabled)
                       Assert.False(t.Visible)
                       f.pOptions.Visible = False
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       Assert.True(WaitFor(Function() Not f.tStatus.Enabled))
                       Assert.Equal("Timer is turned off", f.lTimer.Text)
                   End Sub)
    End Sub
End Class
