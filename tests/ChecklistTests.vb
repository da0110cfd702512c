''' <summary>
''' Checks the self-check dialogs opened from the main window's seven buttons. Each test queues
''' actions with Ui.Answer, then presses a button. The dialog that opens runs the next queued
''' action, and the test reads back the stored ticks, the count, SaveFlg and the button caption.
''' Tick builds the usual action: tick some items and press OK.
''' </summary>
Public Class ChecklistTests

    ' Ticks the given items of the self-check list on top and presses OK.
    Private Function Tick(ParamArray items As Integer()) As Action(Of Form)
        ' The returned action only ticks items and never unticks any, so items already ticked from
        ' stored settings stay ticked.
        Return Sub(d)
                   Dim list = Find(Of CheckedListBox)(d)
                   For Each i In items
                       list.SetItemChecked(i, True)
                   Next
                   Click(d, "OK")
               End Sub
    End Function

    <Fact>
    Public Sub SomeTicksAreStoredWithTheirCountAndTheButtonShowsWorkInProgress()
        ' Settings are reset to their defaults and the copy is registered, so the buttons are
        ' enabled and every tick starts unticked.
        Dim main = Ui.Start()
        ' Button1 opens the Chk2 list, which has eight items; two ticks give a count of 2, not 99.
        Ui.Answer(Tick(0, 2))
        main.Button1.PerformClick()
        ' Zero means the one queued action ran and no unexpected dialog had to be closed.
        Assert.Equal(0, Unanswered)
        Assert.True(Settings.Chk2ChkedList1)
        Assert.False(Settings.Chk2ChkedList2)
        Assert.True(Settings.Chk2ChkedList3)
        Assert.Equal(2, Settings.Chk2ChkedCnt)
        Assert.False(Settings.SaveFlg)
        Assert.Equal("改良中", main.Button1.Text)
        main.Hide()
    End Sub

    <Fact>
    Public Sub EachListOpensWithItsStoredTicksAndAllTickedGives99AndComplete()
        ' Each of the seven lists starts with only its first item stored as ticked.
        Dim main = Ui.Start(True, Sub()
                                      For k = 1 To 7
                                          Settings("Chk" & k & "ChkedList1") = True
                                      Next
                                  End Sub)
        Dim buttons As Button() = {main.Button18, main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6}
        ' Item counts per list in button order, for example Button3 opens the nine-item Chk4 list.
        Dim sizes As Integer() = {6, 8, 7, 9, 3, 4, 7}
        For k = 1 To 7
            Dim shownFirst As Boolean = False
            Ui.Answer(Sub(d)
                          Dim list = Find(Of CheckedListBox)(d)
                          ' Read before Tick changes anything, so it proves the dialog loaded
                          ' exactly the one stored tick.
                          shownFirst = list.GetItemChecked(0) AndAlso list.CheckedItems.Count = 1
                          Tick(Enumerable.Range(0, list.Items.Count).ToArray())(d)
                      End Sub)
            buttons(k - 1).PerformClick()
            Assert.True(shownFirst, "list " & k & " shows its stored tick")
            Assert.Equal(99, Settings("Chk" & k & "ChkedCnt"))
            ' The last index, size minus one, must land in ChkedList(size), for example
            ' Chk4ChkedList9, which ties each list's length to its settings.
            Assert.True(Settings("Chk" & k & "ChkedList" & sizes(k - 1)))
            Assert.Equal("完成", buttons(k - 1).Text)
        Next
        main.Hide()
    End Sub

    <Fact>
    Public Sub CancelStoresNothing()
        ' A preset count of 1 shows whether cancelling overwrites it.
        Dim main = Ui.Start(True, Sub() Settings.Chk4ChkedCnt = 1)
        Ui.Answer(Sub(d)
                      Find(Of CheckedListBox)(d).SetItemChecked(3, True)
                      Click(d, "キャンセル")
                  End Sub)
        main.Button3.PerformClick()
        Assert.Equal(0, Unanswered)
        Assert.False(Settings.Chk4ChkedList4)
        Assert.Equal(1, Settings.Chk4ChkedCnt)
        ' Stays as Start left it, because only OK clears SaveFlg.
        Assert.True(Settings.SaveFlg)
        Assert.Equal("改良中", main.Button3.Text)
        main.Hide()
    End Sub

End Class
