''' <summary>
''' Covers licence registration, the version box and the two help menu items. Licence tests start an
''' unregistered copy and answer FrmKey and its message box through Ui.Answer, then check which
''' menus and buttons are enabled. The help tests put a recording xdg-open first on PATH, so each
''' click writes the address it was given to a file that the test reads.
''' </summary>
Public Class LicenceAndHelpTests

    <Fact>
    Public Sub AnEmptyKeyIsRefusedAndAWrongKeyLeavesTheCopyUnregistered()
        ' Start(False) leaves LicenseKey2 at its default, so the copy begins unregistered.
        Dim main = Ui.Start(False)
        Dim refused As Boolean = False
        ' The first 登録 is pressed with an empty box; the next step runs on the message box that
        ' appears, and the last types a key that does not match.
        Ui.Answer(Sub(d) Click(d, "登録"),
                  Sub(d)
                      ' True only if FrmKey is still visible behind the message box, that is, the
                      ' empty key did not close it.
                      refused = Application.OpenForms.OfType(Of StartupTool.FrmKey)().Any(Function(f) f.Visible)
                      Reply("OK")(d)
                  End Sub,
                  Sub(d)
                      Find(Of TextBox)(d).Text = "ABC-123"
                      Click(d, "登録")
                  End Sub)
        main.KeyToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.True(refused)
        ' Reload reads user.config, which proves that FrmKey saved the key and did not merely set
        ' it in memory.
        Settings.Reload()
        Assert.Equal("ABC-123", Settings.LicenseKey2)
        Assert.False(main.SaveToolStripMenuItem.Enabled)
        Assert.False(main.Button18.Enabled)
        Assert.True(main.KeyToolStripMenuItem.Enabled)
        main.Hide()
    End Sub

    <Fact>
    Public Sub TheWindowFollowsTheStoredKeyWhenTheDialogCloses()
        Dim main = Ui.Start(False)
        ' The matching key is stored while the window is open, so only the check made after the
        ' dialog closes can enable editing.
        Settings.LicenseKey2 = Settings.LicenseKey1
        Settings.Save()
        Ui.Answer(Sub(d) Click(d, "キャンセル"))
        main.KeyToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.True(main.SaveToolStripMenuItem.Enabled)
        Assert.True(main.Button6.Enabled)
        Assert.False(main.KeyToolStripMenuItem.Enabled)
        main.Hide()
    End Sub

    <Fact>
    Public Sub VersionBoxShowsTheTitleAndVersionAndOpensAgain()
        Dim main = Ui.Start()
        Dim info = StartupTool.My.MyProject.Application.Info
        ' A second round checks that the version box opens again after OK has closed it.
        For round = 1 To 2
            Dim title As String = Nothing, version As String = Nothing
            Ui.Answer(Sub(d)
                          title = d.Controls("LabelProductName").Text
                          version = d.Controls("LabelVersion").Text
                          Click(d, "OK")
                      End Sub)
            main.HelpVerToolStripMenuItem.PerformClick()
            Assert.Equal(0, Unanswered)
            Assert.Equal(info.Title, title)
            Assert.Contains(info.Version.ToString(), version)
        Next
        main.Hide()
    End Sub

    ' Clicks a help menu item with a recording xdg-open first on PATH and returns what it was given.
    Private Function OpenedBy(click As Action(Of StartupTool.Form1)) As String
        Dim dir = NewFolder()
        Dim opened = Path.Combine(dir, "opened")
        ' The fake script writes its first argument to the file named opened and does nothing
        ' else.
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > '" & opened & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "xdg-open")).WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' Prepending the folder makes this xdg-open the first one found; the old PATH is put back
        ' after the click.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & searchPath)
        Dim main = Ui.Start()
        click(main)
        ' Waits up to 10 s, because the script runs in a separate process after the click returns.
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not File.Exists(opened) AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(100)
        End While
        Environment.SetEnvironmentVariable("PATH", searchPath)
        main.Hide()
        ' Trim removes the newline that echo adds.
        Return File.ReadAllText(opened).Trim()
    End Function

    <Fact>
    Public Sub HelpOpensTheHelpPage()
        ' The help item must pass its help page address to xdg-open.
        Assert.Equal("http://localhost:8080/help.html", OpenedBy(Sub(main) main.HelpHlpToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub UpdateInfoOpensTheUpdatePage()
        Assert.Equal("http://localhost:8080/kousin.html", OpenedBy(Sub(main) main.HelpKsnToolStripMenuItem.PerformClick()))
    End Sub

End Class
