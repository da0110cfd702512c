Public Class CloseTests

    <Fact>
    Public Sub ARegisteredCopyAsksBeforeClosingAndCancelKeepsTheWindow()
        Dim main = Ui.Start()
        main.RichTextBox1.Text = "未保存"
        Ui.Answer(Reply("Cancel"))
        main.CloseToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.True(main.Visible)
        Assert.Equal("", Settings.MinRchtxtbox1)
        main.Hide()
    End Sub

    ' Runs StartupTool.exe with its own settings folder, clicks and types in its window with xdotool,
    ' closes it with 終了 and returns its user.config.
    Private Function RunAndClose(home As String, typed As String) As String
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StartupTool.exe") & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("XDG_DATA_HOME") = home
        Dim before = XDoTool("search --name MenuStrip1")
        Using program = Process.Start(start)
            Dim deadline = DateTime.Now.AddSeconds(30)
            While XDoTool("search --name MenuStrip1") = before AndAlso DateTime.Now < deadline
                Threading.Thread.Sleep(200)
            End While
            Threading.Thread.Sleep(1000)
            If typed <> "" Then XDoTool("mousemove 420 230 click 1 sleep 0.5 type --delay 50 '" & typed & "'")
            XDoTool("mousemove 332 16 click 1")
            Assert.True(program.WaitForExit(30000), "the window closes")
        End Using
        Return File.ReadAllText(Directory.GetFiles(home, "user.config", SearchOption.AllDirectories).Single())
    End Function

    Private Function XDoTool(args As String) As String
        Dim run = Process.Start(New ProcessStartInfo("sh", "-c ""xdotool " & args & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output = run.StandardOutput.ReadToEnd()
        run.WaitForExit()
        Return output.Trim()
    End Function

    <Fact>
    Public Sub ClosingStoresTheBoxTextsAndTheNextStartShowsThem()
        Dim home = NewFolder()
        Dim config = RunAndClose(home, "typed before closing")
        Assert.Contains("<value>typed before closing</value>", config)
        ' Every stored setting keeps its value: the copy stays unregistered.
        Assert.Contains("<value>未登録</value>", config)
        ' Closing stores what the boxes show, so the text is kept only if the next start showed it.
        Assert.Contains("<value>typed before closing</value>", RunAndClose(home, ""))
    End Sub

End Class
