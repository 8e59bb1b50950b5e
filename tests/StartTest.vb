''' <summary>
''' Starts the built App.exe under mono. The test fails with the program's error output if it exits
''' within five seconds.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim app = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe")
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & app & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        If program.WaitForExit(5000) Then Assert.Fail(program.StandardError.ReadToEnd())
        ' The program is still running here, so it is killed.
        program.Kill()
    End Sub
End Class
