''' <summary>
''' Drives the main form's wizard and new-plan menu items with scripted dialog answers, then checks
''' the text boxes and Settings values left behind. Each test starts the form through Ui.Start and
''' queues one handler per dialog with Ui.Answer, in the order the dialogs are expected to appear.
''' It then clicks a menu item and checks that Unanswered is zero, so every queued handler was used.
''' Page takes the button to press first, then the answers for that page; Reply answers a message
''' box.
''' </summary>
Public Class WizardTests

    <Fact>
    Public Sub FinishedAnswersAreAppendedToTheBoxesToolWizardNames()
        Dim main = Ui.Start()
        main.RichTextBox1.Text = "既存"
        ' A whitespace-only box, so the check below shows the answer appended straight after the
        ' space with no line break.
        main.RichTextBox5.Text = " "
        Ui.Answer(Page("次へ", "用事1", "", "用事3", "", "", "用事6", "提供"),
                  Page("次へ", "特徴", "名前", "伝え方"),
                  Page("次へ", "誰から", "何が", "時間軸"),
                  Page("完了", "手順", "強み", "協力者"),
                  Reply("Yes"))
        main.WizardToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        ' Blank answers on the first page are skipped, so three non-empty answers become three
        ' lines after the existing text, each preceded by vbLf.
        Assert.Equal("既存" & vbLf & "用事1" & vbLf & "用事3" & vbLf & "用事6", main.RichTextBox1.Text)
        Assert.Equal("誰から", main.RichTextBox2.Text)
        Assert.Equal("協力者", main.RichTextBox3.Text)
        Assert.Equal("提供", main.RichTextBox4.Text)
        Assert.Equal(" 何が", main.RichTextBox5.Text)
        Assert.Equal("強み", main.RichTextBox6.Text)
        ' Several answers bound for one box are joined with vbLf, and because the box started
        ' empty, no leading break appears.
        Assert.Equal("特徴" & vbLf & "名前" & vbLf & "伝え方", main.RichTextBox7.Text)
        Assert.Equal("時間軸", main.RichTextBox8.Text)
        Assert.Equal("手順", main.RichTextBox9.Text)
        ' The wizard also keeps each page's answers in Settings, here the third box of page two.
        Assert.Equal("伝え方", Settings.Wiz2Rchtxtbox3)
        Assert.False(Settings.SaveFlg)
        main.Hide()
    End Sub

    <Fact>
    Public Sub BackShowsThePageBeforeWithItsAnswers()
        Dim main = Ui.Start(True, Sub() Settings.Wiz2Rchtxtbox1 = "前回")
        Dim again As String = Nothing, before As String = Nothing
        Ui.Answer(Page("次へ", "最初"),
                  Sub(d)
                      ' Captured when the second page opens, showing that the page is prefilled
                      ' from Settings.
                      before = d.Controls("RichTextBox1").Text
                      ' Back is pressed after typing a change, so the third handler sees page one
                      ' again with its first answer.
                      Page("戻る", "変更")(d)
                  End Sub,
                  Sub(d)
                      again = d.Controls("RichTextBox1").Text
                      Click(d, "キャンセル")
                  End Sub)
        main.WizardToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.Equal("前回", before)
        Assert.Equal("最初", again)
        ' Even though the run ends in Cancel, the change typed on page two before Back is stored.
        Assert.Equal("変更", Settings.Wiz2Rchtxtbox1)
        main.Hide()
    End Sub

    <Fact>
    Public Sub CancelStopsWithNothingAppendedOrStored()
        Dim main = Ui.Start()
        main.RichTextBox7.Text = "既存"
        Ui.Answer(Page("次へ", "用事"), Page("キャンセル", "特徴"))
        main.WizardToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        ' After Cancel on page two, page one's answer is stored but page two's is not, and no box
        ' changes.
        Assert.Equal("用事", Settings.Wiz1Rchtxtbox1)
        Assert.Equal("", Settings.Wiz2Rchtxtbox1)
        Assert.Equal("", main.RichTextBox1.Text)
        Assert.Equal("既存", main.RichTextBox7.Text)
        ' Cancelling leaves SaveFlg True, unlike finishing the wizard.
        Assert.True(Settings.SaveFlg)
        main.Hide()
    End Sub

    <Fact>
    Public Sub NoAppendsNothingButMarksThePlanUnsaved()
        Dim main = Ui.Start()
        ' Pages two to four are left empty, and No on the final question appends nothing.
        Ui.Answer(Page("次へ", "用事"), Page("次へ"), Page("次へ"), Page("完了"), Reply("No"))
        main.WizardToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.Equal("", main.RichTextBox1.Text)
        Assert.False(Settings.SaveFlg)
        main.Hide()
    End Sub

    <Fact>
    Public Sub NewPlanAsksWhenUnsavedAndCancelKeepsThePlan()
        Dim main = Ui.Start(True, Sub() Settings.MinRchtxtbox1 = "保存済み")
        main.RichTextBox1.Text = "変更"
        ' The edited box differs from the saved plan, so a prompt appears, and Cancel must stop
        ' before anything is cleared.
        Ui.Answer(Reply("Cancel"))
        main.SinkiToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.Equal("変更", main.RichTextBox1.Text)
        main.Hide()
    End Sub

    <Fact>
    Public Sub NewPlanClearsTheBoxesAndLabelsAndRunsTheWizard()
        Dim main = Ui.Start(True, Sub()
                                      Settings.MinRchtxtbox1 = "古い計画"
                                      Settings.MinRchtxtbox9 = "古い手順"
                                      ' Stale values from a previous plan, which the new plan must
                                      ' not show.
                                      Settings.Chk1ChkedCnt = 99
                                  End Sub)
        Ui.Answer(Page("次へ", "新しい用事"), Page("次へ"), Page("次へ"), Page("完了"), Reply("Yes"))
        main.SinkiToolStripMenuItem.PerformClick()
        Assert.Equal(0, Unanswered)
        ' After clearing, the wizard's single answer ends with vbLf, and box nine keeps none of
        ' the old steps.
        Assert.Equal("新しい用事" & vbLf, main.RichTextBox1.Text)
        Assert.Equal("", main.RichTextBox9.Text)
        Assert.Equal("未チェック", main.Button18.Text)
        ' Here SaveFlg ends True after Yes, unlike the plain wizard run in the first test.
        Assert.True(Settings.SaveFlg)
        main.Hide()
    End Sub

End Class
