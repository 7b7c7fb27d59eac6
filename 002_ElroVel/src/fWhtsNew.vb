Public Class fWhtsNew

    Private Sub fWhtsNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' fMain writes the left edge into Twht when both start windows show, so they stand side
        ' by side; otherwise the window is centred.
        Me.Top = My.Computer.Screen.WorkingArea.Height / 2 - Me.Height / 2
        If fMain.Twht.Text <> Nothing Then
            Me.Left = fMain.Twht.Text
        Else
            Me.Left = My.Computer.Screen.WorkingArea.Width / 2 - Me.Width / 2
        End If
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        Me.Close()
    End Sub
End Class
