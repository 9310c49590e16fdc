''' <summary>
''' Launches the built program under mono and passes only if it is still running after five seconds,
''' then kills it so no process outlives the test.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ProgramStartsAndStaysOpen()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Wochentagberechnen.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Assert.False(program.WaitForExit(5000), "the program ended at start")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
