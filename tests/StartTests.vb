''' <summary>
''' Checks what the main window shows right after it starts: the stored box texts, the button
''' captions derived from the stored counts, and which controls the licence enables. The window is
''' first started unregistered, then started again as registered. AssertEditingEnabled checks the
''' five editing menu items and seven buttons together, with licence registration expected to be the
''' opposite.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsStoredTextsAndCountsAndFollowsTheLicence()
        ' Box 1 text spans two lines, and two counts are preset so that each button caption can be
        ' checked.
        Dim main = Ui.Start(False, Sub()
                                       Settings.MinRchtxtbox1 = "顧客A" & vbLf & "二行目"
                                       Settings.MinRchtxtbox9 = "手順"
                                       Settings.Chk2ChkedCnt = 3
                                       Settings.Chk7ChkedCnt = 99
                                   End Sub)
        ' The window opens at the top-left corner of the screen.
        Assert.Equal(New Drawing.Point(0, 0), main.Location)
        Assert.Equal("顧客A" & vbLf & "二行目", main.RichTextBox1.Text)
        Assert.Equal("手順", main.RichTextBox9.Text)
        Assert.Equal("", main.RichTextBox5.Text)
        ' Counts map to captions: the default count for Chk1 gives 未チェック, 3 for Chk2 gives 改良中,
        ' and 99 for Chk7 gives 完成.
        Assert.Equal("未チェック", main.Button18.Text)
        Assert.Equal("改良中", main.Button1.Text)
        Assert.Equal("完成", main.Button6.Text)
        AssertEditingEnabled(main, False)
        main.Hide()

        ' A second start, this time registered, with every setting reset to its default.
        main = Ui.Start(True)
        AssertEditingEnabled(main, True)
        main.Hide()
    End Sub

    ' The editing menus and the seven buttons follow the licence, and ライセンス登録 the opposite.
    Private Sub AssertEditingEnabled(main As StartupTool.Form1, enabled As Boolean)
        Dim editing As ToolStripItem() = {main.SinkiToolStripMenuItem, main.FileToolStripMenuItem, main.SaveToolStripMenuItem, main.ReportToolStripMenuItem, main.WizardToolStripMenuItem}
        Dim buttons As Button() = {main.Button18, main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6}
        Assert.All(editing, Sub(i) Assert.Equal(enabled, i.Enabled))
        Assert.All(buttons, Sub(b) Assert.Equal(enabled, b.Enabled))
        ' Licence registration is offered only while editing is disabled.
        Assert.Equal(Not enabled, main.KeyToolStripMenuItem.Enabled)
    End Sub

End Class
