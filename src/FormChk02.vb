''' <summary>
''' Shows eight saved on/off flags in a checked list box and saves the user's edits. Load copies the
''' flags into items 0–7, which the list must contain or SetItemChecked throws. Button1 writes them
''' back with a checked count and clears SaveFlg before saving. Button2 closes without saving, so
''' any edits are dropped.
''' </summary>
Public Class FormChk02

    '起動処理
    Private Sub FormChk02_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reload discards unsaved in-memory setting changes, so the boxes show only persisted
        ' values.
        My.Settings.Reload()

        'CheckedListBox1
        Call CheckedListBox1.SetItemChecked(0, My.Settings.Chk2ChkedList1)
        Call CheckedListBox1.SetItemChecked(1, My.Settings.Chk2ChkedList2)
        Call CheckedListBox1.SetItemChecked(2, My.Settings.Chk2ChkedList3)
        Call CheckedListBox1.SetItemChecked(3, My.Settings.Chk2ChkedList4)
        Call CheckedListBox1.SetItemChecked(4, My.Settings.Chk2ChkedList5)
        Call CheckedListBox1.SetItemChecked(5, My.Settings.Chk2ChkedList6)
        Call CheckedListBox1.SetItemChecked(6, My.Settings.Chk2ChkedList7)
        Call CheckedListBox1.SetItemChecked(7, My.Settings.Chk2ChkedList8)

    End Sub

    'ボタン処理
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        My.Settings.Chk2ChkedList1 = CheckedListBox1.GetItemChecked(0)
        My.Settings.Chk2ChkedList2 = CheckedListBox1.GetItemChecked(1)
        My.Settings.Chk2ChkedList3 = CheckedListBox1.GetItemChecked(2)
        My.Settings.Chk2ChkedList4 = CheckedListBox1.GetItemChecked(3)
        My.Settings.Chk2ChkedList5 = CheckedListBox1.GetItemChecked(4)
        My.Settings.Chk2ChkedList6 = CheckedListBox1.GetItemChecked(5)
        My.Settings.Chk2ChkedList7 = CheckedListBox1.GetItemChecked(6)
        My.Settings.Chk2ChkedList8 = CheckedListBox1.GetItemChecked(7)

        ' When all items are checked, the sentinel 99 is stored instead of the count: 8 of 8 gives
        ' 99, 5 of 8 gives 5, and none checked gives 0.
        If CheckedListBox1.CheckedItems.Count = CheckedListBox1.Items.Count Then
            My.Settings.Chk2ChkedCnt = 99
        Else
            My.Settings.Chk2ChkedCnt = CheckedListBox1.CheckedItems.Count
        End If

        My.Settings.SaveFlg = False     '連動するSetting変数に対しユーザーの変更を反映させるときに「True」とする

        My.Settings.Save()
        My.Settings.Reload()

        Call Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without touching any settings.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Call Me.Close()

    End Sub


End Class
