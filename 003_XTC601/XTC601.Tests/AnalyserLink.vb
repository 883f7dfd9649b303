''' <summary>
''' A serial link of the tests' own, wired as start.sh wires the program's: socat makes a pair of
''' pseudo-terminals, the analyser stand-in serves one end and Port is the program's end.
''' </summary>
Public Class AnalyserLink
    Implements IDisposable

    Public ReadOnly Port As String = IO.Path.Combine(IO.Path.GetTempPath(), "xtc601-link-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Socat As Process
    Private Analyser As Process

    Public Sub New()
        Socat = Process.Start("socat", "pty,raw,echo=0,link=" & Port & " pty,raw,echo=0,link=" & Port & "-analyser")
        Dim Clock As Stopwatch = Stopwatch.StartNew()
        Do Until IO.File.Exists(Port & "-analyser") OrElse Clock.ElapsedMilliseconds > 5000
            Threading.Thread.Sleep(20)
        Loop
        StartAnalyser()
    End Sub

    ''' <summary>
    ''' The stand-in starts in its factory state, at address 1.
    ''' </summary>
    Public Sub StartAnalyser()
        Dim Folder As String = IO.Path.GetDirectoryName(GetType(AnalyserLink).Assembly.Location)
        Dim Exe As String = IO.Path.GetFullPath(IO.Path.Combine(Folder, "../../../../../stubs/XTC601Analyser/bin/Debug/net48/XTC601Analyser.exe"))
        Analyser = Process.Start(New ProcessStartInfo("mono", """" & Exe & """ " & Port & "-analyser") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Analyser.BeginOutputReadLine()
    End Sub

    Public Sub StopAnalyser()
        If Analyser.HasExited Then Exit Sub
        Analyser.Kill()
        Analyser.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopAnalyser()
        Socat.Kill()
        Socat.WaitForExit()
        IO.File.Delete(Port)
        IO.File.Delete(Port & "-analyser")
    End Sub
End Class
