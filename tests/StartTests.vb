''' <summary>
''' Launches TelaBox.exe under mono and passes only if it is still running five seconds later.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndKeepsRunning()
        Dim program As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TelaBox.exe")
        Using started As Process = Process.Start(New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns True only on an early exit, which fails the test with the
                ' exit code.
                Assert.False(started.WaitForExit(5000), "TelaBox.exe ended with exit code " & If(started.HasExited, started.ExitCode, 0))
            Finally
                If Not started.HasExited Then started.Kill()
            End Try
        End Using
    End Sub
End Class
