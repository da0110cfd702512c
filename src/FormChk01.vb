''' <summary>
''' Shows six saved on/off flags in a checked list box and saves the user's edits. Load copies the
''' flags into items 0–5, and Button1 writes them back with a checked count and clears SaveFlg
''' before saving. Button2 closes without saving, so any edits are dropped.
''' </summary>
Public Class FormChk01


    '起動処理
    Private Sub FormChk01_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reload discards unsaved in-memory setting changes, so the list shows only persisted
        ' values.
        My.Settings.Reload()

        'CheckedListBox1
        Call CheckedListBox1.SetItemChecked(0, My.Settings.Chk1ChkedList1)
        Call CheckedListBox1.SetItemChecked(1, My.Settings.Chk1ChkedList2)
        Call CheckedListBox1.SetItemChecked(2, My.Settings.Chk1ChkedList3)
        Call CheckedListBox1.SetItemChecked(3, My.Settings.Chk1ChkedList4)
        Call CheckedListBox1.SetItemChecked(4, My.Settings.Chk1ChkedList5)
        Call CheckedListBox1.SetItemChecked(5, My.Settings.Chk1ChkedList6)

    End Sub

    'ボタン処理
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        My.Settings.Chk1ChkedList1 = CheckedListBox1.GetItemChecked(0)
        My.Settings.Chk1ChkedList2 = CheckedListBox1.GetItemChecked(1)
        My.Settings.Chk1ChkedList3 = CheckedListBox1.GetItemChecked(2)
        My.Settings.Chk1ChkedList4 = CheckedListBox1.GetItemChecked(3)
        My.Settings.Chk1ChkedList5 = CheckedListBox1.GetItemChecked(4)
        My.Settings.Chk1ChkedList6 = CheckedListBox1.GetItemChecked(5)

        ' When every item is checked, the value stored is 99 rather than the count: 6 of 6 gives
        ' 99, and 4 of 6 gives 4.
        If CheckedListBox1.CheckedItems.Count = CheckedListBox1.Items.Count Then
            My.Settings.Chk1ChkedCnt = 99
        Else
            My.Settings.Chk1ChkedCnt = CheckedListBox1.CheckedItems.Count
        End If

        My.Settings.SaveFlg = False     '連動するSetting変数に対しユーザーの変更を反映させるときに「True」とする

        ' Save persists the values, and Reload then re-reads them.
        My.Settings.Save()
        My.Settings.Reload()

        Call Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call Me.Close()

    End Sub


End Class
