' Stand-in for a fault of Mono's ApplicationSettingsBase.Save: Mono writes every setting that
' still holds its default value, or that nothing has read yet, as an empty value, and the next
' start reads that back as Color.Empty, an empty path or nothing. Each settings class here reads
' every setting and gives the defaults their value once more before Save writes them, so what is
' written is what the program holds.
Imports System.ComponentModel
Imports System.Configuration

Friend Module SettingsSave
    Friend Sub KeepDefaults(settings As ApplicationSettingsBase)
        For Each setting As SettingsProperty In settings.Properties
            Dim current As Object = settings(setting.Name)
            Dim value As SettingsPropertyValue = settings.PropertyValues(setting.Name)
            If value.UsingDefaultValue Then value.PropertyValue = current
        Next
    End Sub
End Module

Partial Class SAlarm
    Protected Overrides Sub OnSettingsSaving(sender As Object, e As CancelEventArgs)
        KeepDefaults(Me)
        MyBase.OnSettingsSaving(sender, e)
    End Sub
End Class

Partial Class SCalendar
    Protected Overrides Sub OnSettingsSaving(sender As Object, e As CancelEventArgs)
        KeepDefaults(Me)
        MyBase.OnSettingsSaving(sender, e)
    End Sub
End Class

Partial Class SClock
    Protected Overrides Sub OnSettingsSaving(sender As Object, e As CancelEventArgs)
        KeepDefaults(Me)
        MyBase.OnSettingsSaving(sender, e)
    End Sub
End Class

Partial Class SSchedule
    Protected Overrides Sub OnSettingsSaving(sender As Object, e As CancelEventArgs)
        KeepDefaults(Me)
        MyBase.OnSettingsSaving(sender, e)
    End Sub
End Class

Partial Class STimer
    Protected Overrides Sub OnSettingsSaving(sender As Object, e As CancelEventArgs)
        KeepDefaults(Me)
        MyBase.OnSettingsSaving(sender, e)
    End Sub
End Class

Namespace My
    Partial Friend NotInheritable Class MySettings
        Protected Overrides Sub OnSettingsSaving(sender As Object, e As CancelEventArgs)
            KeepDefaults(Me)
            MyBase.OnSettingsSaving(sender, e)
        End Sub
    End Class
End Namespace
