' Runs App.exe under mono, sends Return to its Programm-Meldung window with xdotool, and expects
' both processes to exit with code 0.
Imports Xunit

Public Class AppTest
    <Fact>
    Public Sub ShowsMessageAndEndsOnReturn()
        Dim app = Process.Start("mono", "App.exe")
        ' timeout caps the xdotool search at 30 seconds, so a window that never appears gives a
        ' nonzero exit code and fails the next assert.
        Dim search = Process.Start("timeout", "30 xdotool search --sync --name Programm-Meldung key --window %1 Return")
        search.WaitForExit()
        Assert.Equal(0, search.ExitCode)
        Assert.True(app.WaitForExit(30000))
        Assert.Equal(0, app.ExitCode)
    End Sub
End Class
