''' <summary>
''' Shows a message with four actions: close the form, write "0" to the Tasks/1 file under the
''' configured path, permanently delete the file whose path is in the message label's Tag, or start
''' the help program. The form is dragged by its surface or its label: mouse-down stores the grab
''' point in the X and Y controls and disables sys as a drag-in-progress flag, and mouse-up moves
''' the form by the offset and re-enables sys.
''' </summary>
Public Class fScheduleAsk
    Private Sub fScheduleAsk_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 reuses the help button's handler.
        If e.KeyCode = Keys.F1 Then bHelp_Click(sender, e)
    End Sub
    Private Sub fScheduleAsk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ico As New Icon(My.Resources.remove, 3, 3)
        Me.bDelete.Image = ico.ToBitmap
        Dim ico2 As New Icon(My.Resources.Help, 16, 16)
        Me.bHelp.Image = ico2.ToBitmap
    End Sub

    Private Sub fScheduleAsk_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The grab point is kept as text, and mouse-up converts it back to numbers implicitly.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub
    Private Sub fScheduleAsk_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Only a release that follows a press here moves the form. For example, grabbing at (10,5)
        ' and releasing at (40,25) moves the form 30 right and 20 down.
        If Not sys.Enabled Then
            Me.Cursor = Cursors.Arrow
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub lMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lMessage.Click

    End Sub
    Private Sub lMessage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lMessage.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub
    Private Sub lMessage_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lMessage.MouseUp
        If Not sys.Enabled Then
            Me.Cursor = Cursors.Arrow
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub bRemLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bRemLater.Click
        Me.Close()
    End Sub
    Private Sub BLeaveT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BLeaveT.Click
        My.Computer.FileSystem.WriteAllText(My.Settings.Path + "/Tasks/1", "0", False)
        Me.Close()
    End Sub
    Private Sub bDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDelete.Click
        Try
            ' Any failure, such as a missing file or an empty Tag, is ignored so the form still
            ' closes.
            My.Computer.FileSystem.DeleteFile(lMessage.Tag.ToString, FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub
    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help starts only if the program exists, and it gets the /Schedule argument.
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then Shell(fMain.currPath & "\Help Desk\Help.exe /Schedule", AppWinStyle.NormalFocus)
    End Sub
End Class
