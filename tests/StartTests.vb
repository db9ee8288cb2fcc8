''' <summary>
''' Launches the built program under mono and passes only if it is still running after five seconds,
''' reporting its error output otherwise.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStaysOpenWithItsWindow()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SliderMaze.exe")
        Using app = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Dim ended = app.WaitForExit(5000)
            If Not ended Then app.Kill()
            Assert.False(ended, app.StandardError.ReadToEnd())
        End Using
    End Sub

End Class
