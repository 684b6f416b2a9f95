' The program started as a user starts it: under Mono, on the display the tests run on.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Parallelization is turned off for the assembly, so this test never runs while the service
''' collection's tests run.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsAndKeepsForm1Open()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' Startup gets a fixed five seconds, and a slower start fails the checks below.
                Threading.Thread.Sleep(5000)
                Assert.False(program.HasExited, "the program ended at start")
                ' xwininfo exits with 0 only when it finds a window with this name.
                Using look = Process.Start(New ProcessStartInfo("xwininfo", "-name Form1") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                    look.WaitForExit()
                    Assert.Equal(0, look.ExitCode)
                End Using
            Finally
                ' The started program is killed in Finally, so it does not outlive a failed
                ' assertion.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

End Class
