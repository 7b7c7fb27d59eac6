Public Class fGetStart

    ''' <summary>
    ''' The hidden box on fMain into which fMain_Load writes this window's left edge when both
    ''' start windows show, so that they stand side by side.
    ''' </summary>
    Protected Overridable Function LeftBox() As TextBox
        Return fMain.tGet
    End Function

    Private Sub fGetStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a left edge from fMain the window is centred.
        Me.Top = My.Computer.Screen.WorkingArea.Height / 2 - Me.Height / 2
        If LeftBox().Text <> Nothing Then
            Me.Left = LeftBox().Text
        Else
            Me.Left = My.Computer.Screen.WorkingArea.Width / 2 - Me.Width / 2
        End If
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        Me.Close()
    End Sub
End Class
