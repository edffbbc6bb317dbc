Imports System.Diagnostics
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndStaysUp()
        Dim exe = GetType(Options).Assembly.Location
        Dim info As New ProcessStartInfo("mono", """" & exe & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program = Process.Start(info)
            Dim errors = program.StandardError.ReadToEndAsync()
            Dim exited = program.WaitForExit(5000)
            If Not exited Then Process.GetProcessById(program.Id).Kill()
            program.WaitForExit()
            Assert.False(exited, "the program ended before its window was up: " & errors.Result)
            Assert.DoesNotContain("Exception", errors.Result)
        End Using
    End Sub
End Class
