''' <summary>
''' Runs this test assembly under mono as a separate process, whose Child module starts the real
''' program, and checks the exit code and printed output. RunChild kills a child still running after
''' 60 seconds so a hung window fails the test rather than blocking it.
''' </summary>
Public Class ProgramTests
    Private Shared Function RunChild(mode As String) As Diagnostics.Process
        Dim info As New Diagnostics.ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Warunek.Tests.exe") & """ " & mode) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Dim child = Diagnostics.Process.Start(info)
        Dim ended = child.WaitForExit(60000)
        If Not ended Then child.Kill()
        Assert.True(ended, "the program did not end")
        Return child
    End Function

    <Fact>
    Public Sub StartsOnTheLicenceWindowWithItsTerms()
        Dim child = RunChild("show")
        Assert.Equal(0, child.ExitCode)
        Assert.Equal({"Warunek", "Oryginał:  0,00  zł", "Kopia na dysku: 0,04 zł", "Postbank N.V.: Holandia",
                      "Numer Banku: 123456789", "Numer Konta: 1234567"},
                     child.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub StopEndsTheProgramAtOnce()
        Dim child = RunChild("stop")
        Assert.Equal(0, child.ExitCode)
        ' No output means Stop ended the program before the title and terms were printed.
        Assert.Equal("", child.StandardOutput.ReadToEnd())
    End Sub
End Class
