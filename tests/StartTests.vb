''' <summary>
''' Starts the built program under mono as a separate process and waits, through xdotool's window
''' search, for both windows to appear, then kills it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheKeyboardAndTheChordFinder()
        Dim start As New ProcessStartInfo("mono", "Chords.exe") With {.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory, .UseShellExecute = False}
        ' MONO_IOMAP=all lets Mono accept backslashes and case mismatches in file paths.
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Using program As Process = Process.Start(start)
            Try
                Assert.True(WindowOpens("^Chords!$"))
                Assert.True(WindowOpens("^Chord Finder$"))
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    Private Shared Function WindowOpens(ByVal title As String) As Boolean
        ' Polls 60 times at 500 ms, about 30 seconds, and any printed window id means a title
        ' matched.
        For tries As Integer = 1 To 60
            Using search As Process = Process.Start(New ProcessStartInfo("xdotool", "search --name """ & title & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim found As String = search.StandardOutput.ReadToEnd()
                search.WaitForExit()
                If found.Trim() <> "" Then Return True
            End Using
            Threading.Thread.Sleep(500)
        Next
        Return False
    End Function
End Class
