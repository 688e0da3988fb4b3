Public Class ProgramTests

    ''' <summary>
    ''' Runs xdotool, which works the program's window as a user would, and gives what it printed; it gives up after 30 seconds.
    ''' </summary>
    Private Shared Function Xdotool(ByVal Arguments As String) As String
        Dim Tool As Process = Process.Start(New ProcessStartInfo("xdotool", Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        If Not Tool.WaitForExit(30000) Then Tool.Kill()
        Return Tool.StandardOutput.ReadToEnd().Trim()
    End Function

    <Fact>
    Public Sub StartsWithTheTitledMainWindowAndExitEndsIt()
        Dim Program As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HLServerRates.exe") & """") With {.UseShellExecute = False})
        Try
            Dim Window As String = Xdotool("search --sync --name ^HLServerRates$").Split(CChar(vbLf))(0)
            Assert.False(Program.HasExited)
            Xdotool("windowfocus --sync " & Window & " key Escape")
            Assert.True(Program.WaitForExit(10000))
        Finally
            If Not Program.HasExited Then Program.Kill()
        End Try
    End Sub

End Class
