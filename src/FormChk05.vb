''' <summary>
''' Who row self-check. Its three items map to Chk5ChkedList1 to 3 by position.
''' </summary>
Public Class FormChk05

    '起動処理
    Private Sub FormChk05_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Discards in-memory changes that were never saved, so the three boxes show what was last
        ' stored.
        My.Settings.Reload()

        'CheckedListBox1
        Call CheckedListBox1.SetItemChecked(0, My.Settings.Chk5ChkedList1)
        ' Item k of the list pairs with Chk5ChkedList(k+1); a list with fewer than three items
        ' makes SetItemChecked throw.
        Call CheckedListBox1.SetItemChecked(1, My.Settings.Chk5ChkedList2)
        Call CheckedListBox1.SetItemChecked(2, My.Settings.Chk5ChkedList3)

    End Sub

    'ボタン処理
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        My.Settings.Chk5ChkedList1 = CheckedListBox1.GetItemChecked(0)
        My.Settings.Chk5ChkedList2 = CheckedListBox1.GetItemChecked(1)
        My.Settings.Chk5ChkedList3 = CheckedListBox1.GetItemChecked(2)

        ' With three items, a full list is stored as 99 instead of 3; two ticked stores 2.
        If CheckedListBox1.CheckedItems.Count = CheckedListBox1.Items.Count Then
            My.Settings.Chk5ChkedCnt = 99
        Else
            My.Settings.Chk5ChkedCnt = CheckedListBox1.CheckedItems.Count
        End If

        My.Settings.SaveFlg = False     '連動するSetting変数に対しユーザーの変更を反映させるときに「True」とする

        My.Settings.Save()
        My.Settings.Reload()

        Call Me.Close()

    End Sub

    ''' <summary>
    ''' Cancel writes nothing, so the stored ticks and count stay as they were.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call Me.Close()

    End Sub


End Class
