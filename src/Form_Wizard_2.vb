''' <summary>
''' ツール 2/4 (アピール). Its three boxes are questions about main box 7 (「どのように」特徴をアピールするか) and go to its
''' end (see ToolWizard in Form1).
''' </summary>
Public Class Form_Wizard_2

    '起動処理
    Private Sub Form_Wizard_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = My.Settings.Wiz2Rchtxtbox1
        RichTextBox2.Text = My.Settings.Wiz2Rchtxtbox2
        RichTextBox3.Text = My.Settings.Wiz2Rchtxtbox3
    End Sub

    '入力内容の保存
    Private Sub SaveWiz()
        My.Settings.Wiz2Rchtxtbox1 = RichTextBox1.Text
        My.Settings.Wiz2Rchtxtbox2 = RichTextBox2.Text
        My.Settings.Wiz2Rchtxtbox3 = RichTextBox3.Text
        My.Settings.Save()
    End Sub

    '次へ
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call SaveWiz()
        WizFlg = 3
        Call Me.Close()
    End Sub

    '戻る
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Call SaveWiz()
        WizFlg = 1
        Call Me.Close()
    End Sub

    'キャンセル: nothing is stored
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WizFlg = -1
        Call Me.Close()
    End Sub

End Class
