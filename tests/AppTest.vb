Imports Xunit

Public Class AppTest
    <Fact>
    Public Sub ShowsMessageAndEndsOnReturn()
        Dim app = Process.Start("mono", "App.exe")
        Dim search = Process.Start(New ProcessStartInfo("timeout", "30 xdotool search --sync --name Programm-Meldung") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim window = search.StandardOutput.ReadLine()
        Assert.NotNull(window)
        Process.Start("xdotool", "key --window " & window & " Return").WaitForExit()
        Assert.True(app.WaitForExit(30000))
        Assert.Equal(0, app.ExitCode)
    End Sub
End Class
