Imports ElroVel

Public Class ElroVelStartTests
    <Fact>
    Public Sub FirstStartMakesTheDataFolderShowsTheClockAndTheStartWindowsAndHelpStarts()
        ' DefaultSettings deletes this runner's user.config folders and reloads every settings
        ' class, so First keeps its default and the start that builds the data folder and opens
        ' both start windows is the one taken.
        DefaultSettings()
        ' Where each start window's Load puts it, before the window manager's reply (see ClockTests).
        Dim lefts As New List(Of Integer)
        ' The Load handlers are attached once a Splash exists, so each start window records its
        ' Left as its own Load runs.
        Later(Function() Shown(Of Splash)() IsNot Nothing,
              Sub()
                  For Each w As Form In {ElroVel.My.Forms.fGetStart, ElroVel.My.Forms.fWhtsNew}
                      AddHandler w.Load, Sub() lefts.Add(w.Left)
                  Next
              End Sub)
        RunElroVel(Sub(f)
                       Dim folder = ElroVel.My.Settings.Path
                       Assert.Equal(ElroVel.My.Computer.FileSystem.SpecialDirectories.MyDocuments & "/Timia", folder)
                       Assert.True(Directory.Exists(Path.Combine(folder, "Alarms")), "alarms")
                       Assert.True(Directory.Exists(Path.Combine(folder, "Tasks")), "tasks")
                       Assert.False(ElroVel.My.Settings.First)
                       Assert.InRange((TimeOfDay - CDate(f.lTime.Text)).TotalSeconds, 0, 2)
                       Assert.True(f.PanelBack.Visible, "clock")
                       ClockHasItsDefaultLook(f)

                       Dim getStart = ElroVel.My.Forms.fGetStart, whatsNew = ElroVel.My.Forms.fWhtsNew
                       Assert.True(getStart.Visible, "getting started")
                       Assert.True(whatsNew.Visible, "what is new")
                       ' The windows sit side by side with a 20 pixel gap: if Getting Started
                       ' loads at Left 100 with width 400, What's New must load at 100 + 400 + 20
                       ' = 520.
                       Assert.Equal({lefts(0), lefts(0) + getStart.Width + 20}, lefts)

                       ' Clicking the time opens the options panel that holds bHelp; the Help.exe
                       ' it starts is killed so it does not outlive the test.
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       f.bHelp.PerformClick()
                       Dim help = HelpProcess()
                       Assert.NotNull(help)
                       Assert.Contains("/Main", help.Item2)
                       help.Item1.Kill()
                   End Sub)
        ' The next start reads back what the first start saved.
        ElroVel.My.Settings.Reload()
        ' Reloading drops the values held in memory, so the second run sees only what the first
        ' start saved, including First = False.
        SClock.Default.Reload()
        RunElroVel(AddressOf ClockHasItsDefaultLook)
    End Sub

    Private Shared Sub ClockHasItsDefaultLook(f As fMain)
        Assert.Equal(Drawing.Color.FromArgb(255, 255, 128).ToArgb(), f.lTime.ForeColor.ToArgb())
        Assert.True(f.lTime.Font.Size = 12.75F AndAlso f.lTime.Font.Bold, f.lTime.Font.ToString())
    End Sub

    <Fact>
    Public Sub StartWindowsStayShutWhenTheirSettingsAreOff()
        ' NewDataFolder has already saved GetStart and WhatsNew as False.
        NewDataFolder()
        RunElroVel(Sub(f)
                       Assert.False(ElroVel.My.Forms.fGetStart.Visible)
                       Assert.False(ElroVel.My.Forms.fWhtsNew.Visible)
                   End Sub)
    End Sub

End Class
