''' <summary>
''' Runs the built DrataZa.exe under Mono as a user does: the startup window shows, and Alt+F4 ends the program.
''' Needs an X display with a window manager (openbox) and xdotool.
''' </summary>
Public Class StartupTests
    Private Shared ReadOnly Program As String = Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "src", "bin", "Debug", "net48", "DrataZa.exe")

    <Fact>
    Public Sub StartShowsTheWindowAndAltF4EndsTheProgram()
        Using running = Process.Start("mono", """" & Program & """")
            Try
                Dim window = Xdotool("search --sync --onlyvisible --name .").Split(ChrW(10))(0)
                Assert.Contains("Geometry: 615x199", Xdotool("getwindowgeometry " & window))
                Xdotool("windowactivate --sync " & window)
                Xdotool("key alt+F4")
                Assert.True(running.WaitForExit(30000), "the program did not end after Alt+F4")
                Assert.Equal(0, running.ExitCode)
            Finally
                If Not running.HasExited Then running.Kill()
            End Try
        End Using
    End Sub

    Private Shared Function Xdotool(arguments As String) As String
        Using tool = Process.Start(New ProcessStartInfo("timeout", "30 xdotool " & arguments) With {.RedirectStandardOutput = True})
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Assert.True(tool.ExitCode = 0, "xdotool " & arguments & " failed")
            Return output
        End Using
    End Function
End Class
