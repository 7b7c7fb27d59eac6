Imports System.Configuration
Imports ElroVel

''' <summary>Starts ElroVel through its own application object, on settings and data a test sets.</summary>
Friend Module ElroVelRunner
    ''' <summary>Every settings class back at its defaults: what a first start finds.</summary>
    Friend Sub DefaultSettings()
        For Each settings As ApplicationSettingsBase In {ElroVel.My.Settings, SClock.Default, SAlarm.Default, SCalendar.Default, SSchedule.Default, STimer.Default}
            settings.Reset()
        Next
    End Sub

    ''' <summary>Default settings past the first start, on a new data folder, without the start windows.</summary>
    Friend Function NewDataFolder() As String
        DefaultSettings()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ElroVel.My.Settings.First = False
        ElroVel.My.Settings.Path = folder
        ElroVel.My.Settings.GetStart = False
        ElroVel.My.Settings.WhatsNew = False
        ElroVel.My.Settings.Save()
        Return folder
    End Function

    ''' <summary>Runs ElroVel.exe's start, then check once the clock bar is up after the splash.</summary>
    Friend Sub RunElroVel(check As Action(Of fMain))
        RunApp(ElroVel.My.Application, {},
               Function() ElroVel.My.Forms.fMain.Visible AndAlso Not Application.OpenForms.OfType(Of Splash).Any(),
               Sub() check(ElroVel.My.Forms.fMain))
    End Sub
End Module
