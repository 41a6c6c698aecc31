''' <summary>Each job of the launcher's main form, clicked as a user would.</summary>
Public Class LauncherTests

    <Fact>
    Public Sub StartShowsMainWindowWithThreeButtons()
        Using launcher As New Launcher()
            ' Under Mono each button is a window named after its text, so finding one by name
            ' shows it was drawn; the constructor already waited for the main form.
            For Each button In {"ゲーム起動", "マニュアル", "？"}
                Assert.NotNull(launcher.Window(button))
            Next
            ' This pause gives the launcher time to exit on its own, which the check below would
            ' catch.
            Threading.Thread.Sleep(1000)
            Assert.False(launcher.Program.HasExited)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensAndOkClosesIt()
        Using launcher As New Launcher()
            launcher.Click("？")
            launcher.WaitUntil(Function() launcher.Window("このゲームについて") IsNot Nothing)
            launcher.Click("OK")
            ' The about window must vanish while the launcher keeps running.
            launcher.WaitUntil(Function() launcher.Window("このゲームについて") Is Nothing)
            Assert.False(launcher.Program.HasExited)
        End Using
    End Sub

    <Fact>
    Public Sub GameStartsGameAndEndsLauncher()
        Using launcher As New Launcher()
            launcher.Click("ゲーム起動")
            Assert.True(launcher.Program.WaitForExit(30000))
            Assert.Equal(0, launcher.Program.ExitCode)
            ' Output arrives asynchronously and can lag behind the exit, so the line is polled
            ' for.
            launcher.WaitUntil(Function() launcher.Output().Contains("Game.exe (stand-in): the game started"))
        End Using
    End Sub

    <Fact>
    Public Sub ManualOpensEachTimeAndLauncherStays()
        Using launcher As New Launcher()
            launcher.Click("マニュアル")
            launcher.Click("マニュアル")
            ' Two clicks must yield exactly two opened lines.
            launcher.WaitUntil(Function() launcher.Output().Count(Function(line) line = "manual.chm (stand-in): the manual was opened") = 2)
            Assert.False(launcher.Program.HasExited)
        End Using
    End Sub
End Class
