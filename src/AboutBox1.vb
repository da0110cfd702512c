''' <summary>
''' Shows the program's title and version, from the assembly properties in StartupTool.vbproj.
''' </summary>
Public Class AboutBox1

    '起動処理
    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Call Me.Close()
    End Sub

End Class
