''' <summary>
''' Starts PDValve.exe under mono with HOME set to a new temporary folder, waits for the program to
''' write its licence file there, and checks that the file says "unlicensed" while the program is
''' still running.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartReachesTheKeyPrompt()
        Dim home As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim licence As String = Path.Combine(home, ".local", "share", "PDVData", "Licence.dat")
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PDValve.exe") & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("HOME") = home
        ' The child inherits this process's environment, so an XDG_DATA_HOME left by
        ' FormDriver.NewForm would otherwise move the licence file away from the .local/share path
        ' built above.
        start.EnvironmentVariables.Remove("XDG_DATA_HOME")
        Using program As Process = Process.Start(start)
            Try
                Dim waited As Integer = 0
                ' Polls every 250 ms for up to 60000 ms; if the file never appears, ReadAllText
                ' below throws.
                While Not File.Exists(licence) AndAlso waited < 60000
                    Threading.Thread.Sleep(250)
                    waited += 250
                End While
                Threading.Thread.Sleep(2000)
                Assert.Equal("unlicensed", File.ReadAllText(licence).Trim())
                Assert.False(program.HasExited)
            Finally
                ' Only kills a program that is still running, so a passing test leaves no process
                ' behind.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

End Class
