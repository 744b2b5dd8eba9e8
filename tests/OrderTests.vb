Imports Xunit
Imports RakuRaku農業生活

''' <summary>The order screen as Main's 注文管理 opens it, on a fresh database.</summary>
Public Class OrderTests
    Inherits DatabaseTest

    ' Customer 1 sends to customer 2; customer 3 is a sender without recipients. A 野菜 item at 333 yen.
    Public Sub New()
        ' Each array supplies the ID, name and phone number for the three placeholders, in that
        ' order; the SenderOnly insert reuses the same three values for every customer except ID
        ' 2.
        For Each c In {({1, "山田太郎", "03-1111-1111"}), ({2, "佐藤花子", "03-2222-2222"}), ({3, "鈴木一郎", "03-3333-3333"})}
            Db.Exec("INSERT INTO Customer (ID,名前,フリガナ,連名,郵便番号,住所1,住所2,電話番号,Fax番号) VALUES (?,?,'','','100-0001','東京都','1-1',?,'')", c)
            If c(0) <> 2 Then Db.Exec("INSERT INTO SenderOnly VALUES (?,?,'',?)", c)
        Next
        ' Only sender 1 has a Sender row, paired with recipient 2; sender 3 has none, which is
        ' what the phone-search test relies on.
        Db.Exec("INSERT INTO Sender VALUES (1,'山田太郎','','','100-0001','東京都','1-1','03-1111-1111','',2,'佐藤花子','','','100-0001','東京都','1-1','03-2222-2222','')")
        Db.Exec("INSERT INTO ItemCategory VALUES ('果物'), ('野菜')")
        Db.Exec("INSERT INTO Item (商品名,カテゴリ,価格,販売時期) VALUES ('トマト','野菜',333,'一年中')")
    End Sub

    Private Shared Sub AddOrder(ByVal day As Date, ByVal senderId As Integer)
        ' Every order is the same line of one tomato, 333 + 26 tax = 359; only the date and the
        ' sender ID vary.
        Db.Exec("INSERT INTO MainOrder (日付,送り主ID,送り主,お届け先ID,お届け先,お届け先電話番号,商品名,商品カテゴリ,数量,小計,消費税,合計) VALUES (?,?,'送り主',2,'佐藤花子','03-2222-2222','トマト','野菜','1',333,26,359)", day, senderId)
    End Sub

    ''' <summary>The 注文一覧 tab, whose buttons click only when it is shown.</summary>
    Private Shared Function OpenList() As Order
        Dim f = Dialogs.Open(New Order())
        ' The list tab is selected before returning, since its buttons act only when it is shown.
        f.TabControl1.SelectedTab = f.TabPage2
        Return f
    End Function

    ''' <summary>設定 of sender 1, then one line of count tomatoes.</summary>
    Private Shared Function AddLine(ByVal f As Order, ByVal count As Integer) As Order
        ' The sender is chosen by its value as a string; 設定 is pressed only while the sender group
        ' is still enabled, because after the first line the group is disabled and AddLine can be
        ' called again on the same form.
        f.senderbox.SelectedValue = "1"
        If f.sendergroup.Enabled Then f.settingbtn.PerformClick()
        f.itemcategorybox.SelectedValue = "野菜"
        f.ordernum.Value = count
        f.addbtn.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub PhoneSearchFindsASenderWhoseSettingSaysThereAreNoRecipients()
        Dim f = Dialogs.Open(New Order())
        ' The phone number is entered in three parts, which must match sender 3's stored
        ' 03-3333-3333.
        f.phonebox1.Text = "03" : f.phonebox2.Text = "3333" : f.phonebox3.Text = "3333"
        f.phonesearchbtn.PerformClick()
        Assert.Equal("3", f.senderbox.SelectedValue)
        f.settingbtn.PerformClick()
        ' Sender 3 has no Sender row, so 設定 reports that there are no recipients and the order
        ' group stays disabled.
        Assert.StartsWith("お届け先がありません", d.Messages.Last())
        Assert.False(f.ordergroup.Enabled)
    End Sub

    <Fact>
    Public Sub LinesAreAddedOneIsDeletedAndClearEmptiesTheBoxes()
        ' Two lines are added, of 1 and 2 tomatoes, making subtotals 333 and 666.
        Dim f = AddLine(AddLine(Dialogs.Open(New Order()), 1), 2)
        Assert.Equal(2, f.suborderDataGridView.Rows.Count)
        Assert.False(f.sendergroup.Enabled)
        ' Row 0, the single tomato, is made current so the delete removes it; the remaining line's
        ' cell 9 holds the subtotal as the text "666".
        f.suborderDataGridView.CurrentCell = f.suborderDataGridView.Rows(0).Cells(0)
        f.orderdeletebtn.PerformClick()
        Assert.Equal("666", f.suborderDataGridView.Rows.Cast(Of DataGridViewRow).Single().Cells(9).Value)
        ' Deleting the last line re-enables the sender group, so a new sender can be set once the
        ' list is empty.
        f.orderdeletebtn.PerformClick()
        Assert.True(f.sendergroup.Enabled)
        f.clearbtn.PerformClick()
        ' Clear leaves the recipient, category and item boxes with no selection (-1), the count at
        ' 0 and the price empty.
        Assert.Equal({-1, -1, -1}, {f.destbox.SelectedIndex, f.itemcategorybox.SelectedIndex, f.itembox.SelectedIndex})
        Assert.Equal(0D, f.ordernum.Value)
        Assert.Equal("", f.pricebox.Text)
    End Sub

    <Theory>
    <InlineData(True, 79)>
    <InlineData(False, 0)>
    Public Sub SubmitStoresTheLinesWithTheTaxRowsRule(ByVal taxOn As Boolean, ByVal tax As Integer)
        ' The Tax table's 商品価格 flag switches tax on goods; 3 tomatoes at 333 make 999, taxed 79
        ' when on and 0 when off, so the total is 1078 or 999.
        Db.Exec("UPDATE Tax SET 商品価格 = ?", taxOn)
        Dim f = AddLine(Dialogs.Open(New Order()), 3)
        f.ordersubmitbtn.PerformClick()
        Assert.Equal(0, f.suborderDataGridView.Rows.Count)
        Assert.True(f.sendergroup.Enabled)
        ' Submitting empties the line list, re-enables the sender group and adds one row to the
        ' list tab's grid.
        Assert.Equal(1, f.MainOrderDataGridView.Rows.Count)
        ' 999 × 8 % = 79.92, rounded down.
        Assert.Equal($"{Today:yyyy-MM-dd}|1|山田太郎|03-1111-1111|2|佐藤花子|03-2222-2222|トマト|野菜|3|999|{tax}|{999 + tax}",
                     Db.Scalar("SELECT date(日付)||'|'||送り主ID||'|'||送り主||'|'||送り主電話番号||'|'||お届け先ID||'|'||お届け先||'|'||お届け先電話番号||'|'||商品名||'|'||商品カテゴリ||'|'||数量||'|'||小計||'|'||消費税||'|'||合計 FROM MainOrder"))
    End Sub

    <Fact>
    Public Sub EditChangesTheOrderThroughOrderEdit()
        ' The order is dated in the past, so only the edit and not today's date is under test.
        AddOrder(#4/10/2024#, 1)
        Dim f = OpenList()
        d.Answer(New Action(Of Form)(Sub(form)
                                         Dim edit = DirectCast(form, OrderEdit)
                                         ' An empty price makes the first add report a wrong
                                         ' number; with 2 tomatoes the second add stores 2 × 333 =
                                         ' 666.
                                         edit.pricebox.Text = ""
                                         edit.addbtn.PerformClick()
                                         edit.ordernum.Value = 2
                                         edit.addbtn.PerformClick()
                                     End Sub))
        f.editbtn.PerformClick()
        Assert.Equal({"記入された数値が間違っている可能性があります。もう一度お確かめ下さい。", "注文を編集しました。"}, d.Messages)
        Assert.Equal("2|666", Db.Scalar("SELECT 数量||'|'||小計 FROM MainOrder"))
        ' Column 23 of the list grid shows the new subtotal 666 once the grid is reloaded.
        Assert.Equal(666D, f.MainOrderDataGridView.Rows(0).Cells(23).Value)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheOrderAfterYesThenSaysThereIsNone()
        AddOrder(#4/10/2024#, 1)
        Dim f = OpenList()
        ' Yes answers the delete confirmation; the second press finds no rows and reports that
        ' there is nothing to delete.
        d.Answer(DialogResult.Yes)
        f.deletebtn.PerformClick()
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM MainOrder"))
        Assert.Equal(0, f.MainOrderDataGridView.Rows.Count)
        f.deletebtn.PerformClick()
        Assert.StartsWith("削除するデータがありません", d.Messages.Last())
    End Sub

    <Fact>
    Public Sub SearchShowsTheSendersOrdersOnTheDatesAndDisplayAllShowsAll()
        ' Sender 1's orders at 4/10 8:00 and 4/30 20:00 fall outside the chosen times of day but
        ' are still found, so the search compares whole dates; 5/1 is outside the range and sender
        ' 3's 4/15 order belongs to another sender.
        AddOrder(#4/10/2024 8:00:00 AM#, 1)
        AddOrder(#4/30/2024 8:00:00 PM#, 1)
        AddOrder(#5/1/2024#, 1)
        AddOrder(#4/15/2024#, 3)
        Dim f = OpenList()
        f.sendersearchbox.SelectedValue = "1"
        f.startdatebox.Value = #4/10/2024 12:00:00 PM#
        f.lastdatebox.Value = #4/30/2024 9:00:00 AM#
        f.categorysearchbtn.PerformClick()
        Assert.Equal({#4/10/2024 8:00:00 AM#, #4/30/2024 8:00:00 PM#}, f.MainOrderDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDate(r.Cells(1).Value)))
        f.displayallbtn.PerformClick()
        ' Display all brings back all four orders, whatever the sender or date.
        Assert.Equal(4, f.MainOrderDataGridView.Rows.Count)
    End Sub
End Class
