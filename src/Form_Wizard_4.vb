''' <summary>
''' ツール 4/4 (プロセス). Its boxes go to main boxes 9, 6 and 3 (see ToolWizard in Form1).
''' </summary>
Public Class Form_Wizard_4

    '起動処理
    Private Sub Form_Wizard_4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = My.Settings.Wiz4Rchtxtbox1
        RichTextBox2.Text = My.Settings.Wiz4Rchtxtbox2
        RichTextBox3.Text = My.Settings.Wiz4Rchtxtbox3
    End Sub

    '入力内容の保存
    Private Sub SaveWiz()
        My.Settings.Wiz4Rchtxtbox1 = RichTextBox1.Text
        My.Settings.Wiz4Rchtxtbox2 = RichTextBox2.Text
        My.Settings.Wiz4Rchtxtbox3 = RichTextBox3.Text
        My.Settings.Save()
    End Sub

    '完了
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call SaveWiz()
        WizFlg = 0
        Call Me.Close()
    End Sub

    '戻る
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Call SaveWiz()
        WizFlg = 3
        Call Me.Close()
    End Sub

    'キャンセル: nothing is stored
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WizFlg = -1
        Call Me.Close()
    End Sub

End Class
