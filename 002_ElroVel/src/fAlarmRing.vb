''' <summary>
''' Shows the ringing-alarm window for the alarm file whose path is in tfilename. On load it applies
''' the full-screen setting and calls bRing_Click, which reads the file, loops a sound, fills the
''' labels and may rewrite the file's first character. Closing stops the sound and calls
''' fMain.bGetAlarms_Click. Dragging the form works as a pair: MouseDown saves the press point in X
''' and Y and disables sys, and MouseUp moves the form by the offset.
''' </summary>
Public Class fAlarmRing
    Private currpath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)

    Private Sub fAlarmRing_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Computer.Audio.Stop()
        fMain.bGetAlarms_Click(sender, e)
    End Sub

    Private Sub fAlarmRing_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 only acts when the help program exists; TopMost is cleared so the help window is not
        ' hidden behind this one.
        If e.KeyCode = Keys.F1 AndAlso My.Computer.FileSystem.FileExists(fMain.currPath + "\Help Desk\Help.exe") Then
            Me.TopMost = False
            Shell(fMain.currPath + "\Help Desk\Help.exe" + " /ALRing", AppWinStyle.NormalFocus, False, -1)
        End If
    End Sub

    Private Sub fAlarmRing_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If SAlarm.Default.FullScreen = True Then
            Me.WindowState = FormWindowState.Maximized
        End If

        picAlarm.BackgroundImage = My.Resources.Alarm.ToBitmap
        bOK.Image = (New Icon(My.Resources.OK, 3, 3)).ToBitmap
        Me.Icon = My.Resources.Alarm
        bRing_Click(sender, e)
    End Sub

    Private Sub fAlarmRing_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Me.X.Text = e.Location.X
        Me.Y.Text = e.Location.Y
        Me.sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fAlarmRing_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If Not Me.sys.Enabled Then
            Me.Cursor = Cursors.Arrow
            ' A press at X=40 and release at X=65 moves the form 25 pixels right; the saved Text
            ' is converted back to a number here.
            Me.Left = Me.Left + (e.Location.X - Me.X.Text)
            Me.Top = Me.Top + (e.Location.Y - Me.Y.Text)
            Me.sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        bclose_Click(sender, e)
    End Sub

    Private Sub bSilent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSilent.Click
        ' Only the sound stops; bRing can still restart it.
        My.Computer.Audio.Stop()
        bSilent.Enabled = False
    End Sub

    Private Sub bRing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRing.Click
        Dim deactivate As Boolean = False
        ' Line five of the file is a flag, line six a sound index, line seven a custom sound path,
        ' and lines eight and nine the name and description. CInt throws if line six is not
        ' numeric.
        Dim sr As New System.IO.StreamReader(tfilename.Text)

        sr.ReadLine()
        sr.ReadLine()
        sr.ReadLine()
        sr.ReadLine()
        If sr.ReadLine = "0" Then deactivate = True
        Dim alarmsound As Integer = CInt(sr.ReadLine())
        Dim soundPath As String = sr.ReadLine()

        ' Indexes 0 to 4 pick a bundled sound; any other index uses the custom path, falling back
        ' to Ring when that file is missing.
        If alarmsound = 0 Then
            My.Computer.Audio.Play(currpath + "\Sounds\Ring.ssn", AudioPlayMode.BackgroundLoop)
        ElseIf alarmsound = 1 Then
            My.Computer.Audio.Play(currpath + "\Sounds\Church.ssn", AudioPlayMode.BackgroundLoop)
        ElseIf alarmsound = 2 Then
            My.Computer.Audio.Play(currpath + "\Sounds\Jungle.ssn", AudioPlayMode.BackgroundLoop)
        ElseIf alarmsound = 3 Then
            My.Computer.Audio.Play(currpath + "\Sounds\Whistle.ssn", AudioPlayMode.BackgroundLoop)
        ElseIf alarmsound = 4 Then
            My.Computer.Audio.Play(currpath + "\Sounds\Silent.ssn", AudioPlayMode.BackgroundLoop)
        Else
            If My.Computer.FileSystem.FileExists(soundPath) Then
                My.Computer.Audio.Play(soundPath, AudioPlayMode.BackgroundLoop)
            Else
                My.Computer.Audio.Play(currpath + "\Sounds\Ring.ssn", AudioPlayMode.BackgroundLoop)
            End If
        End If

        lAlarmName.Text = sr.ReadLine()
        lAlarmDes.Text = sr.ReadLine()
        sr.Close()

        Me.lTime.Text = "Time: " + CStr(TimeOfDay)
        ' When the flag line was "0", the first character of the file is replaced with "0", so
        ' "1abc" becomes "0abc".
        If deactivate Then
            Dim s As String = My.Computer.FileSystem.ReadAllText(tfilename.Text)
            s = s.Remove(0, 1)
            s = "0" + s
            My.Computer.FileSystem.WriteAllText(tfilename.Text, s, False)
        End If
    End Sub

    Private Sub bNewAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bNewAlarm.Click
        fAlarm.Show()
        ' Closing runs FormClosing, which stops the looping sound.
        Me.Close()
    End Sub
End Class
