Public Class StartTests
    ''' <summary>The built program, started from another folder, ends on "beenden".</summary>
    <Fact>
    Sub BeendenEndsTheProgram()
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(ProgramFolder(), "LorveTec.exe") & """") With {
            .WorkingDirectory = Path.GetTempPath(), .UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        ' Under Mono the windows that other tests closed leave the screen only when this process
        ' runs its messages; until then xdotool would find one of them by the same name.
        Application.DoEvents()
        Using program = Process.Start(start)
            Try
                Dim found = Process.Start("xdotool", "search --sync --name ""TORVILIO-QPR installieren""")
                Assert.True(found.WaitForExit(30000), "the window did not appear")
                ' The tab order starts at cmdAdobeReader; the third Tab reaches "beenden".
                Process.Start("xdotool", "key Tab Tab Tab space").WaitForExit()
                Assert.True(program.WaitForExit(30000), "the program did not end")
                Assert.Equal(0, program.ExitCode)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub
End Class
