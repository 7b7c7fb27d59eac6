' Shows the scheduled tasks kept as .sts text files in the Tasks folder under My.Settings.Path,
' each holding five lines: title, day, month, year and description. bRefresh_Click loads them into
' ListB, colouring past tasks gray and upcoming ones green, and putting the nearest upcoming one
' in the header. Add and edit open fScheduleAdd, and delete removes rows, but all changes stay in
' the list only. bOK_Click then deletes the folder's files, writes one file per row, saves the
' RemoveOld setting and starts tmrclose. Its tick asks fMain to reload tasks and closes the form.
Imports System.IO

Public Class fScheduleTasks
    Private imageListSmall As New System.Windows.Forms.ImageList()
    Private imageListLarge As New System.Windows.Forms.ImageList()
    ''' <summary>
    ''' Nothing here changes this, so every row uses index 0, the single image added to both lists
    ''' in Load.
    ''' </summary>
    Private ImageIndex As Integer = 0

    Private Sub fScheduleTasks_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub fScheduleTasks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fScheduleTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Shedule
        ' The image lists are attached and filled before the refresh below, so the loaded rows can
        ' show their icon.
        ListB.SmallImageList = imageListSmall
        ListB.LargeImageList = imageListLarge
        imageListSmall.Images.Add(My.Resources.Shedule)
        imageListLarge.Images.Add(My.Resources.Shedule)

        bRefresh_Click(sender, e)

        Dim ico As System.Drawing.Icon
        ' Asks for a 3 by 3 image; the Icon constructor picks the nearest size the resource holds.
        ico = New System.Drawing.Icon(My.Resources.add, 3, 3)
        bAdd.Image = ico.ToBitmap
        ico = New System.Drawing.Icon(My.Resources.Edit, 3, 3)
        bEdit.Image = ico.ToBitmap
        ico = New System.Drawing.Icon(My.Resources.remove, 3, 3)
        bDelete.Image = ico.ToBitmap
        ico = New System.Drawing.Icon(My.Resources.Save, 3, 3)
        bOK.Image = ico.ToBitmap
        ico = New System.Drawing.Icon(My.Resources.Help, 16, 16)
        bHelp.Image = ico.ToBitmap

        chkOldTasks.Checked = SSchedule.Default.RemoveOld

        ' When DeDate is enabled, the Add dialog opens straight away, prefilled with DeDate's
        ' value by bAdd_Click.
        If DeDate.Enabled = True Then
            bAdd_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Dragging the form: the grab point is kept in the X and Y labels, and disabling sys marks a
    ''' drag in progress for MouseUp.
    ''' </summary>
    Private Sub fScheduleTasks_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y

        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub


    Private Sub fScheduleTasks_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        If sys.Enabled = False Then

            Me.Cursor = Cursors.Arrow
            ' The label texts convert implicitly to numbers. Grabbing at (100,20) and releasing at
            ' (130,25) moves the form 30 right and 5 down, only once, on release.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)

            sys.Enabled = True
        End If
    End Sub

    Private Sub bRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRefresh.Click

        ListB.Items.Clear()

        Dim nextOne As Boolean = False, z As Integer = 0

        For Each filename As String In My.Computer.FileSystem.GetFiles( _
                    My.Settings.Path + "\Tasks", FileIO.SearchOption.SearchTopLevelOnly, "*.sts")

            Dim sr As New StreamReader(filename)
            Dim part As String
            Dim day, month, year As String

            Dim lvLog As New ListViewItem

            Dim strTit As String = sr.ReadLine

            lvLog.Text = strTit

            day = sr.ReadLine

            ' Padding a one-digit day or month, as "7" to "07", gives the fixed dd-MM-yyyy layout
            ' that the Substring calls below and in bOK_Click and bEdit_Click rely on. The year is
            ' used as read, so it must have four digits.
            If day.Length = 1 Then day = "0" + day

            month = sr.ReadLine

            If month.Length = 1 Then month = "0" + month

            part = day + "-" + month

            year = sr.ReadLine

            part = part + "-" + year

            Dim strDes As String = sr.ReadLine

            lvLog.SubItems.Add(part)
            lvLog.SubItems.Add(strDes)

            lvLog.ImageIndex = ImageIndex

            sr.Close()

            lvLog.ForeColor = Color.Black
            ' Inserting at 0 puts each file's row at the top, so ListB.Items(0) below is always
            ' the row just built, and later files show above earlier ones.
            ListB.Items.Insert(0, lvLog)

            Dim nowDay As Long = part.Substring(0, 2)
            Dim nowMonth As Long = part.Substring(3, 2)
            Dim nowYear As Integer = part.Substring(6, 4)

            Dim nowDate As New Date(nowYear, nowMonth, nowDay)

            ' A task dated today counts as upcoming. Only dates before today turn gray.
            If nowDate >= Today Then
                ListB.Items(0).Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular)
                ListB.Items(0).ForeColor = Color.DarkGreen
                ' The first file read with a date of today or later gets bold and fills the header
                ' labels. GetFiles returns the yyyyMMdd file names sorted, so that is the nearest task.
                If nextOne = False Then
                    Try
                        ListB.Items(0).Font = New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold)
                        ListB.Items(0).ForeColor = Color.DarkGreen
                        nextOne = True

                        lTitle.Text = strTit
                        ldate.Text = "On " + part
                    Catch ex As Exception

                    End Try
                End If

            Else
                Try
                    ListB.Items(0).ForeColor = Color.Gray
                Catch ex As Exception

                End Try
            End If
        Next

    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        Me.Close()
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        bClose_Click(sender, e)
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click

        ' Hiding the list and disabling every button keeps the list from changing while the files
        ' are rewritten from it.
        ListB.Visible = False
        lstatus.Visible = True

        bOK.Enabled = False
        bCancel.Enabled = False
        bClose.Enabled = False

        bAdd.Enabled = False
        bEdit.Enabled = False
        bDelete.Enabled = False
        bRefresh.Enabled = False

        ' Every top-level file in Tasks is deleted, not just .sts files. Until the loop below
        ' finishes, the list rows are the only copy of the tasks.
        For Each filename As String In My.Computer.FileSystem.GetFiles( _
            My.Settings.Path + "\Tasks", FileIO.SearchOption.SearchTopLevelOnly)

            My.Computer.FileSystem.DeleteFile(filename, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Next

        For Each item As ListViewItem In ListB.Items
            Dim filename As String = item.Text
            Dim day, month, year As String

            Dim sr As String = item.SubItems(1).Text
            Dim des As String = item.SubItems(2).Text


            ' Reads back the dd-MM-yyyy text built in bRefresh_Click and turns it into a yyyyMMdd
            ' file name.
            day = sr.Substring(0, 2)
            month = sr.Substring(3, 2)
            year = sr.Substring(6, 4)

            Dim nowHas As Boolean = False

            Dim startFile As String = year + month + day

            ' Tasks on the same date get "-2" appended until the name is free: the second becomes
            ' yyyyMMdd-2 and the third yyyyMMdd-2-2.
            Do While nowHas = False

                If My.Computer.FileSystem.FileExists( _
                    My.Settings.Path + "\Tasks\" & startFile & ".sts") = True Then
                    startFile = startFile & "-2"
                Else
                    nowHas = True
                End If

            Loop


            ' Lines are written in the same order that bRefresh_Click reads them.
            Dim swriter As New StreamWriter(My.Settings.Path + "\Tasks\" & startFile & ".sts")
            swriter.WriteLine(filename)
            swriter.WriteLine(day)
            swriter.WriteLine(month)
            swriter.WriteLine(year)
            swriter.WriteLine(des)
            swriter.Close()
        Next

        SSchedule.Default.RemoveOld = chkOldTasks.Checked
        SSchedule.Default.Save()

        ' The form closes from the timer tick, not here.
        tmrclose.Enabled = True

    End Sub

    Private Sub tmrclose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrclose.Tick
        ' Disabling the timer first makes the tick run only once.
        tmrclose.Enabled = False

        My.Computer.Audio.Stop()

        ' fMain reloads its tasks from the files just written before this form closes.
        fMain.bGetTasks_Click(sender, e)

        Me.Close()
    End Sub

    Private Sub bEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bEdit.Click
        Dim idx As Integer
        Dim itemName As String

        ' If several rows are selected, the last one wins. With none selected, itemName stays
        ' Nothing, which equals vbNullString in VB.
        For Each item As ListViewItem In ListB.Items
            If (item.Selected = True) Then
                itemName = item.Text
                idx = item.Index
            End If
        Next

        If itemName = vbNullString Then
            MsgBox("Please select a item to edit", MsgBoxStyle.Information, "Edit task")
        Else
            ' Disposing the default instance means the next access to fScheduleAdd makes a fresh
            ' form, so the values set below start from a clean dialog.
            fScheduleAdd.Dispose()

            fScheduleAdd.tName.Text = ListB.Items.Item(idx).Text
            fScheduleAdd.tDes.Text = ListB.Items.Item(idx).SubItems(2).Text

            Dim dateText As String = ListB.Items.Item(idx).SubItems(1).Text

            Dim nowDay As Long = dateText.Substring(0, 2)
            Dim nowMonth As Long = dateText.Substring(3, 2)
            Dim nowYear As Integer = dateText.Substring(6, 4)

            fScheduleAdd.DPDate.Value = New Date(nowYear, nowMonth, nowDay)

            fScheduleAdd.lTitle.Text = "Edit " + fScheduleAdd.tName.Text + " ..."
            fScheduleAdd.bOK.Text = "Save"
            fScheduleAdd.index = idx

            fScheduleAdd.ShowDialog()

            ' OK is enabled after the dialog whatever happened in it, which also hides Refresh
            ' through bOK_EnabledChanged.
            bOK.Enabled = True
        End If
    End Sub

    Private Sub bOK_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bOK.EnabledChanged
        ' Once there are unsaved changes, Refresh is hidden, because it would clear the list and
        ' reload it from the files, losing those changes.
        If bOK.Enabled = True Then
            bRefresh.Visible = False
        End If
    End Sub


    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click
        fScheduleAdd.Dispose()

        ' Uses DeDate's date when it is enabled, else today's.
        If DeDate.Enabled = True Then
            fScheduleAdd.DPDate.Value = DeDate.Value
        Else
            fScheduleAdd.DPDate.Value = Today
        End If

        fScheduleAdd.ShowDialog()

        bOK.Enabled = True
    End Sub

    Private Sub bDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDelete.Click

        Dim idx As Integer

        Dim itemName As String

        For Each item As ListViewItem In ListB.Items
            If (item.Selected = True) Then
                itemName = item.Text
                idx = item.Index
            End If
        Next

        ' Same selection rule as bEdit_Click: the last selected row is taken, and with none
        ' selected a message is shown.
        If itemName = vbNullString Then
            MsgBox("Please select a item to delete", MsgBoxStyle.Information, "Delete log")
        Else
            If MsgBox("Are you sure you want to delete log " + itemName + " ?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Delete log") = MsgBoxResult.Yes Then

                ' Only the row is removed here. Its file is deleted when bOK_Click rewrites the
                ' folder.
                ListB.Items.RemoveAt(idx)

                bOK.Enabled = True
            End If
        End If
    End Sub

    Private Sub ListB_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListB.MouseDoubleClick
        bEdit_Click(sender, e)
    End Sub


    Private Sub ListB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged

    End Sub


    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help starts only if Help.exe is found under fMain.currPath. F1 reaches this through the
        ' KeyDown handler.
        If My.Computer.FileSystem.FileExists(fMain.currPath + "\Help Desk\Help.exe") = True Then
            Shell(fMain.currPath + "\Help Desk\Help.exe /Schedule", AppWinStyle.NormalFocus)
        End If

    End Sub


End Class
