Imports System.IO
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub StartEndsAtTheExpiryCheckWithoutCreatingFolders()
        ' A home folder named for this process keeps parallel runs apart and gives the final check
        ' a folder it can inspect afterwards.
        Dim home As String = Path.Combine(Path.GetTempPath(), "seventimes-start-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(home)
        ' The program runs under mono from the folder the test assembly was loaded from; the
        ' quotes keep a path that contains spaces as a single argument.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Path.GetDirectoryName(GetType(StartTests).Assembly.Location), "SevenTimes.exe") & """")
        info.UseShellExecute = False
        info.RedirectStandardError = True
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("XDG_CONFIG_HOME") = Path.Combine(home, ".config")
        Using child As Process = Process.Start(info)
            ' Standard error is read to its end before waiting, so a child that fills the pipe
            ' cannot stall both processes.
            Dim errors As String = child.StandardError.ReadToEnd()
            Assert.True(child.WaitForExit(120000), "the program did not end by itself")
            ' Mono's X11 driver now and then prints this line by itself; it is no fault of the program.
            Assert.Equal("", errors.Replace("Could not set X locale modifiers" & vbLf, ""))
            Assert.Equal(0, child.ExitCode)
        End Using
        ' The program must stop at the expiry check, before it creates its own configuration
        ' folder.
        Assert.False(Directory.Exists(Path.Combine(home, ".config", "BelteZo")))
    End Sub

End Class
