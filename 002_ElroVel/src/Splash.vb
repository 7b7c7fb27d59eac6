''' <summary>
''' Places itself against the SClock form when loaded, then closes itself when tmrClose first ticks.
''' </summary>
Public Class Splash

#Region "Load"

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Top = SClock.Default.Top
        ' Centres this form within a span as wide as fMain, measured from SClock's left edge.
        Me.Left = SClock.Default.Left + fMain.Width / 2 - Me.Width / 2

    End Sub

#End Region

#Region "Tick"

    Private Sub tmrClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClose.Tick

        Me.Close()

    End Sub

#End Region

End Class
