Imports ElroVel

Public Class ClockTests
    <Fact>
    Public Sub ClockTicksShowsTheDateOnHoverAndOpensAndHidesTheOptionsPanel()
        NewDataFolder()
        RunElroVel(Sub(f)
                       Dim first = f.lTime.Text
                       ' The clock label changes within three seconds, so its timer runs.
                       Assert.True(WaitFor(Function() f.lTime.Text <> first, 3))
                       ' Hovering puts today's long date after "Today : " in the tooltip.
                       Raise(f.lTime, "OnMouseHover", EventArgs.Empty)
                       Assert.StartsWith("Today : " & Today.ToLongDateString(), f.ToolTip2.GetToolTip(f.lTime))

                       f.ToolStripMenuItem1.PerformClick()
                       Assert.True(f.pOptions.Visible)
                       ' Opening the panel makes the window 25 + 283 = 308 pixels tall.
                       Assert.Equal(25 + 283, f.Height)
                       ' Each button's bottom-right pixel, mapped from button to screen to panel,
                       ' must fall inside the panel, so none is cut off.
                       For Each b In {f.bAlConfig, f.bTnrConfig, f.bTaskConfig, f.bCalender, f.bSet, f.bHelp}
                           Assert.True(b.Visible AndAlso f.pOptions.ClientRectangle.Contains(f.pOptions.PointToClient(b.PointToScreen(New Drawing.Point(b.Width - 1, b.Height - 1)))), b.Name)
                       Next
                       ' Once the status timer stops, the labels describe a fresh data folder: no
                       ' alarms, no timer, no tasks.
                       Assert.True(WaitFor(Function() Not f.tStatus.Enabled))
                       Assert.Equal({"Alarms are turned off", "Timer is turned off", "There are no schedule tasks"}, {f.lAlarm.Text, f.lTimer.Text, f.lTasks.Text})
                       ' Losing focus hides the panel within two seconds.
                       Raise(f.pOptions, "OnLostFocus", EventArgs.Empty)
                       Assert.True(WaitFor(Function() Not f.pOptions.Visible, 2))
                   End Sub)
    End Sub

    <Fact>
    Public Sub DraggingTheClockMovesItAndTheNextStartPutsItThere()
        NewDataFolder()
        Dim moved As Drawing.Point
        RunElroVel(Sub(f)
                       Dim start = f.Location
                       ' Pressing at (40, 5) and releasing at (90, 25) moves the clock by (+50,
                       ' +20); the place is saved, so a reload after the run reads it back.
                       Mouse(f.lTime, "MouseDown", 40, 5)
                       Mouse(f.lTime, "MouseUp", 90, 25)
                       moved = New Drawing.Point(start.X + 50, start.Y + 20)
                       Assert.Equal(moved, f.Location)
                   End Sub)
        SClock.Default.Reload()
        Assert.Equal({moved.X, moved.Y}, {SClock.Default.Left, SClock.Default.Top})
        ' Read while the splash shows, once fMain_Load has placed the clock: in the test run Mono
        ' may read the window manager's later reply as (0, 0), though the window stays in place.
        Dim placed As Drawing.Point
        Later(Function() Shown(Of Splash)() IsNot Nothing, Sub() placed = ElroVel.My.Forms.fMain.Location)
        RunElroVel(Sub(f) Assert.Equal(moved, placed))
    End Sub

    <Fact>
    Public Sub HideClockHidesToTheTrayShowsAgainAndIsRemembered()
        NewDataFolder()
        RunElroVel(Sub(f)
                       f.MenuHide.PerformClick()
                       Assert.False(f.PanelBack.Visible)
                       Assert.True(f.TrayIcon.Visible)
                       Assert.Equal("Show clock", f.MenuHide.Text)
                       ' The tray icon's double-click shows the clock and hides the icon; the
                       ' second double-click hides the clock again, so the program ends with the
                       ' clock hidden and saves that.
                       Raise(f.TrayIcon, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                       Assert.True(f.PanelBack.Visible)
                       Assert.False(f.TrayIcon.Visible)
                       Raise(f.TrayIcon, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   End Sub)
        ElroVel.My.Settings.Reload()
        Assert.True(ElroVel.My.Settings.HideClock)
        RunElroVel(Sub(f)
                       ' On the next start the hider timer stops within three seconds, leaving the
                       ' clock hidden and the menu item reading Show clock.
                       Assert.True(WaitFor(Function() Not f.tClockHider.Enabled, 3))
                       Assert.False(f.PanelBack.Visible)
                       Assert.Equal("Show clock", f.MenuHide.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyAndTheMemoryInUse()
        NewDataFolder()
        RunElroVel(Sub(f)
                       WhenShown(Of fAbout)(Sub(a)
                                                Assert.Equal(": ElroVel", a.lProduct.Text)
                                                Assert.Equal(": " & GetType(fMain).Assembly.GetName().Version.ToString(), a.lVersion.Text)
                                                Assert.Contains("alarms", a.lDes.Text)
                                                Assert.Contains("Copyright", a.lcopyright.Text)
                                                ' The memory line is checked against the process's
                                                ' working set in megabytes of 1048576 bytes, within
                                                ' 20%; for ": 42.5 MB", splitting on spaces gives
                                                ' 42.5.
                                                Dim megabytes = Process.GetCurrentProcess().WorkingSet64 / 1048576
                                                Assert.Matches("^: [0-9.]+ MB$", a.lSize.Text)
                                                Assert.InRange(CDbl(a.lSize.Text.Split(" "c)(1)), megabytes * 0.8, megabytes * 1.2)
                                                ' Clearing the label and seeing it filled again
                                                ' within two seconds shows that it is updated while
                                                ' the window is open.
                                                a.lSize.Text = ""
                                                Assert.True(WaitFor(Function() a.lSize.Text <> "", 2))
                                            End Sub)
                       f.AboutToolStripMenuItem.PerformClick()
                   End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksFirstAndNoKeepsTheClockRunning()
        NewDataFolder()
        RunElroVel(Sub(f)
                       Dim asked = False
                       ' Queued before Exit is clicked because the message box blocks until it is
                       ' answered; pressing No must leave the clock running.
                       Later(Function() Application.OpenForms.Cast(Of Form).Any(Function(m) m.GetType().Name.Contains("MessageBox")),
                             Sub()
                                 asked = True
                                 Answer("No")
                             End Sub)
                       f.ExitToolStripMenuItem.PerformClick()
                       Assert.True(asked)
                       Assert.True(f.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LoadSettingsPicksTheThemeImageAndLeavesItForUnknownThemes()
        NewDataFolder()
        RunElroVel(Sub(f)
                       SClock.Default.Theme = 3
                       ' Raise calls OnClick directly, so it works whether or not the button can
                       ' be selected, unlike PerformClick.
                       Raise(f.bLSettings, "OnClick", EventArgs.Empty)
                       Dim image = f.PanelBack.BackgroundImage
                       Assert.NotNull(image)
                       ' An unknown theme number such as 9 leaves the same image object in place;
                       ' theme 0 clears it.
                       SClock.Default.Theme = 9
                       Raise(f.bLSettings, "OnClick", EventArgs.Empty)
                       Assert.Same(image, f.PanelBack.BackgroundImage)
                       SClock.Default.Theme = 0
                       Raise(f.bLSettings, "OnClick", EventArgs.Empty)
                       Assert.Null(f.PanelBack.BackgroundImage)
                   End Sub)
    End Sub
End Class
