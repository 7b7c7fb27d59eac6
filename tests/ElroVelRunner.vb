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

''' <summary>Alarm files as fAlarm.bSave_Click writes them, for tests that need alarms.</summary>
Friend Module AlarmFiles
    Friend Function WriteAlarm(folder As String, name As String, enabled As Boolean, time As Date, everyDay As Boolean, sound As Integer, Optional description As String = "") As String
        Dim file = Path.Combine(folder, "Alarms", name & ".sta")
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllLines(file, {If(enabled, "1", "0"), CStr(time.Hour), CStr(time.Minute), CStr(time.Second), If(everyDay, "1", "0"), CStr(sound), "/no/such/sound.wav", name, description})
        Return file
    End Function
End Module
