''' <summary>
''' Process column self-check. Its nine items map to Chk4ChkedList1 to 9 by position.
''' </summary>
Public Class FormChk04

    '起動処理
    Private Sub FormChk04_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Re-reads the stored values before ticking the list, so ticks that were toggled and then
        ' cancelled earlier are not shown again and the dialog opens with the last saved state.
        My.Settings.Reload()

        'CheckedListBox1
        Call CheckedListBox1.SetItemChecked(0, My.Settings.Chk4ChkedList1)
        ' List index k holds Chk4ChkedList(k+1); the list needs at least nine items, or
        ' SetItemChecked throws ArgumentOutOfRangeException.
        Call CheckedListBox1.SetItemChecked(1, My.Settings.Chk4ChkedList2)
        Call CheckedListBox1.SetItemChecked(2, My.Settings.Chk4ChkedList3)
        Call CheckedListBox1.SetItemChecked(3, My.Settings.Chk4ChkedList4)
        Call CheckedListBox1.SetItemChecked(4, My.Settings.Chk4ChkedList5)
        Call CheckedListBox1.SetItemChecked(5, My.Settings.Chk4ChkedList6)
        Call CheckedListBox1.SetItemChecked(6, My.Settings.Chk4ChkedList7)
        Call CheckedListBox1.SetItemChecked(7, My.Settings.Chk4ChkedList8)
        Call CheckedListBox1.SetItemChecked(8, My.Settings.Chk4ChkedList9)

    End Sub

    'ボタン処理
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        My.Settings.Chk4ChkedList1 = CheckedListBox1.GetItemChecked(0)
        My.Settings.Chk4ChkedList2 = CheckedListBox1.GetItemChecked(1)
        My.Settings.Chk4ChkedList3 = CheckedListBox1.GetItemChecked(2)
        My.Settings.Chk4ChkedList4 = CheckedListBox1.GetItemChecked(3)
        My.Settings.Chk4ChkedList5 = CheckedListBox1.GetItemChecked(4)
        My.Settings.Chk4ChkedList6 = CheckedListBox1.GetItemChecked(5)
        My.Settings.Chk4ChkedList7 = CheckedListBox1.GetItemChecked(6)
        My.Settings.Chk4ChkedList8 = CheckedListBox1.GetItemChecked(7)
        My.Settings.Chk4ChkedList9 = CheckedListBox1.GetItemChecked(8)

        ' A complete list is stored as 99 rather than its size: all nine ticked gives 99, eight
        ' ticked gives 8, none gives 0.
        If CheckedListBox1.CheckedItems.Count = CheckedListBox1.Items.Count Then
            My.Settings.Chk4ChkedCnt = 99
        Else
            My.Settings.Chk4ChkedCnt = CheckedListBox1.CheckedItems.Count
        End If

        ' SaveFlg is cleared on OK only; the cancel path leaves it as it was.
        My.Settings.SaveFlg = False     '連動するSetting変数に対しユーザーの変更を反映させるときに「True」とする

        ' Save writes the values to user.config, and Reload then refreshes the in-memory settings
        ' from that file.
        My.Settings.Save()
        My.Settings.Reload()

        Call Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without touching My.Settings, so any ticks changed in this session are lost.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call Me.Close()

    End Sub


End Class
