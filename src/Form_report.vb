''' <summary>
''' Shows the document that Form1 built in ReportTxt_old and saves it to a Shift_JIS text file.
''' </summary>
Public Class Form_report

    '起動処理
    Private Sub Form_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBox1.Text = ReportTxt_old
    End Sub

    'ファイルへ保存
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveFileDialog1.Title = "ファイルへ保存"
        SaveFileDialog1.Filter = "テキスト ファイル|*.txt"
        SaveFileDialog1.FileName = "report.txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            IO.File.WriteAllText(SaveFileDialog1.FileName, ReportTxt_old, System.Text.Encoding.GetEncoding("shift_jis"))
        End If
    End Sub

    '閉じる
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Call Me.Close()
    End Sub

End Class
