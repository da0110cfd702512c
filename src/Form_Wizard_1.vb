''' <summary>
''' ツール 1/4 (顧客価値). Boxes 1 to 6 are six questions about main box 1 (「誰」が用事を抱えているか) and go to its end;
''' box 7 goes to main box 4 (see ToolWizard in Form1).
''' </summary>
Public Class Form_Wizard_1

    '起動処理
    Private Sub Form_Wizard_1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = My.Settings.Wiz1Rchtxtbox1
        RichTextBox2.Text = My.Settings.Wiz1Rchtxtbox2
        RichTextBox3.Text = My.Settings.Wiz1Rchtxtbox3
        RichTextBox4.Text = My.Settings.Wiz1Rchtxtbox4
        RichTextBox5.Text = My.Settings.Wiz1Rchtxtbox5
        RichTextBox6.Text = My.Settings.Wiz1Rchtxtbox6
        RichTextBox7.Text = My.Settings.Wiz1Rchtxtbox7
    End Sub

    '入力内容の保存
    Private Sub SaveWiz()
        My.Settings.Wiz1Rchtxtbox1 = RichTextBox1.Text
        My.Settings.Wiz1Rchtxtbox2 = RichTextBox2.Text
        My.Settings.Wiz1Rchtxtbox3 = RichTextBox3.Text
        My.Settings.Wiz1Rchtxtbox4 = RichTextBox4.Text
        My.Settings.Wiz1Rchtxtbox5 = RichTextBox5.Text
        My.Settings.Wiz1Rchtxtbox6 = RichTextBox6.Text
        My.Settings.Wiz1Rchtxtbox7 = RichTextBox7.Text
        My.Settings.Save()
    End Sub

    '次へ
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call SaveWiz()
        WizFlg = 2
        Call Me.Close()
    End Sub

    'キャンセル: nothing is stored
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WizFlg = -1
        Call Me.Close()
    End Sub

End Class
