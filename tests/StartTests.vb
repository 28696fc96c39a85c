''' <summary>
''' Runs the built program under mono in its own process; the test passes only if the program is
''' still running after eight seconds, and otherwise reports its error output.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsAndStaysUp()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AlveVel.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(info)
            Dim exited = program.WaitForExit(8000)
            If Not exited Then program.Kill()
            Assert.False(exited, program.StandardError.ReadToEnd())
        End Using
    End Sub

End Class
