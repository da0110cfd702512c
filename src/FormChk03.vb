''' <summary>
''' Shows seven saved on/off flags in a checked list box and saves the user's edits. Load copies the
''' flags into items 0–6, and Button1 writes them back with a checked count and clears SaveFlg
''' before saving. Button2 closes without saving, so any edits are dropped.
''' </summary>
Public Class FormChk03

    '起動処理
    Private Sub FormChk03_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reload discards unsaved in-memory changes before the list is filled.
        My.Settings.Reload()

        'CheckedListBox1
        Call CheckedListBox1.SetItemChecked(0, My.Settings.Chk3ChkedList1)
        Call CheckedListBox1.SetItemChecked(1, My.Settings.Chk3ChkedList2)
        Call CheckedListBox1.SetItemChecked(2, My.Settings.Chk3ChkedList3)
        Call CheckedListBox1.SetItemChecked(3, My.Settings.Chk3ChkedList4)
        Call CheckedListBox1.SetItemChecked(4, My.Settings.Chk3ChkedList5)
        Call CheckedListBox1.SetItemChecked(5, My.Settings.Chk3ChkedList6)
        Call CheckedListBox1.SetItemChecked(6, My.Settings.Chk3ChkedList7)

    End Sub

    'ボタン処理
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        My.Settings.Chk3ChkedList1 = CheckedListBox1.GetItemChecked(0)
        My.Settings.Chk3ChkedList2 = CheckedListBox1.GetItemChecked(1)
        My.Settings.Chk3ChkedList3 = CheckedListBox1.GetItemChecked(2)
        My.Settings.Chk3ChkedList4 = CheckedListBox1.GetItemChecked(3)
        My.Settings.Chk3ChkedList5 = CheckedListBox1.GetItemChecked(4)
        My.Settings.Chk3ChkedList6 = CheckedListBox1.GetItemChecked(5)
        My.Settings.Chk3ChkedList7 = CheckedListBox1.GetItemChecked(6)

        ' When every item is checked, the value becomes 99 rather than 7; otherwise the plain
        ' count is kept, so 3 of 7 gives 3.
        If CheckedListBox1.CheckedItems.Count = CheckedListBox1.Items.Count Then
            My.Settings.Chk3ChkedCnt = 99
        Else
            My.Settings.Chk3ChkedCnt = CheckedListBox1.CheckedItems.Count
        End If

        My.Settings.SaveFlg = False     '連動するSetting変数に対しユーザーの変更を反映させるときに「True」とする

        ' Save persists the values, and Reload re-reads them so later readers in this run see the
        ' stored state.
        My.Settings.Save()
        My.Settings.Reload()

        Call Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call Me.Close()

    End Sub


End Class
