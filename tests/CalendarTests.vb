Imports ElroVel

Public Class CalendarTests
    <Fact>
    Public Sub CalendarOpensWithItsSettingsTurnsOpaqueUnderThePointerMovesAndHides()
        NewDataFolder()
        RunElroVel(Sub(f)
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       ' Opening the calendar from the options panel uses its default place and
                       ' colours, and it sets Startup, so the calendar would open at the next
                       ' start.
                       f.bCalender.PerformClick()
                       Dim c = ElroVel.My.Forms.fCalDesk
                       Assert.True(c.Visible)
                       Assert.Equal(New Drawing.Point(500, 30), c.Location)
                       Assert.Equal(Drawing.Color.Orchid, c.Calendar.BackColor)
                       Assert.Equal(Drawing.Color.Black, c.Calendar.ForeColor)
                       Assert.True(SCalendar.Default.Startup)

                       ' Away from the pointer the calendar fades to 30% opacity; under the
                       ' pointer it turns fully opaque.
                       Cursor.Position = New Drawing.Point(c.Right + 50, c.Bottom + 50)
                       Assert.True(WaitFor(Function() c.Opacity < 1, 3))
                       Assert.Equal(0.3, c.Opacity, 2)
                       Cursor.Position = New Drawing.Point(c.Left + c.Width \ 2, c.Top + c.Height \ 2)
                       Assert.True(WaitFor(Function() c.Opacity = 1, 3))
                       Cursor.Position = New Drawing.Point(c.Right + 50, c.Bottom + 50)

                       Dim start = c.Location
                       ' A drag from (30, 40) to (80, 25) moves the window by the pointer's
                       ' offset, (+50, -15), and the new place is saved, as reloading the settings
                       ' shows.
                       Mouse(c.Calendar, "MouseDown", 30, 40)
                       Mouse(c.Calendar, "MouseUp", 80, 25)
                       Assert.Equal(New Drawing.Point(start.X + 50, start.Y - 15), c.Location)
                       SCalendar.Default.Reload()
                       Assert.Equal({c.Left, c.Top}, {SCalendar.Default.Left, SCalendar.Default.Top})

                       c.Calendar.SelectionStart = Today.AddDays(40)
                       ' This item takes the selection back to today from 40 days ahead.
                       c.ToolStripMenuItem1.PerformClick()
                       Assert.Equal(Today, c.Calendar.SelectionStart)

                       f.pOptions.Visible = False
                       c.ToolStripMenuItem2.PerformClick()
                       Assert.True(f.pOptions.Visible)

                       ' Settings opens on the fifth tab, index 4.
                       WhenShown(Of fSettings)(Sub(s) Assert.Equal(4, s.TabC.SelectedIndex))
                       c.SettingsToolStripMenuItem.PerformClick()

                       c.HelpToolStripMenuItem.PerformClick()
                       ' Help is launched as a process whose second value contains /Calendar, and
                       ' the test kills that process.
                       Dim help = HelpProcess()
                       Assert.Contains("/Calendar", help.Item2)
                       help.Item1.Kill()

                       ' Exit hides the calendar and clears Startup.
                       c.ExitToolStripMenuItem.PerformClick()
                       Assert.False(c.Visible)
                       Assert.False(SCalendar.Default.Startup)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CalendarOpensAtStartWhenStartupIsSet()
        NewDataFolder()
        SCalendar.Default.Startup = True
        SCalendar.Default.Left = 200
        SCalendar.Default.Save()
        Dim placed As Integer
        ' Queued before the run so that it fires while the splash shows, reading the calendar's
        ' left edge once the saved Startup has opened it at Left 200.
        Later(Function() Shown(Of Splash)() IsNot Nothing, Sub() placed = ElroVel.My.Forms.fCalDesk.Left)
        RunElroVel(Sub(f)
                       Assert.True(ElroVel.My.Forms.fCalDesk.Visible)
                       Assert.Equal(200, placed)
                   End Sub)
    End Sub
End Class
