''' <summary>The getting-started window with the parts the program has as its text.</summary>
Public Class fWhtsNew
    Inherits fGetStart

    Public Sub New()
        lTitle.Text = "What is new"
        lText.Text = "ElroVel has:" & vbCrLf & vbCrLf & "- a clock bar that you can move, colour and hide" & vbCrLf & _
            "- alarms that ring once or every day" & vbCrLf & "- a countdown timer" & vbCrLf & _
            "- schedule tasks with reminders" & vbCrLf & "- a desktop calendar" & vbCrLf & "- settings for every part"
    End Sub

    Protected Overrides Function LeftBox() As TextBox
        Return fMain.Twht
    End Function
End Class
