''' <summary>
''' Licence registration: the key typed here is stored in LicenseKey2, and Form1 unlocks its editing
''' features only when it equals LicenseKey1, the key issued to this copy.
''' </summary>
Public Class FrmKey

    '登録
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("ライセンスキーを入力してください。")
            Exit Sub
        End If

        My.Settings.LicenseKey2 = TextBox1.Text
        My.Settings.Save()

        Call Me.Close()
    End Sub

    'キャンセル
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call Me.Close()
    End Sub

End Class
