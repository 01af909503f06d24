Module Helpers
    ''' <summary>Runs the message loop, and so the forms' timers, for ms milliseconds.</summary>
    Sub Pump(ByVal ms As Integer)
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Writes an executable script at folder/name that appends name and its arguments to folder/log.</summary>
    Sub Recorder(ByVal folder As String, ByVal name As String)
        Dim script = Path.Combine(folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo """ & name & " $*"" >> """ & Path.Combine(folder, "log") & """" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
    End Sub

    ''' <summary>Puts a recording IEXPLORE.EXE first on PATH.</summary>
    Sub BrowserOnPath(ByVal folder As String)
        Recorder(folder, "IEXPLORE.EXE")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>Waits up to 10 s for count lines in folder/log, a moment more for stragglers, and returns them sorted.</summary>
    Function Recorded(ByVal folder As String, ByVal count As Integer) As String()
        Dim log = Path.Combine(folder, "log")
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < 10000 AndAlso (Not File.Exists(log) OrElse File.ReadAllLines(log).Length < count)
            Threading.Thread.Sleep(50)
        End While
        Threading.Thread.Sleep(300)
        Dim lines = If(File.Exists(log), File.ReadAllLines(log), New String() {})
        Array.Sort(lines, StringComparer.Ordinal)
        Return lines
    End Function
End Module
