Imports System.IO

Public Class StartTests

    Private Shared Function VisibleForm1Windows() As Integer
        ' xdotool prints one id per line for each visible window titled exactly Form1.
        Dim info As New ProcessStartInfo("xdotool", "search --onlyvisible --name ^Form1$") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using x = Process.Start(info)
            Dim found = x.StandardOutput.ReadToEnd()
            x.WaitForExit()
            Return found.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

    <Fact>
    Public Sub TheProgramStartsWithTheSettingsWindow()
        ' The baseline is subtracted so that Form1 windows already open, such as from other tests,
        ' are not counted.
        Dim before = VisibleForm1Windows()
        Dim program = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NorteVex.exe")
        Using p = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False})
            Try
                Dim shown = 0
                ' Polls every 500 ms, at most 40 times, so about 20 seconds.
                For tries = 1 To 40
                    Threading.Thread.Sleep(500)
                    shown = VisibleForm1Windows() - before
                    If shown > 0 Then Exit For
                Next
                Assert.Equal(1, shown)
                ' Waits another second so that a program which shows its window and then exits
                ' still fails.
                Threading.Thread.Sleep(1000)
                Assert.False(p.HasExited)
            Finally
                ' Kill is in Finally so the program does not outlive the test even when an
                ' assertion fails.
                p.Kill()
            End Try
        End Using
    End Sub
End Class
