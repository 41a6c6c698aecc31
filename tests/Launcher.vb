''' <summary>
''' Runs the built launcher under Mono in its output folder, on the X display the tests are given,
''' and finds and clicks its windows with xdotool (under Mono each form and button is a window named after its text).
''' </summary>
Public NotInheritable Class Launcher
    Implements IDisposable

    Public ReadOnly Program As Process
    Private ReadOnly lines As New List(Of String)

    Public Sub New()
        Dim info As New ProcessStartInfo("mono", "CyoRegiLan.exe") With {
            .WorkingDirectory = Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "src", "bin", "Debug", "net48"),
            .RedirectStandardOutput = True}
        info.Environment("MONO_IOMAP") = "all"
        Program = Process.Start(info)
        AddHandler Program.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing Then SyncLock lines : lines.Add(e.Data) : End SyncLock
        Program.BeginOutputReadLine()
        WaitUntil(Function() Window("超人学園レジスタンス部") IsNot Nothing)
    End Sub

    ''' <summary>The lines the launcher and what it started have written to standard output.</summary>
    Public Function Output() As String()
        SyncLock lines
            Return lines.ToArray()
        End SyncLock
    End Function

    ''' <summary>The id of the visible window with this name, or Nothing.</summary>
    Public Function Window(name As String) As String
        For Each id In Xdotool("search --onlyvisible --name .").Split(ChrW(10), StringSplitOptions.RemoveEmptyEntries)
            If Xdotool("getwindowname " & id).TrimEnd() = name Then Return id
        Next
        Return Nothing
    End Function

    Public Sub Click(name As String)
        Dim id = Window(name)
        Assert.NotNull(id)
        Xdotool("mousemove --window " & id & " 5 5 click 1")
    End Sub

    Public Sub WaitUntil(condition As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(30)
        Do Until condition()
            Assert.True(Date.Now < limit, "timed out")
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    Private Shared Function Xdotool(arguments As String) As String
        Dim info As New ProcessStartInfo("xdotool", arguments) With {.RedirectStandardOutput = True}
        Using tool = Process.Start(info)
            Dim text = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return text
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Program.HasExited Then Program.Kill()
        Program.WaitForExit()
    End Sub
End Class
