Public Class StartTests

    ' Starts the built program with mono, as a user does (from where it was built, not from the
    ' runner's shadow copy), and waits for a new main window on the X display.
    <Fact>
    Public Sub ProgramOpensTheMainWindow()
        Dim before = MainWindows()
        Using program = Process.Start("mono", """" & New Uri(GetType(UnevenWeir.Form1).Assembly.CodeBase).LocalPath & """")
            Try
                Dim deadline = DateTime.Now.AddSeconds(60)
                While MainWindows().Except(before).Count() = 0 AndAlso Not program.HasExited AndAlso DateTime.Now < deadline
                    Threading.Thread.Sleep(200)
                End While
                Assert.NotEmpty(MainWindows().Except(before))
                Assert.False(program.HasExited)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Shared Function MainWindows() As String()
        Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ""Uneven Weir Calcs""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim found = search.StandardOutput.ReadToEnd()
        search.WaitForExit()
        Return found.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

End Class
