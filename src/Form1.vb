' Keeps nine rich-text fields in step with My.Settings. SetDsp copies the MinRchtxtbox values into
' the boxes, while saving, closing and HenkouCheck copy the boxes back or compare them with those
' values, and SaveFlg records whether a file holds the current state. File open and save move
' every setting through a Shift-JIS text file of marker-headed sections, including wizard texts
' and checklist flags and counts that the boxes never show. ToolWizard steps four dialogs through
' the shared WizFlg and appends their stored texts to the boxes. chkKeyToDsp enables the editing
' menus and checklist buttons only when the two license key settings are equal.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Startup order matters: settings are reloaded before chkKeyToDsp reads the two key values and
    ''' before SetDsp copies the stored texts and counts into the boxes and button captions, which
    ''' also leaves WizFlg at 0.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The Manual start position lets the Location below take effect, so the window opens at
        ' the top-left corner of the screen.
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(0, 0)

        ' The same language option is applied to all nine boxes, so every field handles fonts the
        ' same way.
        Me.RichTextBox1.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox2.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox3.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox4.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox5.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox6.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox7.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox8.LanguageOption = RichTextBoxLanguageOptions.UIFonts
        Me.RichTextBox9.LanguageOption = RichTextBoxLanguageOptions.UIFonts

        My.Settings.Reload()

        Call chkKeyToDsp()

        Call SetDsp()

        'ウィザードからの転記がメニュー操作でも操作できるように
        ReportTxt_new = ""
    End Sub

    ''' <summary>
    ''' Closing asks for confirmation only when the two key values match; without a matching key the
    ''' prompt is skipped and the form closes.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        If My.Settings.LicenseKey2 = My.Settings.LicenseKey1 Then
            ' Or does not short-circuit, so HenkouCheck always runs first and may itself set and
            ' save SaveFlg as False before the second operand reads it; either a box that differs
            ' from its setting or an earlier unsaved state brings up the prompt.
            If (HenkouCheck() = False) Or (My.Settings.SaveFlg = False) Then
                If MsgBox("ファイルに保存されていません。終了してもよろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                    ' Cancelling stops the close before the boxes are copied into settings, so
                    ' nothing below runs.
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If

        ' Box texts are written to settings on every close, even unsaved ones, so the next Load
        ' shows the same text; SaveFlg is persisted as well, so an unsaved state still prompts
        ' after a restart.
        My.Settings.MinRchtxtbox1 = RichTextBox1.Text
        My.Settings.MinRchtxtbox2 = RichTextBox2.Text
        My.Settings.MinRchtxtbox3 = RichTextBox3.Text
        My.Settings.MinRchtxtbox4 = RichTextBox4.Text
        My.Settings.MinRchtxtbox5 = RichTextBox5.Text
        My.Settings.MinRchtxtbox6 = RichTextBox6.Text
        My.Settings.MinRchtxtbox7 = RichTextBox7.Text
        My.Settings.MinRchtxtbox8 = RichTextBox8.Text
        My.Settings.MinRchtxtbox9 = RichTextBox9.Text
        ' The End statement after this stops the application at once, so the settings must be
        ' saved here first.
        My.Settings.Save()

        End

    End Sub

    ''' <summary>
    ''' 新規処理実行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SinkiToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SinkiToolStripMenuItem.Click
        ' Starts a new entry: after the unsaved check, the boxes and button captions are blanked
        ' and the wizard runs from page 1. The settings behind the boxes are not cleared here, so
        ' HenkouCheck later compares the boxes against the earlier values.
        On Error Resume Next
        If (HenkouCheck() = False) Or (My.Settings.SaveFlg = False) Then
            If MsgBox("ファイルに保存されていません。よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If
        'クリア表示
        Call SetDspClr()
        'ウィザードからの転記用ワークのクリア
        ReportTxt_new = ""

        ' ToolWizard writes SaveFlg False when the wizard finishes; setting it True afterwards
        ' overrides that, so an emptied form is not reported as unsaved, while any wizard text
        ' appended to the boxes still differs from the stored values and makes HenkouCheck clear
        ' the flag again.
        Call ToolWizard()
        My.Settings.SaveFlg = True
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' ウィザードの実行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub WizardToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles WizardToolStripMenuItem.Click
        On Error Resume Next

        ' Unlike New, this keeps the current box text and appends to it, and asks no
        ' unsaved-changes question first.
        Call ToolWizard()

    End Sub

    ''' <summary>
    ''' ウィザードの実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ToolWizard() As Integer
        ' The four pages are created anew on each call, so every wizard run starts with fresh form
        ' objects.
        Dim WizDlg1 As New Form_Wizard_1
        Dim WizDlg2 As New Form_Wizard_2
        Dim WizDlg3 As New Form_Wizard_3
        Dim WizDlg4 As New Form_Wizard_4

        ' wizRtn keeps the WizFlg value at loop exit, because WizFlg is reset to 0 before the
        ' function returns.
        Dim wizRtn As Integer
        Dim wizSrcStr As String

        On Error Resume Next
        ' Every run starts on page 1, whatever value WizFlg held before.
        WizFlg = 1
        ' The wizard dialogs own WizFlg. Each must set it to a page from 1 to 4, to 0 to finish,
        ' or below 0 to stop. Any value above 4 shows no dialog and the loop never ends. The four
        ' dialog instances are reused, so returning to a page shows the same form object, and are
        ' disposed when the wizard ends.
        Do While WizFlg > 0
            ' The four checks run in order within one pass, so a page that moves forward, say from
            ' 1 to 2, has the next page shown in the same pass, while a move back waits for the
            ' next pass; the order in which pages appear is the same either way.
            If WizFlg = 1 Then WizDlg1.ShowDialog()
            If WizFlg = 2 Then WizDlg2.ShowDialog()
            If WizFlg = 3 Then WizDlg3.ShowDialog()
            If WizFlg = 4 Then WizDlg4.ShowDialog()
        Loop

        'ウィザードの転記呼出
        wizRtn = WizFlg
        ' Only a finish (0) offers the append; a stop (below 0) leaves the boxes and SaveFlg
        ' untouched.
        If WizFlg = 0 Then
            If MsgBox("ツールの入力内容をメイン画面の各項目末尾に追加しますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                'ウィザードからの転記
                '1-1
                wizSrcStr = ""
                ' Wizard texts are read from settings, not from the dialogs. Wiz1 fields 1 to 6
                ' are joined in order, skipping empty ones; fields 1 to 5 bring a trailing line
                ' feed and field 6 none. With field 1 "A", field 3 "C" and the rest empty, the
                ' result is "A", LF, "C", LF.
                If My.Settings.Wiz1Rchtxtbox1 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox1 & vbLf
                End If
                If My.Settings.Wiz1Rchtxtbox2 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox2 & vbLf
                End If
                If My.Settings.Wiz1Rchtxtbox3 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox3 & vbLf
                End If
                If My.Settings.Wiz1Rchtxtbox4 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox4 & vbLf
                End If
                If My.Settings.Wiz1Rchtxtbox5 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox5 & vbLf
                End If
                If My.Settings.Wiz1Rchtxtbox6 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox6
                End If
                ' A separating line feed is added only if the box holds non-blank text after
                ' trimming. The append then runs even when wizSrcStr is empty, so a box holding
                ' "x" with no wizard text ends as "x" plus LF; with "A" plus LF from the wizard it
                ' ends as "x", LF, "A", LF.
                If RichTextBox1.Text.Trim <> "" Then
                    RichTextBox1.Text = RichTextBox1.Text & vbLf
                End If
                RichTextBox1.Text = RichTextBox1.Text & wizSrcStr

                '1-3
                wizSrcStr = ""
                ' Each remaining box takes one wizard field, except RichTextBox7, which joins
                ' three: box 2 gets Wiz3 field 1, box 3 Wiz4 field 3, box 4 Wiz1 field 7, box 5
                ' Wiz3 field 2, box 6 Wiz4 field 2, box 8 Wiz3 field 3 and box 9 Wiz4 field 1.
                If My.Settings.Wiz3Rchtxtbox1 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz3Rchtxtbox1
                End If
                If RichTextBox2.Text.Trim <> "" Then
                    RichTextBox2.Text = RichTextBox2.Text & vbLf
                End If
                RichTextBox2.Text = RichTextBox2.Text & wizSrcStr

                '4-3
                wizSrcStr = ""
                If My.Settings.Wiz4Rchtxtbox3 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz4Rchtxtbox3
                End If
                If RichTextBox3.Text.Trim <> "" Then
                    RichTextBox3.Text = RichTextBox3.Text & vbLf
                End If
                RichTextBox3.Text = RichTextBox3.Text & wizSrcStr

                '1-7
                wizSrcStr = ""
                If My.Settings.Wiz1Rchtxtbox7 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz1Rchtxtbox7
                End If
                If RichTextBox4.Text.Trim <> "" Then
                    RichTextBox4.Text = RichTextBox4.Text & vbLf
                End If
                RichTextBox4.Text = RichTextBox4.Text & wizSrcStr

                '3-2
                wizSrcStr = ""
                If My.Settings.Wiz3Rchtxtbox2 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz3Rchtxtbox2
                End If
                If RichTextBox5.Text.Trim <> "" Then
                    RichTextBox5.Text = RichTextBox5.Text & vbLf
                End If
                RichTextBox5.Text = RichTextBox5.Text & wizSrcStr

                '4-2
                wizSrcStr = ""
                If My.Settings.Wiz4Rchtxtbox2 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz4Rchtxtbox2
                End If
                If RichTextBox6.Text.Trim <> "" Then
                    RichTextBox6.Text = RichTextBox6.Text & vbLf
                End If
                RichTextBox6.Text = RichTextBox6.Text & wizSrcStr

                '2-1
                wizSrcStr = ""
                ' Wiz2 fields 1 and 2 carry a trailing line feed and field 3 none, the same
                ' joining rule as for Wiz1 above.
                If My.Settings.Wiz2Rchtxtbox1 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz2Rchtxtbox1 & vbLf
                End If
                If My.Settings.Wiz2Rchtxtbox2 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz2Rchtxtbox2 & vbLf
                End If
                If My.Settings.Wiz2Rchtxtbox3 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz2Rchtxtbox3
                End If
                If RichTextBox7.Text.Trim <> "" Then
                    RichTextBox7.Text = RichTextBox7.Text & vbLf
                End If
                RichTextBox7.Text = RichTextBox7.Text & wizSrcStr

                '3-3
                wizSrcStr = ""
                If My.Settings.Wiz3Rchtxtbox3 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz3Rchtxtbox3
                End If
                If RichTextBox8.Text.Trim <> "" Then
                    RichTextBox8.Text = RichTextBox8.Text & vbLf
                End If
                RichTextBox8.Text = RichTextBox8.Text & wizSrcStr

                '4-1
                wizSrcStr = ""
                If My.Settings.Wiz4Rchtxtbox1 <> "" Then
                    wizSrcStr = wizSrcStr & My.Settings.Wiz4Rchtxtbox1
                End If
                If RichTextBox9.Text.Trim <> "" Then
                    RichTextBox9.Text = RichTextBox9.Text & vbLf
                End If
                RichTextBox9.Text = RichTextBox9.Text & wizSrcStr

            End If
            ' SaveFlg goes False on every finish, including when the append is declined, so the
            ' next New, Open or close asks about unsaved data.
            My.Settings.SaveFlg = False
            My.Settings.Save()
        End If

        ' Resetting here keeps a stop value below 0 from lingering in the shared flag after the
        ' wizard ends.
        WizFlg = 0

        ' The pages are disposed only after the append, which reads settings and not the forms.
        WizDlg1.Dispose()
        WizDlg2.Dispose()
        WizDlg3.Dispose()
        WizDlg4.Dispose()

        ' The result is 0 after a finish or the stop value below 0; the two menu handlers here
        ' ignore it.
        ToolWizard = wizRtn
    End Function

    ''' <summary>
    ''' Fileを読み込む
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItem.Click
        Dim opfilename As String
        Dim i As Integer
        Dim bSwSetting As Boolean
        Dim bFirstLine As Boolean
        Dim strReadLine As String
        ' The VB upper bound gives 26 slots; the loop below uses slots 0 to 24 for the 25 text
        ' sections.
        Dim aryReadStr(25) As String
        Dim rStreamReader As StreamReader

        opfilename = ""
        strReadLine = ""
        'フラグを初期化
        bSwSetting = False

        ' From here any runtime error, such as a missing line or a bad count, jumps to catcherr,
        ' which restores the last saved settings and re-enables the form.
        On Error GoTo catcherr
        If (HenkouCheck() = False) Or (My.Settings.SaveFlg = False) Then
            If MsgBox("ファイルに保存されていません。よろしいですか？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If

        ' OpenFileDialogの表示
        If (OpenFileDialogDisp(opfilename) = Windows.Forms.DialogResult.OK) Then
            'bizst_ファイルかどうかのチェック
            If Mid(System.IO.Path.GetFileName(opfilename), 1, 6) <> "bizst_" Then
                ' The name rule is checked only after the dialog has already stored the folder in
                ' FileDir, so a rejected file still changes the starting folder.
                MsgBox("不正なファイルが選択されました。" & vbCrLf & "ファイル名の先頭が bizst_ ではありません。")
                Exit Sub
            End If

            '現在のカーソルの状態を確認する
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            'フォームを使えなくする
            Me.Enabled = False

            '読込み前のクリア表示
            Call SetDspClr()

            ' Files are read as Shift-JIS, the same encoding the save handler writes.
            rStreamReader = New StreamReader(opfilename, System.Text.Encoding.GetEncoding("shift_jis"))

            '一行目はDSP読み飛ばし
            strReadLine = rStreamReader.ReadLine()

            For i = 0 To 24

                aryReadStr(i) = ""
                ' Both flags are reset for each section so that its first content line is stored
                ' without a leading line feed.
                bSwSetting = False
                bFirstLine = True

                Do While bSwSetting = False

                    strReadLine = rStreamReader.ReadLine()
                    ' At end of file the section ends without a marker; every later pass also gets
                    ' Nothing at once, so the remaining sections stay empty.
                    If strReadLine Is Nothing Then Exit Do

                    bSwSetting = ChkReadStr(strReadLine, (i + 2))

                    If bSwSetting = False Then
                        If bFirstLine Then
                            aryReadStr(i) = strReadLine
                            bFirstLine = False
                        Else
                            ' Lines are rejoined with LF, the break the boxes use. The save side
                            ' turns LF into CR LF, so "a", LF, "b" in a box is written as two
                            ' lines and read back as "a", LF, "b"; an empty section, stored as one
                            ' blank line, reads back as empty.
                            aryReadStr(i) = aryReadStr(i) & vbLf & strReadLine
                        End If
                    End If
                Loop

            Next

            '設定保存エリアに設定
            My.Settings.MinRchtxtbox1 = aryReadStr(0)
            ' Slots 0 to 8 go to the box settings, 9 to 15 to Wiz1 fields 1 to 7, 16 to 18 to
            ' Wiz2, 19 to 21 to Wiz3 and 22 to 24 to Wiz4, the same order the save handler writes.
            My.Settings.MinRchtxtbox2 = aryReadStr(1)
            My.Settings.MinRchtxtbox3 = aryReadStr(2)
            My.Settings.MinRchtxtbox4 = aryReadStr(3)
            My.Settings.MinRchtxtbox5 = aryReadStr(4)
            My.Settings.MinRchtxtbox6 = aryReadStr(5)
            My.Settings.MinRchtxtbox7 = aryReadStr(6)
            My.Settings.MinRchtxtbox8 = aryReadStr(7)
            My.Settings.MinRchtxtbox9 = aryReadStr(8)
            My.Settings.Wiz1Rchtxtbox1 = aryReadStr(9)
            My.Settings.Wiz1Rchtxtbox2 = aryReadStr(10)
            My.Settings.Wiz1Rchtxtbox3 = aryReadStr(11)
            My.Settings.Wiz1Rchtxtbox4 = aryReadStr(12)
            My.Settings.Wiz1Rchtxtbox5 = aryReadStr(13)
            My.Settings.Wiz1Rchtxtbox6 = aryReadStr(14)
            My.Settings.Wiz1Rchtxtbox7 = aryReadStr(15)
            My.Settings.Wiz2Rchtxtbox1 = aryReadStr(16)
            My.Settings.Wiz2Rchtxtbox2 = aryReadStr(17)
            My.Settings.Wiz2Rchtxtbox3 = aryReadStr(18)
            My.Settings.Wiz3Rchtxtbox1 = aryReadStr(19)
            My.Settings.Wiz3Rchtxtbox2 = aryReadStr(20)
            My.Settings.Wiz3Rchtxtbox3 = aryReadStr(21)
            My.Settings.Wiz4Rchtxtbox1 = aryReadStr(22)
            My.Settings.Wiz4Rchtxtbox2 = aryReadStr(23)
            My.Settings.Wiz4Rchtxtbox3 = aryReadStr(24)

            ' After the MySettings026 marker come 44 flag lines with no markers, read in the fixed
            ' order the save handler writes: 6 for group 1, then 8, 7, 9, 3, 4 and 7 for groups 2
            ' to 7. If the file ends early, ReadLine returns Nothing, GetChkboxVal fails on it and
            ' catcherr runs.
            My.Settings.Chk1ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk1ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk1ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk1ChkedList4 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk1ChkedList5 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk1ChkedList6 = GetChkboxVal(rStreamReader.ReadLine())

            My.Settings.Chk2ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList4 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList5 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList6 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList7 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk2ChkedList8 = GetChkboxVal(rStreamReader.ReadLine())

            My.Settings.Chk3ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk3ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk3ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk3ChkedList4 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk3ChkedList5 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk3ChkedList6 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk3ChkedList7 = GetChkboxVal(rStreamReader.ReadLine())

            My.Settings.Chk4ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList4 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList5 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList6 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList7 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList8 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk4ChkedList9 = GetChkboxVal(rStreamReader.ReadLine())

            My.Settings.Chk5ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk5ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk5ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())

            My.Settings.Chk6ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk6ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk6ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk6ChkedList4 = GetChkboxVal(rStreamReader.ReadLine())

            My.Settings.Chk7ChkedList1 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk7ChkedList2 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk7ChkedList3 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk7ChkedList4 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk7ChkedList5 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk7ChkedList6 = GetChkboxVal(rStreamReader.ReadLine())
            My.Settings.Chk7ChkedList7 = GetChkboxVal(rStreamReader.ReadLine())

            ' The last seven lines are the group counts; CInt raises an error on a non-numeric
            ' line, and Trim fails on a missing one, so either leads to catcherr.
            My.Settings.Chk1ChkedCnt = CInt(rStreamReader.ReadLine().Trim())
            My.Settings.Chk2ChkedCnt = CInt(rStreamReader.ReadLine().Trim())
            My.Settings.Chk3ChkedCnt = CInt(rStreamReader.ReadLine().Trim())
            My.Settings.Chk4ChkedCnt = CInt(rStreamReader.ReadLine().Trim())
            My.Settings.Chk5ChkedCnt = CInt(rStreamReader.ReadLine().Trim())
            My.Settings.Chk6ChkedCnt = CInt(rStreamReader.ReadLine().Trim())
            My.Settings.Chk7ChkedCnt = CInt(rStreamReader.ReadLine().Trim())

            'ファイルの読み込み終了
            My.Settings.SaveFlg = True
            ' Save persists the loaded values and Reload re-reads them before SetDsp shows them,
            ' so the boxes show exactly what is stored.
            My.Settings.Save()
            My.Settings.Reload()

            ' The reader is closed here only on success; the error path closes it separately.
            rStreamReader.Close()

            ' SetDsp fills the boxes and button captions from the new settings and sets WizFlg to
            ' 0.
            Call SetDsp()

            'ウィザードからの転記がメニュー操作でも操作できるように
            ReportTxt_new = ""

            'Waitカーソルを元に戻す
            Windows.Forms.Cursor.Current = Cursors.Default

            'フォームを使えるようにする
            Me.Enabled = True
        End If

        Exit Sub

catcherr:
        ' If the error came after the assignments above, the Reload below drops them, because Save
        ' has not run yet. Settings then return to the last saved state, and SetDsp shows them again
        ' in the boxes that SetDspClr emptied.
        On Error Resume Next
        ' If the error happened before the reader was opened, Close fails on an unset reference
        ' and Resume Next passes over it.
        rStreamReader.Close()
        MsgBox("エラーが発生しました。")

        'Waitカーソルを元に戻す
        My.Settings.Reload()
        ' FileDir keeps the folder just chosen, because OpenFileDialogDisp saved it before the
        ' read began.
        Call SetDsp()
        Windows.Forms.Cursor.Current = Cursors.Default
        'フォームを使えるようにする
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Fileに書き出す。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Dim strFileName As String
        Dim strWkWriteString As String
        Dim strHozon As String
        Dim objStreamWriter As StreamWriter

        strFileName = ""
        strHozon = ""

        On Error GoTo catcherr

        ' Box texts are copied to settings and saved before the dialog, so they stay stored even
        ' if the dialog is cancelled or the file name is rejected.
        My.Settings.MinRchtxtbox1 = RichTextBox1.Text
        My.Settings.MinRchtxtbox2 = RichTextBox2.Text
        My.Settings.MinRchtxtbox3 = RichTextBox3.Text
        My.Settings.MinRchtxtbox4 = RichTextBox4.Text
        My.Settings.MinRchtxtbox5 = RichTextBox5.Text
        My.Settings.MinRchtxtbox6 = RichTextBox6.Text
        My.Settings.MinRchtxtbox7 = RichTextBox7.Text
        My.Settings.MinRchtxtbox8 = RichTextBox8.Text
        My.Settings.MinRchtxtbox9 = RichTextBox9.Text

        My.Settings.Save()
        My.Settings.Reload()

        ' SaveFileDialogの表示
        If (SaveFileDialogDisp(strFileName) = Windows.Forms.DialogResult.OK) Then
            'bizst_ファイルかどうかのチェック
            If Mid(System.IO.Path.GetFileName(strFileName), 1, 6) <> "bizst_" Then
                ' A rejected name ends the handler before the wait cursor and form lock are
                ' applied, so nothing needs restoring.
                MsgBox("ファイル名が不正です。" & vbCrLf & "ファイル名の先頭が bizst_ ではありません。")
                Exit Sub
            End If

            '現在のカーソルの状態を確認する
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            'フォームを使えなくする
            Me.Enabled = False

            strWkWriteString = ""
            ' Each text section is a marker line MySettingsNNN followed by its content; the load
            ' handler ends a section at the next marker, so markers 001 to 025 must stay in this
            ' order and match its slot mapping.
            strWkWriteString = strWkWriteString & "MySettings001" & vbCrLf
            ' Boxes break lines with LF; turning each LF into CR LF puts every content line on its
            ' own file line, and the trailing CR LF ends the section even when the text is empty,
            ' which leaves one blank line.
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox1.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings002" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox2.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings003" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox3.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings004" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox4.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings005" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox5.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings006" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox6.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings007" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox7.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings008" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox8.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings009" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.MinRchtxtbox9.Replace(vbLf, vbCrLf) & vbCrLf
            '---
            strWkWriteString = strWkWriteString & "MySettings010" & vbCrLf
            ' Sections 010 to 025 hold the wizard fields, which the main boxes do not show.
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox1.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings011" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox2.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings012" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox3.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings013" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox4.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings014" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox5.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings015" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox6.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings016" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz1Rchtxtbox7.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings017" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz2Rchtxtbox1.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings018" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz2Rchtxtbox2.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings019" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz2Rchtxtbox3.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings020" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz3Rchtxtbox1.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings021" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz3Rchtxtbox2.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings022" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz3Rchtxtbox3.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings023" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz4Rchtxtbox1.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings024" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz4Rchtxtbox2.Replace(vbLf, vbCrLf) & vbCrLf
            strWkWriteString = strWkWriteString & "MySettings025" & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Wiz4Rchtxtbox3.Replace(vbLf, vbCrLf) & vbCrLf

            ' One marker precedes all 44 flags and 7 counts; the reader counts these lines rather
            ' than looking for markers, so adding or removing a setting here needs the same change
            ' in the load handler.
            strWkWriteString = strWkWriteString & "MySettings026" & vbCrLf
            ' Boolean ToString gives "True" or "False", which GetChkboxVal reads back.
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedList4.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedList5.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedList6.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList4.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList5.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList6.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList7.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedList8.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList4.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList5.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList6.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedList7.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList4.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList5.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList6.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList7.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList8.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedList9.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk5ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk5ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk5ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk6ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk6ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk6ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk6ChkedList4.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList1.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList2.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList3.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList4.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList5.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList6.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedList7.ToString() & vbCrLf

            ' Counts are written as integer text and read back with CInt.
            strWkWriteString = strWkWriteString & My.Settings.Chk1ChkedCnt.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk2ChkedCnt.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk3ChkedCnt.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk4ChkedCnt.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk5ChkedCnt.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk6ChkedCnt.ToString() & vbCrLf
            strWkWriteString = strWkWriteString & My.Settings.Chk7ChkedCnt.ToString() & vbCrLf

            ' False overwrites any existing file instead of appending; the whole text is built
            ' first and then written in one call.
            objStreamWriter = New StreamWriter(strFileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
            objStreamWriter.Write(strWkWriteString)
            objStreamWriter.Close()

            '書込みフラグオン
            My.Settings.SaveFlg = True
            My.Settings.Save()

            'Waitカーソルを元に戻す
            Windows.Forms.Cursor.Current = Cursors.Default
            'フォームを使えるようにする
            Me.Enabled = True

        End If

        Exit Sub

catcherr:
        On Error Resume Next
        ' Close on a writer that was never created fails, and Resume Next passes over it.
        objStreamWriter.Close()
        MsgBox("エラーが発生しました。")
        'Waitカーソルを元に戻す
        My.Settings.Reload()
        Windows.Forms.Cursor.Current = Cursors.Default
        'フォームを使えるようにする
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' レポート作成処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub ReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportToolStripMenuItem.Click
        Dim RpDlg1 As New Form_report

        On Error Resume Next
        ' Sections are numbered 1 to 9 with Label1 to Label9, but the boxes are taken in the order
        ' 1, 4, 7, 2, 5, 8, 3, 6, 9; each section starts with a blank line and ends with CR LF.
        ' ReportTxt_old is filled before the report dialog is shown, and ReportTxt_new is left as
        ' it is.
        ReportTxt_old = ""
        ReportTxt_old = ReportTxt_old & vbCrLf & "1. " & Label1.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox1.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "2. " & Label2.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox4.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "3. " & Label3.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox7.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "4. " & Label4.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox2.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "5. " & Label5.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox5.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "6. " & Label6.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox8.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "7. " & Label7.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox3.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "8. " & Label8.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox6.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & vbCrLf & "9. " & Label9.Text & vbCrLf
        ReportTxt_old = ReportTxt_old & RichTextBox9.Text & vbCrLf

        ' The dialog is modal and is disposed as soon as it closes.
        RpDlg1.ShowDialog()
        RpDlg1.Dispose()

    End Sub

    ''' <summary>
    ''' Close raises FormClosing, where the unsaved prompt and the settings save happen.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub KeyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeyToolStripMenuItem.Click
        Dim KeyFrm As New FrmKey
        On Error Resume Next
        KeyFrm.ShowDialog()
        KeyFrm.Dispose()
        ' After the key dialog closes, chkKeyToDsp re-reads the two key settings so the menus and
        ' buttons match their current values.
        Call chkKeyToDsp()
    End Sub

    Private Sub HelpHlpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpHlpToolStripMenuItem.Click
        On Error Resume Next
        ' Resume Next lets a failed start fall through to the check below, where Err.Number still
        ' holds that error.
        Process.Start(My.Settings.HelpUrl)
        ' Mono on Linux opens no URL itself; the desktop's opener then takes it.
        If Err.Number <> 0 Then Process.Start("xdg-open", My.Settings.HelpUrl)
    End Sub

    Private Sub HelpKsnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpKsnToolStripMenuItem.Click
        On Error Resume Next
        ' Same two-step start as the help item, using the update address setting.
        Process.Start(My.Settings.KousinUrl)
        ' Mono on Linux opens no URL itself; the desktop's opener then takes it.
        If Err.Number <> 0 Then Process.Start("xdg-open", My.Settings.KousinUrl)
    End Sub

    Private Sub HelpVerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpVerToolStripMenuItem.Click
        On Error Resume Next
        ' AboutBox1 is the default form instance; it is shown modally and is not disposed here.
        AboutBox1.ShowDialog()
    End Sub

    '-------------------------------
    '各項目のボタン処理
    '-------------------------------
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Each checklist button follows one pattern: show its dialog modally, dispose it, then set
        ' the button caption from that group's count setting. Button18 pairs with FormChk01 and
        ' group 1; Button1 to Button6 pair with groups 2 to 7.
        On Error Resume Next
        Dim ChkDlg1 As New FormChk01
        ChkDlg1.ShowDialog()
        ChkDlg1.Dispose()
        Call btnColor(Button18, My.Settings.Chk1ChkedCnt)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next
        Dim ChkDlg2 As New FormChk02
        ChkDlg2.ShowDialog()
        ChkDlg2.Dispose()
        Call btnColor(Button1, My.Settings.Chk2ChkedCnt)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        On Error Resume Next
        Dim ChkDlg3 As New FormChk03
        ChkDlg3.ShowDialog()
        ChkDlg3.Dispose()
        Call btnColor(Button2, My.Settings.Chk3ChkedCnt)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        On Error Resume Next
        Dim ChkDlg4 As New FormChk04
        ChkDlg4.ShowDialog()
        ChkDlg4.Dispose()
        Call btnColor(Button3, My.Settings.Chk4ChkedCnt)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        On Error Resume Next
        Dim ChkDlg5 As New FormChk05
        ChkDlg5.ShowDialog()
        ChkDlg5.Dispose()
        Call btnColor(Button4, My.Settings.Chk5ChkedCnt)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        On Error Resume Next
        ' Group 6 is handled by FormChk09, so the form numbers do not follow the group numbers.
        Dim ChkDlg6 As New FormChk09
        ChkDlg6.ShowDialog()
        ChkDlg6.Dispose()
        Call btnColor(Button5, My.Settings.Chk6ChkedCnt)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        On Error Resume Next
        ' Group 7 is handled by FormChk13.
        Dim ChkDlg7 As New FormChk13
        ChkDlg7.ShowDialog()
        ChkDlg7.Dispose()
        Call btnColor(Button6, My.Settings.Chk7ChkedCnt)
    End Sub

    ''' <summary>
    ''' ボタンの色を変更する
    ''' </summary>
    ''' <param name="btn"></param>
    ''' <param name="chkcnt"></param>
    ''' <remarks></remarks>
    Private Sub btnColor(btn As Button, chkcnt As Integer)
        ' There are three states: 0 shows the not-yet-checked caption in black, anything below 99
        ' (negatives included) shows the in-progress caption in black, and 99 or more shows the
        ' completed caption in dim gray. Counts 0, 50 and 120 give each state in turn.
        If chkcnt = 0 Then
            btn.ForeColor = Color.Black
            btn.Text = "未チェック"
        ElseIf chkcnt < 99 Then
            btn.ForeColor = Color.Black
            btn.Text = "改良中"
        Else
            btn.ForeColor = Color.DimGray
            btn.Text = "完成"
        End If
    End Sub

    ''' <summary>
    ''' SaveFileDialog処理
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveFileDialogDisp(ByRef filename As String) As System.Windows.Forms.DialogResult
        'ダイアログボックスのタイトルを指定する
        SaveFileDialog1.Title = "ファイルへ保存"
        '初期表示するディレクトリを指定する
        SaveFileDialog1.InitialDirectory = My.Settings.FileDir
        '初期表示するファイル名を指定する
        SaveFileDialog1.FileName = "bizst_*.sjis"

        'フィルタを設定する
        SaveFileDialog1.Filter = "テキスト ファイル|bizst_*.sjis"

        'デフォルトで表示されるファイルの種類をインデックスで指定する
        SaveFileDialog1.FilterIndex = 1
        'ダイアログを閉じる前にカレントディレクトリを復元するようにする
        SaveFileDialog1.RestoreDirectory = True
        '[ヘルプ]ボタンを表示しない
        SaveFileDialog1.ShowHelp = False
        '存在しないファイルを指定したとき作成するか確認する
        SaveFileDialog1.CreatePrompt = True
        '既存のファイルを指定したとき上書きするか確認する
        SaveFileDialog1.OverwritePrompt = True
        '拡張子を自動的に付ける
        SaveFileDialog1.AddExtension = True

        'ダイアログを表示する
        SaveFileDialogDisp = SaveFileDialog1.ShowDialog()

        '選択されたファイル名を返す
        filename = SaveFileDialog1.FileName

        'フォルダの保存
        If SaveFileDialogDisp = Windows.Forms.DialogResult.OK Then
            ' The folder is stored only on OK and is saved at once, so the next dialog starts
            ' there even if the name is rejected or the write after it fails.
            My.Settings.FileDir = System.IO.Path.GetDirectoryName(filename)
            My.Settings.Save()
        End If

        'オブジェクトを廃棄する
        SaveFileDialog1.Dispose()

    End Function


    ''' <summary>
    ''' OpenFileDiaog処理
    ''' </summary>
    ''' <param name="filename"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function OpenFileDialogDisp(ByRef filename As String) As System.Windows.Forms.DialogResult
        'はじめのファイル名を指定する
        OpenFileDialog1.FileName = "bizst_*.sjis"
        'はじめに表示されるフォルダを指定する
        OpenFileDialog1.InitialDirectory = My.Settings.FileDir
        'フィルタを設定する
        OpenFileDialog1.Filter = "テキスト ファイル|bizst_*.sjis"
        'デフォルトで表示されるファイルの種類を設定する
        OpenFileDialog1.FilterIndex = 2
        'タイトルを設定する
        OpenFileDialog1.Title = "ファイルを開く"
        'ダイアログを閉じる前にカレントディレクトリを復元するようにする
        OpenFileDialog1.RestoreDirectory = True
        '存在しないファイルが指定されたとき警告を表示する
        OpenFileDialog1.CheckFileExists = True
        '存在しないパスが指定されたとき警告を表示する
        OpenFileDialog1.CheckPathExists = True
        'ダイアログを表示する
        OpenFileDialogDisp = OpenFileDialog1.ShowDialog()

        '選択されたファイル名を返す
        filename = OpenFileDialog1.FileName
        'My.Settings.FileDirはOpenFileDialog1.FileNameのディレクトリになるようにする
        If OpenFileDialogDisp = Windows.Forms.DialogResult.OK Then
            ' As in the save dialog, the chosen folder is saved at once on OK; on Cancel filename
            ' still receives the dialog's FileName, but the caller does not use it.
            My.Settings.FileDir = System.IO.Path.GetDirectoryName(filename)
            My.Settings.Save()
        End If

        'オブジェクトを廃棄する
        OpenFileDialog1.Dispose()
    End Function

    ''' <summary>
    ''' 変更チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function HenkouCheck() As Boolean
        ' The result starts as unchanged; only a box that differs from its setting turns it to
        ' False.
        HenkouCheck = True

        ' With SaveFlg True and every box empty, as right after New, the form counts as unchanged
        ' and no comparison is made, even if the settings still hold earlier text.
        If My.Settings.SaveFlg = True And (RichTextBox1.Text = "" And RichTextBox2.Text = "" And RichTextBox3.Text = "" And RichTextBox4.Text = "" And
           RichTextBox5.Text = "" And RichTextBox6.Text = "" And RichTextBox7.Text = "" And RichTextBox8.Text = "" And
           RichTextBox9.Text = "") Then
            'Nothing
        ElseIf My.Settings.MinRchtxtbox1 <> RichTextBox1.Text Or My.Settings.MinRchtxtbox2 <> RichTextBox2.Text Or
           My.Settings.MinRchtxtbox3 <> RichTextBox3.Text Or My.Settings.MinRchtxtbox4 <> RichTextBox4.Text Or
           My.Settings.MinRchtxtbox5 <> RichTextBox5.Text Or My.Settings.MinRchtxtbox6 <> RichTextBox6.Text Or
           My.Settings.MinRchtxtbox7 <> RichTextBox7.Text Or My.Settings.MinRchtxtbox8 <> RichTextBox8.Text Or
           My.Settings.MinRchtxtbox9 <> RichTextBox9.Text Then
            ' A difference clears SaveFlg and saves it, so later checks and the next run see the
            ' data as unsaved even if the caller ignores this result. For example, box 1 holding
            ' "a" against a setting of "b" gives False.
            My.Settings.SaveFlg = False
            My.Settings.Save()
            HenkouCheck = False
        End If
    End Function

    ''' <summary>
    ''' 設定内容を表示に反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDsp()
        ' Only the nine box settings are shown; wizard texts and checklist flags stay in settings.
        RichTextBox1.Text = My.Settings.MinRchtxtbox1
        RichTextBox2.Text = My.Settings.MinRchtxtbox2
        RichTextBox3.Text = My.Settings.MinRchtxtbox3
        RichTextBox4.Text = My.Settings.MinRchtxtbox4
        RichTextBox5.Text = My.Settings.MinRchtxtbox5
        RichTextBox6.Text = My.Settings.MinRchtxtbox6
        RichTextBox7.Text = My.Settings.MinRchtxtbox7
        RichTextBox8.Text = My.Settings.MinRchtxtbox8
        RichTextBox9.Text = My.Settings.MinRchtxtbox9

        ' Captions come from the seven group counts through btnColor; this runs on load, after a
        ' file is read and after a failed read.
        Call btnColor(Button18, My.Settings.Chk1ChkedCnt)
        Call btnColor(Button1, My.Settings.Chk2ChkedCnt)
        Call btnColor(Button2, My.Settings.Chk3ChkedCnt)
        Call btnColor(Button3, My.Settings.Chk4ChkedCnt)
        Call btnColor(Button4, My.Settings.Chk5ChkedCnt)
        Call btnColor(Button5, My.Settings.Chk6ChkedCnt)
        Call btnColor(Button6, My.Settings.Chk7ChkedCnt)

        'ディスプレイを更新する
        Refresh()

        'ウィザードフラグの初期化
        WizFlg = 0

    End Sub

    ''' <summary>
    ''' 表示をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDspClr()
        ' Only the display is blanked; the settings behind the boxes keep their values until
        ' something copies the boxes back.
        RichTextBox1.Text = ""
        RichTextBox2.Text = ""
        RichTextBox3.Text = ""
        RichTextBox4.Text = ""
        RichTextBox5.Text = ""
        RichTextBox6.Text = ""
        RichTextBox7.Text = ""
        RichTextBox8.Text = ""
        RichTextBox9.Text = ""

        ' A count of 0 gives every button the not-yet-checked caption, although the count settings
        ' themselves are not changed.
        Call btnColor(Button18, 0)
        Call btnColor(Button1, 0)
        Call btnColor(Button2, 0)
        Call btnColor(Button3, 0)
        Call btnColor(Button4, 0)
        Call btnColor(Button5, 0)
        Call btnColor(Button6, 0)

        'ディスプレイを更新する
        Refresh()
    End Sub

    ''' <summary>
    ''' チェックボックスの値判定
    ''' </summary>
    ''' <param name="stritem"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetChkboxVal(ByVal stritem As String) As Boolean
        ' The input is trimmed and then compared with "True", so " True " gives True, while
        ' "False" or "1" gives False. Nothing makes Trim fail, and the load handler's error trap
        ' catches that.
        If stritem.Trim = "True" Then
            GetChkboxVal = True
        Else
            GetChkboxVal = False
        End If
    End Function

    ''' <summary>
    ''' チェックボックスの値判定
    ''' </summary>
    ''' <param name="stritem"></param>
    ''' <param name="index"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChkReadStr(ByVal stritem As String, ByVal index As Integer) As Boolean
        ' index is padded to three digits, so 2 becomes MySettings002 and 26 becomes
        ' MySettings026. InStr returns the 1-based position or 0, so any line that contains the
        ' marker anywhere counts, including one with text before it.
        If InStr(stritem, "MySettings" & index.ToString("000")) > 0 Then
            ChkReadStr = True
        Else
            ChkReadStr = False
        End If
    End Function

    ''' <summary>
    ''' 制御による表示可否
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub chkKeyToDsp()
        ' The key menu item is enabled exactly when the editing features are disabled, and the
        ' reverse. Items are looked up by Name in the strip's top-level collection. FormClosing
        ' uses the same equality test to decide whether to prompt.
        If My.Settings.LicenseKey2 = My.Settings.LicenseKey1 Then
            MenuStrip1.Items("SinkiToolStripMenuItem").Enabled = True
            MenuStrip1.Items("FileToolStripMenuItem").Enabled = True
            MenuStrip1.Items("SaveToolStripMenuItem").Enabled = True
            MenuStrip1.Items("ReportToolStripMenuItem").Enabled = True
            MenuStrip1.Items("WizardToolStripMenuItem").Enabled = True
            MenuStrip1.Items("KeyToolStripMenuItem").Enabled = False
            Button18.Enabled = True
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
        Else
            MenuStrip1.Items("SinkiToolStripMenuItem").Enabled = False
            MenuStrip1.Items("FileToolStripMenuItem").Enabled = False
            MenuStrip1.Items("SaveToolStripMenuItem").Enabled = False
            MenuStrip1.Items("ReportToolStripMenuItem").Enabled = False
            MenuStrip1.Items("WizardToolStripMenuItem").Enabled = False
            MenuStrip1.Items("KeyToolStripMenuItem").Enabled = True
            Button18.Enabled = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            Button6.Enabled = False
        End If
    End Sub

End Class
