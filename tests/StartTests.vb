Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VentsimSafety.exe")
        ' The program runs under mono, and its path is quoted so a folder name with spaces still
        ' arrives as one argument.
        Using program = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' WaitForExit returns True only if the process ended within five seconds, so a
                ' program still running passes.
                Assert.False(program.WaitForExit(5000), "the program ended at its start")
            Finally
                ' The process is killed so it does not outlive the test.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
