Imports System.IO

Public Class StartTests

    Private Shared Function VisibleForm1Windows() As Integer
        Dim info As New ProcessStartInfo("xdotool", "search --onlyvisible --name ^Form1$") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using x = Process.Start(info)
            Dim found = x.StandardOutput.ReadToEnd()
            x.WaitForExit()
            Return found.Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

    <Fact>
    Public Sub TheProgramStartsWithTheSettingsWindow()
        Dim before = VisibleForm1Windows()
        Dim program = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NorteVex.exe")
        Using p = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False})
            Try
                Threading.Thread.Sleep(5000)
                Assert.False(p.HasExited)
                Assert.Equal(before + 1, VisibleForm1Windows())
            Finally
                p.Kill()
            End Try
        End Using
    End Sub
End Class
