Imports System.Configuration
Imports ElroVel

''' <summary>Starts ElroVel through its own application object, on settings and data a test sets.</summary>
Friend Module ElroVelRunner
    ''' <summary>What a first start finds: no user.config of this runner, and no setting read yet.</summary>
    Friend Sub DefaultSettings()
        Dim local = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        If Directory.Exists(local) Then
            For Each folder In Directory.GetDirectories(local, Path.GetFileName(Reflection.Assembly.GetEntryAssembly().Location) & "_*", SearchOption.AllDirectories)
                Directory.Delete(folder, True)
            Next
        End If
        For Each settings As ApplicationSettingsBase In {ElroVel.My.Settings, SClock.Default, SAlarm.Default, SCalendar.Default, SSchedule.Default, STimer.Default}
            settings.Reload()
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

    ''' <summary>Runs ElroVel.exe's start, then check once fMain_Load has shown or hidden the clock.</summary>
    Friend Sub RunElroVel(check As Action(Of fMain))
        RunApp(ElroVel.My.Application, {},
               Function() Shown(Of fMain)() IsNot Nothing AndAlso (ElroVel.My.Forms.fMain.PanelBack.Visible OrElse ElroVel.My.Forms.fMain.tClockHider.Enabled),
               Sub() check(ElroVel.My.Forms.fMain))
    End Sub

    ''' <summary>The Help.exe process that Shell started, with its command line, waiting up to 5 s.</summary>
    Friend Function HelpProcess() As Tuple(Of Process, String)
        For i = 1 To 50
            For Each p In Process.GetProcesses()
                Dim line As String = Nothing
                Try
                    line = File.ReadAllText("/proc/" & p.Id & "/cmdline").Replace(ChrW(0), " ")
                Catch ex As IOException
                End Try
                If line IsNot Nothing AndAlso line.Contains("Help.exe") Then Return Tuple.Create(p, line)
            Next
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function
End Module

''' <summary>Alarm files as fAlarm.bSave_Click writes them, for tests that need alarms.</summary>
Friend Module AlarmFiles
    ''' <summary>A sound file that exists, for the "Custom..." sound.</summary>
    Friend Function CustomSound() As String
        Return Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Sounds", "Ring.ssn")
    End Function

    Friend Function WriteAlarm(folder As String, name As String, enabled As Boolean, time As Date, everyDay As Boolean, sound As Integer, Optional description As String = "") As String
        Dim file = Path.Combine(folder, "Alarms", name & ".sta")
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllLines(file, {If(enabled, "1", "0"), CStr(time.Hour), CStr(time.Minute), CStr(time.Second), If(everyDay, "1", "0"), CStr(sound), "/no/such/sound.wav", name, description})
        Return file
    End Function
End Module

''' <summary>Task files as fScheduleTasks.bOK_Click writes them: title, day, month, year, description.</summary>
Friend Module TaskFiles
    Friend Function WriteTask(folder As String, day As Date, title As String, Optional description As String = "") As String
        Dim file = Path.Combine(folder, "Tasks", day.ToString("yyyyMMdd") & ".sts")
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllLines(file, {title, day.ToString("dd"), day.ToString("MM"), day.ToString("yyyy"), description})
        Return file
    End Function

    Friend Function TaskFileNames(folder As String) As String()
        Return Directory.GetFiles(Path.Combine(folder, "Tasks")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray()
    End Function
End Module
