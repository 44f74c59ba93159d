''' <summary>
''' Starts NorriNia.exe under Mono and reads the X display's window tree with xwininfo, which lists
''' each window as a hex id and a quoted title. The test needs a new window whose title ends with
''' Loading..., then a new one titled exactly editor, and the process still running three seconds
''' later. If the process is still alive at the end, the test kills it.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Each window on the display, as its id and title.
    ''' </summary>
    Private Shared Function Windows() As String()
        Dim info As New ProcessStartInfo("xwininfo", "-root -tree") With {.RedirectStandardOutput = True, .UseShellExecute = False}
        Return Regex.Matches(Process.Start(info).StandardOutput.ReadToEnd(), "0x\w+ ""[^""]*""").Cast(Of Match).Select(Function(m) m.Value).ToArray()
    End Function

    Private Shared Function WaitForNewWindow(ByVal before As String(), ByVal title As String) As Boolean
        Dim until = Date.Now.AddSeconds(20)
        ' Except drops windows that were open before launch, so only windows the program created
        ' count.
        Do Until Windows().Except(before).Any(Function(w) w.EndsWith(title))
            If Date.Now > until Then Return False
            Threading.Thread.Sleep(100)
        Loop
        Return True
    End Function

    <Fact>
    Public Sub ProgramShowsSplashThenEditorAndKeepsRunning()
        Dim before = Windows()
        Dim program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NorriNia.exe") & """")
        Try
            Assert.True(WaitForNewWindow(before, "Loading..."""))
            Assert.True(WaitForNewWindow(before, " ""editor"""))
            Threading.Thread.Sleep(3000)
            Assert.False(program.HasExited)
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
