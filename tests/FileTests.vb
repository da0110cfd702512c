Imports System.Text

Public Class FileTests

    ''' <summary>
    ''' Plan and report files are read back with the same Shift_JIS encoding that Form_report
    ''' writes.
    ''' </summary>
    Private Shared ReadOnly ShiftJis As Encoding = Encoding.GetEncoding("shift_jis")

    <Fact>
    Public Sub SavedPlanOpensAgainWithTextsTicksAndCounts()
        Dim dir = NewFolder()
        Dim main = Ui.Start(True, Sub()
                                      Settings.Wiz1Rchtxtbox7 = "提供" & vbLf & "二行"
                                      Settings.Wiz4Rchtxtbox3 = "協力者"
                                      Settings.Chk1ChkedList1 = True
                                      Settings.Chk7ChkedList7 = True
                                      Settings.Chk2ChkedCnt = 99
                                      Settings.Chk5ChkedCnt = 2
                                  End Sub)
        main.RichTextBox1.Text = "顧客は" & vbLf & "忙しい親"
        main.RichTextBox9.Text = "手順①"
        Dim plan = Path.Combine(dir, "bizst_plan.sjis")
        ' Saving takes two steps: the save dialog gets the path, then a message box is answered
        ' with OK.
        Ui.Answer(PickFile(plan), Reply("OK"))
        main.SaveToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Dim lines = File.ReadAllLines(plan, ShiftJis)
        ' The file opens with a marker line, then box 1's text split at its line break by
        ' ReadAllLines, then the next marker.
        Assert.Equal({"MySettings001", "顧客は", "忙しい親", "MySettings002"}, lines.Take(4))
        ' 104 lines in total. The last 51 are the ticks of all seven lists (6+8+7+9+3+4+7 = 44)
        ' followed by their seven counts.
        Assert.Equal(26 + 25 + 2 + 44 + 7, lines.Length)
        ' The first two tick lines are Chk1ChkedList1, set True, and Chk1ChkedList2, left False.
        Assert.Equal({"True", "False"}, lines.Skip(lines.Length - 51).Take(2))
        ' The counts in Chk1 to Chk7 order: the preset 99 for Chk2 and 2 for Chk5, with every
        ' other count 0.
        Assert.Equal({"0", "99", "0", "0", "2", "0", "0"}, lines.Skip(lines.Length - 7))
        Assert.True(Settings.SaveFlg)

        ' Both the boxes and the stored settings are changed after saving, so reopening the file
        ' must restore each of them.
        main.RichTextBox1.Text = "変更"
        main.RichTextBox2.Text = "変更"
        Settings.Chk7ChkedList7 = False
        Settings.Chk2ChkedCnt = 0
        Settings.Wiz4Rchtxtbox3 = ""
        Settings.Save()
        main.Button1.Text = "未チェック"
        ' Opening asks for confirmation in a message box first, then shows the file dialog.
        Ui.Answer(Reply("OK"), PickFile(plan))
        main.FileToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.Equal("顧客は" & vbLf & "忙しい親", main.RichTextBox1.Text)
        ' Box 2 goes back to the empty text that was saved, not the later edit.
        Assert.Equal("", main.RichTextBox2.Text)
        Assert.Equal("手順①", main.RichTextBox9.Text)
        Assert.Equal("提供" & vbLf & "二行", Settings.Wiz1Rchtxtbox7)
        Assert.Equal("協力者", Settings.Wiz4Rchtxtbox3)
        Assert.True(Settings.Chk1ChkedList1)
        Assert.True(Settings.Chk7ChkedList7)
        ' The restored count of 99 for Chk2 gives Button1 「完成」; Chk5's restored count of 2 gives
        ' Button4 「改良中」.
        Assert.Equal("完成", main.Button1.Text)
        Assert.Equal("改良中", main.Button4.Text)

        ' A second save to a new name followed by an open checks that the round trip holds for
        ' more than one file.
        Dim second = Path.Combine(dir, "bizst_second.sjis")
        Ui.Answer(PickFile(second), Reply("OK"))
        main.SaveToolStripMenuItem.PerformClick()
        main.RichTextBox9.Text = ""
        Ui.Answer(Reply("OK"), PickFile(second))
        main.FileToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.Equal("手順①", main.RichTextBox9.Text)
        main.Hide()
    End Sub

    <Fact>
    Public Sub NamesWithoutBizstAreRefusedOnBothSides()
        Dim dir = NewFolder()
        Dim other = Path.Combine(dir, "plan.sjis")
        Dim main = Ui.Start(True, Sub() Settings.MinRchtxtbox1 = "今の計画")
        ' A name without "bizst" is refused with two message boxes and no file is written.
        Ui.Answer(PickFile(other), Reply("OK"), Reply("OK"))
        main.SaveToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.False(File.Exists(other))

        ' The file exists and starts with a valid marker, so only its name causes the refusal.
        File.WriteAllText(other, "MySettings001" & vbCrLf & "別の計画" & vbCrLf, ShiftJis)
        Ui.Answer(PickFile(other), Reply("OK"))
        main.FileToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        ' The box and the stored setting both keep the current plan.
        Assert.Equal("今の計画", main.RichTextBox1.Text)
        Assert.Equal("今の計画", Settings.MinRchtxtbox1)
        main.Hide()
    End Sub

    <Fact>
    Public Sub ACutOffFileShowsTheErrorAndKeepsTheLastSavedSettings()
        Dim cut = Path.Combine(NewFolder(), "bizst_cut.sjis")
        ' The file ends right after the second marker, before the remaining sections.
        File.WriteAllText(cut, "MySettings001" & vbCrLf & "途中" & vbCrLf & "MySettings002" & vbCrLf, ShiftJis)
        Dim main = Ui.Start(True, Sub()
                                      Settings.MinRchtxtbox1 = "保存済み"
                                      Settings.Chk3ChkedList2 = True
                                  End Sub)
        Dim message As Form = Nothing
        Ui.Answer(PickFile(cut), Sub(d)
                                     message = d
                                     Reply("OK")(d)
                                 End Sub)
        main.FileToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.NotNull(message)
        ' The error leaves both the settings and the boxes at their last saved values, and the
        ' main window stays usable.
        Assert.Equal("保存済み", Settings.MinRchtxtbox1)
        Assert.True(Settings.Chk3ChkedList2)
        Assert.Equal("保存済み", main.RichTextBox1.Text)
        Assert.True(main.Enabled)
        main.Hide()
    End Sub

    <Fact>
    Public Sub ReportShowsTheNineHeadingsWithTheirBoxesAndSavesThem()
        Dim main = Ui.Start()
        Dim boxes As RichTextBox() = {main.RichTextBox1, main.RichTextBox2, main.RichTextBox3, main.RichTextBox4, main.RichTextBox5, main.RichTextBox6, main.RichTextBox7, main.RichTextBox8, main.RichTextBox9}
        For i = 0 To 8
            boxes(i).Text = "箱" & (i + 1)
        Next
        Dim expected = ""
        Dim labels As Label() = {main.Label1, main.Label2, main.Label3, main.Label4, main.Label5, main.Label6, main.Label7, main.Label8, main.Label9}
        ' Heading i is followed by the text of box order(i); for example, heading 2 (Label2) is
        ' followed by 箱4.
        Dim order As Integer() = {1, 4, 7, 2, 5, 8, 3, 6, 9}
        For i = 0 To 8
            expected &= vbCrLf & (i + 1) & ". " & labels(i).Text & vbCrLf & "箱" & order(i) & vbCrLf
        Next
        Dim report = Path.Combine(NewFolder(), "report.txt")
        Dim shown As String = Nothing
        ' Three dialogs in turn: the report form (read its text, then save), the file dialog, and
        ' the report form again to close it.
        Ui.Answer(Sub(d)
                      shown = Find(Of RichTextBox)(d).Text
                      Click(d, "ファイルへ保存")
                  End Sub,
                  PickFile(report), Sub(d) Click(d, "閉じる"))
        main.ReportToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        ' The shown text is compared with CRLF folded to LF; the saved file must contain the exact
        ' CRLF text.
        Assert.Equal(expected.Replace(vbCrLf, vbLf), shown.Replace(vbCrLf, vbLf))
        Assert.Equal(expected, File.ReadAllText(report, ShiftJis))
        main.Hide()
    End Sub

End Class
