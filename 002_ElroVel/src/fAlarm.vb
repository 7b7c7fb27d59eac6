''' <summary>
''' Manages alarms kept as ".sta" text files in the Alarms folder under My.Settings.Path: it lists
''' them, optionally filtered by their enabled flag, loads one into the grAlarm editor, and writes
''' it back or deletes it. Each file holds nine lines in a fixed order: enabled flag, hour, minute,
''' second, repeat flag, sound index, custom sound path, name and description.
''' ListB_SelectedIndexChanged and bSave_Click must keep that order in step. tfilename holds the
''' path of the loaded alarm, or is empty for a new one, and this decides whether Save overwrites a
''' file or creates one. Closing the form stops any preview sound and calls fMain.bGetAlarms_Click.
''' </summary>
Public Class fAlarm
    ''' <summary>
    ''' Folder of the running executable; the built-in sounds are looked up under its "Sounds"
    ''' subfolder.
    ''' </summary>
    Dim currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
    Private Sub fAlarm_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Audio.Stop()
        ' Runs fMain's handler with this form's sender and event arguments after the preview sound
        ' is stopped.
        fMain.bGetAlarms_Click(sender, e)
    End Sub

    Private Sub fAlarm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then bHelp_Click(sender, e)
    End Sub
  
    Private Sub fAlarm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Alarm
        ' Creating the folder first lets the listing below run on a first start, since GetFiles
        ' throws on a missing directory; an existing folder is left as it is.
        My.Computer.FileSystem.CreateDirectory(My.Settings.Path & "\Alarms")
        bAdAll_Click(sender, e)

        ' Each Icon(icon, width, height) takes the image in the resource nearest the requested
        ' size before it is turned into a button bitmap.
        Dim tAddicon As New Icon(My.Resources.add, 3, 3)
        Dim tSaveicon As New Icon(My.Resources.Save, 3, 3)
        Dim tDelicon As New Icon(My.Resources.remove, 3, 3)

        bAdd.Image = tAddicon.ToBitmap
        bSave.Image = tSaveicon.ToBitmap
        bDelete.Image = tDelicon.ToBitmap

        Dim tHelpicon As New Icon(My.Resources.Help, 16, 16)
        bHelp.Image = tHelpicon.ToBitmap
        ' Sound previews are on by default whenever the form opens.
        chkPre.Checked = True
    End Sub

    Private Sub fAlarm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Dragging the form: the press point, in form coordinates, is kept in the Text of X and Y,
        ' and sys.Enabled = False marks a drag in progress until MouseUp.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fAlarm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' The move happens only after a press on the form itself. For example, a press at (10,20)
        ' and a release at (60,25) shift the form 50 right and 5 down; the Text values are
        ' converted to numbers implicitly.
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        bclose_Click(sender, e)
    End Sub

    Private Sub bCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        bclose_Click(sender, e)
    End Sub

    Private Sub cmbSound_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSound.SelectedIndexChanged
        ' Index 5 is the custom-file entry that uses tSPath. Any other item T plays
        ' currPath\Sounds\T.ssn when previews are on.
        If cmbSound.SelectedIndex = 5 Then
            tSPath.Enabled = True
            bSChange.Enabled = True
            ' A custom entry without an existing file opens the file dialog at once, so a usable
            ' path is chosen or the selection falls back.
            If Not My.Computer.FileSystem.FileExists(tSPath.Text) Then
                bSChange_Click(sender, e)
            Else
                If chkPre.Checked Then My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.Background)
            End If
        Else
            tSPath.Enabled = False
            bSChange.Enabled = False
            If chkPre.Checked Then My.Computer.Audio.Play(currPath + "\Sounds\" + cmbSound.SelectedItem + ".ssn", AudioPlayMode.Background)
        End If
    End Sub

    Private Sub bSChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSChange.Click
        If OpenD.ShowDialog() = Windows.Forms.DialogResult.OK Then tSPath.Text = OpenD.FileName
        ' This runs whether or not the dialog was confirmed. If no file exists at the path, the
        ' sound resets to index 0, which raises SelectedIndexChanged again and previews that
        ' sound.
        If Not My.Computer.FileSystem.FileExists(tSPath.Text) Then
            cmbSound.SelectedIndex = 0
        Else
            If chkPre.Checked Then My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub bAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bAdd.Click
        pIcon.BackgroundImage = My.Resources.Disabled.ToBitmap
        bDisable.Enabled = False
        bDelete.Enabled = False
        ' The default name counts the listed items, so with 3 items shown it becomes the default
        ' name followed by " 4". It does not check that the name is unused.
        tname.Text = SAlarm.Default.AlarmName & " " & ListB.Items.Count + 1
        lAlarmName.Text = tname.Text
        lAlarMode.Text = "Alarm is turned off"
        tdes.Clear()
        If SAlarm.Default.AlarmOnce Then rbOnce.Checked = True Else rbEvery.Checked = True
        tSPath.Text = SAlarm.Default.AlarmSoundPath
        ' Setting the index raises cmbSound_SelectedIndexChanged, which may preview the sound or
        ' open the file dialog, so tSPath is filled in before it.
        cmbSound.SelectedIndex = SAlarm.Default.AlarmSound
        If cmbSound.SelectedIndex = 5 Then
            tSPath.Enabled = True
            bSChange.Enabled = True
        Else
            tSPath.Enabled = False
            bSChange.Enabled = False
        End If
        If SAlarm.Default.AlarmOnce Then rbOnce.Checked = True Else rbEvery.Checked = True
        Me.grAlarm.Visible = True
        ' An empty tfilename marks the alarm as new, so bSave_Click builds a fresh file path from
        ' the name.
        Me.tfilename.Clear()
        tname.Focus()
        tname.SelectAll()
        ListB.SelectedItem = Nothing
    End Sub

    Private Sub tname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tname.TextChanged
        lAlarmName.Text = tname.Text
    End Sub

    Private Sub bAdAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdAll.Click
        ListB.Items.Clear()

        ' Only top-level "*.sta" files are listed. The last four characters (".sta") are cut off,
        ' so "Wake.sta" shows as "Wake", and ListB_SelectedIndexChanged adds ".sta" back to find
        ' the file.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Alarms", FileIO.SearchOption.SearchTopLevelOnly, "*.sta")
            Dim tName As String = My.Computer.FileSystem.GetFileInfo(foundFile).Name
            tName = tName.Remove(tName.Length - 4, 4)
            ListB.Items.Add(tName)
        Next
    End Sub

    Private Sub AddEna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEna.Click
        ListB.Items.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Alarms", FileIO.SearchOption.SearchTopLevelOnly, "*.sta")
            ' The first character of the file is the enabled flag written by bSave_Click: "1" is
            ' on, "0" is off.
            If My.Computer.FileSystem.ReadAllText(foundFile).Chars(0) = "1" Then
                Dim tName As String = My.Computer.FileSystem.GetFileInfo(foundFile).Name
                tName = tName.Remove(tName.Length - 4, 4)
                ListB.Items.Add(tName)
            End If
        Next
    End Sub

    Private Sub AddDis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddDis.Click
        ListB.Items.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles(My.Settings.Path & "\Alarms", FileIO.SearchOption.SearchTopLevelOnly, "*.sta")
            If My.Computer.FileSystem.ReadAllText(foundFile).Chars(0) = "0" Then
                Dim tName As String = My.Computer.FileSystem.GetFileInfo(foundFile).Name
                tName = tName.Remove(tName.Length - 4, 4)
                ListB.Items.Add(tName)
            End If
        Next
    End Sub

    Private Sub MenuAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAll.Click
        bAdAll_Click(sender, e)
        ' The three menu items act as one choice. bRefresh_Click reads their Checked state to
        ' apply the same filter again later.
        MenuAll.Checked = True
        MenuDisabled.Checked = False
        MenuEnable.Checked = False
    End Sub
  
    Private Sub MenuEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEnable.Click
        AddEna_Click(sender, e)
        MenuAll.Checked = False
        MenuDisabled.Checked = False
        MenuEnable.Checked = True
    End Sub

    Private Sub MenuDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDisabled.Click
        AddDis_Click(sender, e)
        MenuAll.Checked = False
        MenuDisabled.Checked = True
        MenuEnable.Checked = False
    End Sub


    Private Sub ListB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged
        ' The file path is rebuilt from the list text, so the item must match the file's base
        ' name.
        Dim fpath As String = My.Settings.Path + "\Alarms\" + ListB.SelectedItem + ".sta"
        Dim hour, min, sec, selIndex As Integer
        Dim day, month As Long
        Dim year As Integer

        If My.Computer.FileSystem.FileExists(fpath) Then
            tfilename.Text = fpath
            Dim sr As New IO.StreamReader(fpath)
            If sr.ReadLine() = "1" Then
                pIcon.BackgroundImage = My.Resources.OK.ToBitmap
                Dim tDisableicon As New Icon(My.Resources.Disabled, 3, 3)
                bDisable.Image = tDisableicon.ToBitmap
                bDisable.Text = "Disable"
                lAlarMode.Text = "Alarm is turned on"
            Else
                pIcon.BackgroundImage = My.Resources.Disabled.ToBitmap
                Dim tDisableicon As New Icon(My.Resources.OK, 3, 3)
                bDisable.Image = tDisableicon.ToBitmap
                bDisable.Text = "Enable"
                lAlarMode.Text = "Alarm is turned off"
            End If
            bDisable.Enabled = True
            bDelete.Enabled = True
            ' Only the time of day is stored, so the picker date is set to today.
            day = Today.Day
            month = Today.Month
            year = Today.Year

            hour = sr.ReadLine()
            min = sr.ReadLine()
            sec = sr.ReadLine()
            tPicker.Value = New Date(year, month, day, hour, min, sec)
            If sr.ReadLine() = "1" Then rbEvery.Checked = True Else rbOnce.Checked = True
            ' The sound index is read before the path, but it is applied only after tSPath is set.
            ' This way the handler raised by SelectedIndexChanged checks and previews the loaded
            ' custom path, not the previous one.
            selIndex = sr.ReadLine()
            tSPath.Text = sr.ReadLine()
            cmbSound.SelectedIndex = selIndex
            If cmbSound.SelectedIndex = 5 Then
                tSPath.Enabled = True
                bSChange.Enabled = True
            Else
                tSPath.Enabled = False
                bSChange.Enabled = False
            End If
            ' Setting tname also updates lAlarmName through tname_TextChanged.
            tname.Text = sr.ReadLine()
            tdes.Text = sr.ReadLine()
            sr.Close()
            grAlarm.Visible = True
        End If
    End Sub

    Private Sub bDisable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bDisable.Click
        ' This only flips the display. The new state reaches the file only when Save writes it,
        ' based on bDisable.Text.
        If bDisable.Text = "Disable" Then
            pIcon.BackgroundImage = My.Resources.Disabled.ToBitmap
            Dim tDisableicon As New Icon(My.Resources.OK, 3, 3)
            bDisable.Image = tDisableicon.ToBitmap
            bDisable.Text = "Enable"
            lAlarMode.Text = "Alarm is turned off"
        Else
            pIcon.BackgroundImage = My.Resources.OK.ToBitmap
            Dim tDisableicon As New Icon(My.Resources.Disabled, 3, 3)
            bDisable.Image = tDisableicon.ToBitmap
            bDisable.Text = "Disable"
            lAlarMode.Text = "Alarm is turned on"
        End If
    End Sub

    Private Sub bSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bSave.Click
        Dim fpath As String
        Dim num, t As Integer
        ' An alarm loaded from the list is overwritten in place, so renaming it keeps the old file
        ' name. A new alarm's file is named after it, with "_" for each character that a file name
        ' cannot hold; the file keeps the name itself.
        If tfilename.Text = Nothing Then fpath = My.Settings.Path & "\Alarms\" & String.Join("_", tname.Text.Split(IO.Path.GetInvalidFileNameChars().Concat("\/").ToArray())) & ".sta" Else fpath = tfilename.Text

        ' StreamWriter replaces any existing file at the path, so saving a loaded alarm overwrites
        ' it.
        Dim sw As New IO.StreamWriter(fpath)
        ' bAdd_Click disables bDisable, so a new alarm is always saved as enabled (1). A loaded
        ' alarm saves 1 when the button offers "Disable", meaning it is currently on, and 0
        ' otherwise.
        If Not bDisable.Enabled Then num = 1 Else If bDisable.Text = "Disable" Then num = 1 Else num = 0
        sw.WriteLine(num)
        sw.WriteLine(tPicker.Value.Hour.ToString())
        sw.WriteLine(tPicker.Value.Minute.ToString())
        sw.WriteLine(tPicker.Value.Second.ToString())
        If rbEvery.Checked Then t = 1 Else t = 0
        sw.WriteLine(t)
        sw.WriteLine(cmbSound.SelectedIndex)
        sw.WriteLine(tSPath.Text)
        sw.WriteLine(tname.Text)
        sw.WriteLine(tdes.Text)
        My.Computer.Audio.Stop()
        sw.Close()
        grAlarm.Visible = False
        ' The list is rebuilt with the current filter, so a new file appears, or is hidden if the
        ' filter excludes it.
        bRefresh_Click(sender, e)
    End Sub

    Private Sub bRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRefresh.Click
        ' With neither All nor Enabled checked, the disabled-only filter is used.
        If MenuAll.Checked() Then
            bAdAll_Click(sender, e)
        Else
            If MenuEnable.Checked Then
                AddEna_Click(sender, e)
            Else
                AddDis_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub bDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bDelete.Click
        ' Deletes the file of the alarm loaded by the list selection; bDelete is enabled only
        ' after such a load.
        My.Computer.FileSystem.DeleteFile(tfilename.Text)
        grAlarm.Visible = False
        bRefresh_Click(sender, e)
    End Sub

    Private Sub bCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        ' Hides the editor without writing anything, so unsaved edits and toggles are discarded.
        My.Computer.Audio.Stop()
        grAlarm.Visible = False
    End Sub

    Private Sub chkPre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPre.CheckedChanged
        ' Unchecking stops a preview that is still playing; checking it plays nothing until the
        ' next sound change.
        If Me.chkPre.Checked = False Then My.Computer.Audio.Stop()
    End Sub

    Private Sub bHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help opens only when the helper program exists next to the main program, and it is
        ' started with the "/Alarm" argument.
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then
            Shell(fMain.currPath & "\Help Desk\Help.exe /Alarm", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
