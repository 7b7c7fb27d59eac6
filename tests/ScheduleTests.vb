Imports ElroVel

Public Class ScheduleTests
    Private Shared Function Row(list As ListView, title As String) As ListViewItem
        Return list.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = title)
    End Function

    <Fact>
    Public Sub TasksWindowListsAddsEditsDeletesAndSavesTasks()
        ' The data folder starts empty with the start windows off, so the only tasks are the two
        ' written here.
        Dim folder = NewDataFolder()
        Dim soon = Today.AddDays(10), farther = Today.AddDays(20)
        WriteTask(folder, soon, "Dentist", "Teeth")
        ' A task three days back is still listed, but in grey as a past task.
        WriteTask(folder, Today.AddDays(-3), "Past", "Gone")
        RunElroVel(Sub(f)
                       Dim saved = False
                       ' The check waits until fScheduleTasks shows, which happens when
                       ' bTaskConfig is clicked at the end of this block; saved proves that the
                       ' check ran.
                       Later(Function() Shown(Of fScheduleTasks)() IsNot Nothing,
                             Sub()
                                 Dim t = Shown(Of fScheduleTasks)()
                                 ' The nearest upcoming task is dark green and bold, and it heads
                                 ' the window in lTitle and ldate.
                                 Assert.Equal(Drawing.Color.DarkGreen, Row(t.ListB, "Dentist").ForeColor)
                                 Assert.True(Row(t.ListB, "Dentist").Font.Bold)
                                 Assert.Equal(Drawing.Color.Gray, Row(t.ListB, "Past").ForeColor)
                                 Assert.Equal("Dentist", t.lTitle.Text)
                                 Assert.Equal("On " & soon.ToString("dd-MM-yyyy"), t.ldate.Text)

                                 ' Answer("OK") meets the message that the first OK, pressed with
                                 ' no name, brings up; the dialog must stay open after it.
                                 WhenShown(Of fScheduleAdd)(Sub(a)
                                                                Answer("OK")
                                                                a.bOK.PerformClick()
                                                                Assert.True(a.Visible)
                                                                a.tName.Text = "Party"
                                                                a.DPDate.Value = farther
                                                                a.tDes.Text = "Cake"
                                                                a.bOK.PerformClick()
                                                            End Sub)
                                 t.bAdd.PerformClick()
                                 ' A new row's sub-items are title, date as dd-MM-yyyy and
                                 ' description, and the change enables bOK.
                                 Assert.Equal({"Party", farther.ToString("dd-MM-yyyy"), "Cake"}, Row(t.ListB, "Party").SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
                                 Assert.True(t.bOK.Enabled)

                                 ' Edit reuses fScheduleAdd, with its button reading Save and the
                                 ' picker holding the task's own date.
                                 WhenShown(Of fScheduleAdd)(Sub(a)
                                                                Assert.Equal("Save", a.bOK.Text)
                                                                Assert.Equal(soon, a.DPDate.Value.Date)
                                                                a.tDes.Text = "Check-up"
                                                                a.bOK.PerformClick()
                                                            End Sub)
                                 Row(t.ListB, "Dentist").Selected = True
                                 t.bEdit.PerformClick()
                                 Assert.Equal("Check-up", Row(t.ListB, "Dentist").SubItems(2).Text)

                                 t.ListB.SelectedItems.Clear()
                                 Row(t.ListB, "Past").Selected = True
                                 ' The delete asks first and is answered Yes; removing Past leaves
                                 ' Dentist and Party.
                                 Answer("Yes")
                                 t.bDelete.PerformClick()
                                 Assert.Equal(2, t.ListB.Items.Count)

                                 t.chkOldTasks.Checked = True
                                 ' OK writes the list back to the Tasks folder and stores
                                 ' chkOldTasks in SSchedule.RemoveOld.
                                 t.bOK.PerformClick()
                                 saved = True
                             End Sub)
                       f.lTime_Click(f.lTime, EventArgs.Empty)
                       f.bTaskConfig.PerformClick()
                       Assert.True(saved)
                       ' Each remaining task gets a file named yyyyMMdd.sts by its date, Past's
                       ' file is gone, and Dentist's file holds title, day, month, year and the
                       ' edited description.
                       Assert.Equal({soon.ToString("yyyyMMdd") & ".sts", farther.ToString("yyyyMMdd") & ".sts"}, TaskFileNames(folder))
                       Assert.Equal({"Dentist", soon.ToString("dd"), soon.ToString("MM"), soon.ToString("yyyy"), "Check-up"}, IO.File.ReadAllLines(Path.Combine(folder, "Tasks", soon.ToString("yyyyMMdd") & ".sts")))
                       Assert.True(SSchedule.Default.RemoveOld)
                       ' The clock's pTasks holds two controls, as many as the tasks left.
                       Assert.Equal(2, f.pTasks.Controls.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TasksWindowHeadsWithTheNearestTaskWhateverOrderTheFolderListsItsFiles()
        Dim folder = NewDataFolder()
        ' The tasks lie 1, 3 and 6 days ahead, and the one a day ahead must head the window
        ' whatever order the folder returns them in.
        For Each days In {1, 3, 6}
            WriteTask(folder, Today.AddDays(days), "In " & days)
        Next
        RunElroVel(Sub(f)
                       WhenShown(Of fScheduleTasks)(Sub(t)
                                                        Assert.Equal({"In 1", "On " & Today.AddDays(1).ToString("dd-MM-yyyy")}, {t.lTitle.Text, t.ldate.Text})
                                                        ' Only that nearest row is bold.
                                                        Assert.Equal({"In 1"}, t.ListB.Items.Cast(Of ListViewItem).Where(Function(i) i.Font.Bold).Select(Function(i) i.Text))
                                                    End Sub)
                       f.ToolStripMenuItem2.PerformClick()
                   End Sub)
    End Sub

    <Fact>
    Public Sub TasksWithinTheDaysSettingOpenDriftingRemindersAndOldTasksGoWhenSet()
        Dim folder = NewDataFolder()
        ' With Days = 3, the tasks from today to three days ahead get a reminder: T0 to T3 give
        ' four, and T4, four days ahead, gets none.
        SSchedule.Default.Days = 3
        SSchedule.Default.RemoveOld = True
        For i = 0 To 4
            WriteTask(folder, Today.AddDays(i), "T" & i, "D" & i)
        Next
        ' With RemoveOld set, yesterday's task file must be gone after the start.
        Dim old = WriteTask(folder, Today.AddDays(-1), "Old")
        RunElroVel(Sub(f)
                       ' Sorting by length only gives a fixed list, since the checks below do not
                       ' depend on order.
                       Dim messages = Application.OpenForms.OfType(Of fScheduleShow).Select(Function(r) r.lMessage.Text).OrderBy(Function(m) m.Length).ToList()
                       Assert.Equal(4, messages.Count)
                       ' The messages read "title (description)"; days 0 to 2 are named in words,
                       ' and day 3 uses the long date.
                       Assert.Contains("Today : T0 (D0)", messages)
                       Assert.Contains("Tomorrow : T1 (D1)", messages)
                       Assert.Contains("Day after tomorrow : T2 (D2)", messages)
                       Assert.Contains(Today.AddDays(3).ToLongDateString() & " : T3 (D3)", messages)
                       Assert.False(IO.File.Exists(old))
                       ' A further tick of the schedule timer must not open duplicates: there are
                       ' still four reminders.
                       Raise(f.tSchedule, "OnTick", EventArgs.Empty)
                       Assert.Equal(4, Application.OpenForms.OfType(Of fScheduleShow).Count())
                       Dim reminder = Application.OpenForms.OfType(Of fScheduleShow).First()
                       Dim start = reminder.Left
                       ' The reminders drift: the first one's Left must change within the 20
                       ' passed to WaitFor.
                       Assert.True(WaitFor(Function() reminder.Left <> start, 20))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClickingAReminderAsksToRemindLaterLeaveItOrDeleteTheTask()
        Dim folder = NewDataFolder()
        Dim files = {WriteTask(folder, Today, "Later"), WriteTask(folder, Today.AddDays(1), "Leave"), WriteTask(folder, Today.AddDays(2), "Delete")}
        RunElroVel(Sub(f)
                       ' Each reminder is keyed by the first word after the colon, its title;
                       ' "Tomorrow : Leave" gives "Leave", because a task with no description has
                       ' no text in brackets.
                       Dim reminders = Application.OpenForms.OfType(Of fScheduleShow).ToDictionary(Function(r) r.lMessage.Text.Split(":"c)(1).Trim().Split(" "c)(0))
                       For Each reply In {"Later", "Leave", "Delete"}
                           Dim choice = reply
                           WhenShown(Of fScheduleAsk)(Sub(a)
                                                          If choice = "Later" Then a.bRemLater.PerformClick()
                                                          If choice = "Leave" Then a.BLeaveT.PerformClick()
                                                          If choice = "Delete" Then a.bDelete.PerformClick()
                                                      End Sub)
                           ' Clicking the message opens fScheduleAsk, and the handler queued just
                           ' before presses the button for this reply.
                           Raise(reminders(choice).lMessage, "OnClick", EventArgs.Empty)
                       Next
                       ' Remind later closes the reminder and keeps the file; Leave keeps it shown
                       ' and moving, with no stray file named "1" in Tasks; Delete closes it and
                       ' removes its file.
                       Assert.True(reminders("Later").IsDisposed)
                       Assert.True(IO.File.Exists(files(0)))
                       Assert.True(reminders("Leave").Visible)
                       Assert.True(reminders("Leave").tMove.Enabled)
                       Assert.False(IO.File.Exists(Path.Combine(folder, "Tasks", "1")))
                       Assert.True(IO.File.Exists(files(1)))
                       Assert.True(reminders("Delete").IsDisposed)
                       Assert.False(IO.File.Exists(files(2)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub CalendarAddsATaskOnItsSelectedDate()
        NewDataFolder()
        Dim day = Today.AddDays(7)
        RunElroVel(Sub(f)
                       ' The calendar's Add task must fill fScheduleAdd with the selected date,
                       ' and the tasks window that follows lists Trip on that date.
                       f.ViewCalenderToolStripMenuItem.PerformClick()
                       Dim calendar = ElroVel.My.Forms.fCalDesk
                       calendar.Calendar.SelectionStart = day
                       WhenShown(Of fScheduleAdd)(Sub(a)
                                                      Assert.Equal(day, a.DPDate.Value.Date)
                                                      a.tName.Text = "Trip"
                                                      a.bOK.PerformClick()
                                                  End Sub)
                       WhenShown(Of fScheduleTasks)(Sub(t) Assert.Equal(day.ToString("dd-MM-yyyy"), Row(t.ListB, "Trip").SubItems(1).Text))
                       calendar.AddTaskToolStripMenuItem.PerformClick()
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveNamesFilesByDateAddsMinusTwoForATakenDateAndKeepsOldTasksUnlessSet()
        Dim folder = NewDataFolder()
        Dim day = Today.AddDays(30)
        WriteTask(folder, day, "First")
        ' This file shares First's date but has a name that is not a date, and its day and month
        ' are written without leading zeros.
        IO.File.WriteAllLines(Path.Combine(folder, "Tasks", "second.sts"), {"Second", CStr(day.Day), CStr(day.Month), CStr(day.Year), ""})
        WriteTask(folder, Today.AddDays(-5), "Old")
        RunElroVel(Sub(f)
                       Later(Function() Shown(Of fScheduleTasks)() IsNot Nothing,
                             Sub()
                                 Dim t = Shown(Of fScheduleTasks)()
                                 ' The edit is confirmed unchanged, and OK then saves the list
                                 ' with chkOldTasks off.
                                 WhenShown(Of fScheduleAdd)(Sub(a) a.bOK.PerformClick())
                                 Row(t.ListB, "Second").Selected = True
                                 t.bEdit.PerformClick()
                                 t.chkOldTasks.Checked = False
                                 t.bOK.PerformClick()
                             End Sub)
                       f.ToolStripMenuItem2.PerformClick()
                       Dim d = day.ToString("yyyyMMdd")
                       ' Saving renames both files by date, so the second file takes the -2
                       ' suffix; in ordinal order "-2.sts" comes before ".sts" because '-' sorts
                       ' below '.'.
                       Assert.Equal({Today.AddDays(-5).ToString("yyyyMMdd") & ".sts", d & "-2.sts", d & ".sts"}, TaskFileNames(folder))
                       Assert.False(SSchedule.Default.RemoveOld)
                       ' With RemoveOld off, bGetTasks leaves the old task in place, so there are
                       ' still three files.
                       f.bGetTasks.PerformClick()
                       Assert.Equal(3, TaskFileNames(folder).Length)
                   End Sub)
    End Sub
End Class
