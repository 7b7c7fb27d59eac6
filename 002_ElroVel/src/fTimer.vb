''' <summary>
''' A countdown timer form. The user sets hours, minutes and seconds in numeric controls and picks
''' an alarm sound, and each tick of tmrMain counts those same controls down and mirrors them into
''' lTime. The numeric controls hold the running state, so pausing or stopping keeps the remaining
''' time. At zero the timer turns itself off, the form reappears and the chosen sound loops until
''' stopped. Sound index 5 means a user-chosen file in tSPath; any other index plays a .ssn file
''' from the Sounds folder beside the executable.
''' </summary>
Public Class fTimer
    ''' <summary>
    ''' Folder of the running executable; the built-in sounds are found relative to it.
    ''' </summary>
    Private currpath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
#Region "Form SetUpCode"
    Private Sub cmbSound_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSound.SelectedIndexChanged
        ' Index 5 is the custom-file choice, and only then can the path box and browse button be
        ' used.
        If cmbSound.SelectedIndex = 5 Then
            tSPath.Enabled = True
            bSChange.Enabled = True
            If My.Computer.FileSystem.FileExists(tSPath.Text) = False Then
                ' If the file is missing, the browse handler runs. If the user cancels there, it
                ' resets the index to 0, which fires this handler again.
                bSChange_Click(sender, e)
            Else
                If chkPre.Checked = True Then
                    My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.Background)
                End If
            End If
        Else
            tSPath.Enabled = False
            bSChange.Enabled = False
            If chkPre.Checked = True Then
                ' The item text names the file; an item T plays currpath\Sounds\T.ssn.
                My.Computer.Audio.Play(currpath + "\Sounds\" + cmbSound.SelectedItem + ".ssn", AudioPlayMode.Background)
            End If
        End If
    End Sub
    Private Sub bSChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSChange.Click
        ' The path changes only on OK, so after a cancel the old path is still the one tested
        ' below.
        If OpenD.ShowDialog = Windows.Forms.DialogResult.OK Then _
        tSPath.Text = OpenD.FileName
        If My.Computer.FileSystem.FileExists(tSPath.Text) = False Then
            ' Falls back to the first built-in sound when no usable file exists.
            cmbSound.SelectedIndex = 0
        Else
            If chkPre.Checked = True Then
                My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.Background)
            End If
        End If
    End Sub


    Private Sub fTimer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fTimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Icon = My.Resources.TimerIcon()
        ' Restores saved values. Setting the sound index fires its change handler, so a saved
        ' index of 5 with a missing file opens the file dialog during load.
        nmHH.Value = STimer.Default.HH
        nmMM.Value = STimer.Default.MM
        nmSS.Value = STimer.Default.SS
        tSPath.Text = STimer.Default.TimerSPath
        cmbSound.SelectedIndex = STimer.Default.TimerSound
        chkPre.Checked = True
        TrayIcon.Icon = Icon
        Dim hICO As New Icon(My.Resources.Help, 16, 16)
        bHelp.Image = hICO.ToBitmap
    End Sub
#End Region

#Region "Form Moving"
    Private Sub fTimer_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' sys being disabled doubles as the flag that a drag is in progress.
        sys.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub

    Private Sub fTimer_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Cursor = Cursors.Arrow
            ' Moves the form by the offset between press and release; pressing at (10,10) and
            ' releasing at (40,25) moves it 30 right and 15 down.
            Left = Left + (e.Location.X - X.Text)
            Top = Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If

    End Sub
#End Region

#Region "Timer Setup"
    Private Sub chkPre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPre.CheckedChanged
        If chkPre.Checked = False Then
            My.Computer.Audio.Stop()
        End If
    End Sub

    Private Sub tmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMain.Tick
        ' Zero is checked before decrementing, so the alarm starts on the tick after 00:00:00 is
        ' shown.
        If nmHH.Value = 0 And nmMM.Value = 0 And nmSS.Value = 0 Then
            tmrMain.Enabled = False
            Show()
            Focus()
            If cmbSound.SelectedIndex = 5 Then
                tSPath.Enabled = True
                bSChange.Enabled = True
                ' A missing custom file gives a silent alarm.
                If My.Computer.FileSystem.FileExists(tSPath.Text) = True Then My.Computer.Audio.Play(tSPath.Text, AudioPlayMode.BackgroundLoop)
            Else
                tSPath.Enabled = False
                bSChange.Enabled = False
                My.Computer.Audio.Play(currpath + "\Sounds\" + cmbSound.SelectedItem + ".ssn", AudioPlayMode.BackgroundLoop)
            End If
        Else
            ' With a single-line If, everything after each Else belongs to that Else, which makes
            ' this a borrow chain: 1:00:00 becomes SS 59, then MM 59, then HH 0, giving 0:59:59.
            If nmSS.Value <> 0 Then nmSS.Value = nmSS.Value - 1 Else nmSS.Value = 59 : If nmMM.Value <> 0 Then nmMM.Value = nmMM.Value - 1 Else nmMM.Value = 59 : If nmHH.Value <> 0 Then nmHH.Value = nmHH.Value - 1
        End If
        Dim TimerDisHH As String = CStr(nmHH.Value)
        ' Pads to two digits, so 5 is shown as "05".
        If nmHH.Value < 10 Then TimerDisHH = "0" + CStr(nmHH.Value)
        Dim TimerDisMM As String = CStr(nmMM.Value)
        If nmMM.Value < 10 Then TimerDisMM = "0" + CStr(nmMM.Value)
        Dim TimerDisSS As String = CStr(nmSS.Value)
        If nmSS.Value < 10 Then TimerDisSS = "0" + CStr(nmSS.Value)

        lTime.Text = TimerDisHH + ":" + TimerDisMM + ":" + TimerDisSS
    End Sub

    Private Sub bStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStart.Click
        tmrMain.Start()
        PanelTimer.BringToFront()
        bTmrCancel.Enabled = True
        bOK.Enabled = True
    End Sub

    Private Sub BPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPause.Click
        ' The caption also holds the pause state. bOK is disabled while paused because with the
        ' timer off it would close the form instead of hiding it.
        If bPause.Text = "Pause" Then
            bPause.Text = "Start"
            tmrMain.Enabled = False
            bOK.Enabled = False
        Else
            bPause.Text = "Pause"
            tmrMain.Enabled = True
            bOK.Enabled = True
        End If
    End Sub
    Private Sub bTmrCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bTmrCancel.Click
        tmrMain.Enabled = True
        PanelTimer.BringToFront()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stops the countdown and returns to editing; the remaining time stays in the numeric
        ' controls.
        tmrMain.Stop()
        PanelEdit.BringToFront()
    End Sub

#End Region

#Region "TrayIcon"
    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        My.Computer.Audio.Stop()
        ' A running timer means hide to the tray and keep counting; otherwise the form closes.
        If tmrMain.Enabled = True Then
            TrayIcon.Visible = True
            TrayIcon.ShowBalloonTip(15)
            Hide()
        Else
            TrayIcon.Visible = False
            Close()
        End If
    End Sub

    Private Sub TrayIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrayIcon.Click
        Show()
        Focus()
    End Sub

    Private Sub TrayIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrayIcon.MouseDoubleClick
        Show()
        Focus()
    End Sub
#End Region

    Private Sub bclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' Closing acts exactly like OK, so a running countdown goes to the tray.
        bOK_Click(sender, e)
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        My.Computer.Audio.Stop()
        Close()
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help opens on its timer section, and only if the help program exists.
        If My.Computer.FileSystem.FileExists(fMain.currPath + "\Help Desk\Help.exe") = True Then
            Shell(fMain.currPath + "\Help Desk\Help.exe /Timer", AppWinStyle.NormalFocus)
        End If
    End Sub

End Class
