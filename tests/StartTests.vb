''' <summary>
''' Starts the built executable under mono and passes only if the program is still running after
''' five seconds, at which point it is killed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        ' Started as the README starts it: the built program under Mono.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Buchstabiertafel.exe")
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(info)
            Dim exited = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            ' If the program exited early, its redirected standard error becomes the failure
            ' message.
            Assert.False(exited, program.StandardError.ReadToEnd())
        End Using
    End Sub

End Class
