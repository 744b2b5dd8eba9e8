Imports Xunit
Imports RakuRaku農業生活

''' <summary>商品管理 (Item, ItemEdit), opened as Main's 商品管理 button opens it, on a database with two categories.</summary>
Public Class ItemTests
    Inherits DatabaseTest

    ''' <summary>
    ''' Both categories exist before Item opens, so its category boxes can offer them.
    ''' </summary>
    Public Sub New()
        Db.Exec("INSERT INTO ItemCategory (カテゴリ名) VALUES ('野菜'), ('果物')")
    End Sub

    <Fact>
    Public Sub SubmitChecksTheFieldsRefusesADuplicateAndStoresThePeriodText()
        ' A stored トマト row with an 8-month period is the duplicate that one later submit runs
        ' into.
        Db.Exec("INSERT INTO Item (商品名, カテゴリ, 価格, 販売時期) VALUES ('トマト', '野菜', 1200, '4月の中旬頃から8ヶ月間')")
        Dim f = Dialogs.Open(New Item())
        ' Submitting with every box empty gives the required-field message first.
        f.submitbtn.PerformClick()
        f.itembox.Text = "トマト"
        f.categorybox.Text = "野菜"
        f.salesperiod1.Text = "4月"
        ' Full-width "１，２００" contains a comma, so Leave reports the digits-only message and
        ' empties the box, as the next assertion shows.
        f.pricebox.Text = "１，２００"
        Dialogs.Leave(f.pricebox)
        Assert.Equal("", f.pricebox.Text)
        ' Full-width digits without a separator pass the Leave check.
        f.pricebox.Text = "１２００"
        Dialogs.Leave(f.pricebox)
        ' With only the month of the period filled in, the submit reports a missing period.
        f.submitbtn.PerformClick()
        f.salesperiod2.Text = "中旬"
        f.salesperiod3.Text = "8ヶ月間"
        ' This submit matches the stored row down to its period text and is refused; changing only
        ' the month count to 9ヶ月間 lets the next submit add the item, so the duplicate check
        ' includes the period.
        f.submitbtn.PerformClick()
        f.salesperiod3.Text = "9ヶ月間"
        f.submitbtn.PerformClick()
        Assert.Equal({"必須項目に記入されておりません。もう一度お確かめ下さい。",
                      "数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。",
                      "販売期間に記入漏れがあるようです。もう一度お確かめ下さい。",
                      "その商品は既に登録されております。もう一度お確かめ下さい。",
                      "1件の商品を追加しました"}, d.Messages)
        ' The stored period joins the three boxes as month + "の" + part of the month + "頃から" +
        ' length, e.g. 4月 + の + 中旬 + 頃から + 9ヶ月間; the new row is 商品ID 2 because the seeded row took
        ' 1.
        Assert.Equal("4月の中旬頃から9ヶ月間", Db.Scalar("SELECT 販売時期 FROM Item WHERE 商品ID = 2"))
        Assert.Equal(2, f.ItemDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub CategoryFilterShowsOnlyThatCategoryUntilAllIsChosen()
        Db.Exec("INSERT INTO Item (商品名, カテゴリ, 価格, 販売時期) VALUES ('トマト', '野菜', 200, '一年中'), ('りんご', '果物', 300, '一年中')")
        Dim f = Dialogs.Open(New Item())
        ' Setting the filter box's Text is enough to refilter the grid; cell 1 is the item name.
        f.categorydisplaybox.Text = "果物"
        Assert.Equal(1, f.ItemDataGridView.Rows.Count)
        Assert.Equal("りんご", f.ItemDataGridView.Rows(0).Cells(1).Value)
        f.categorydisplaybox.Text = "すべて表示"
        Assert.Equal(2, f.ItemDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditThroughItemEditKeepsAMonthsLongPeriodAndStoresTheNewPrice()
        Db.Exec("INSERT INTO Item (商品名, カテゴリ, 価格, 販売時期) VALUES ('トマト', '野菜', 200, '4月の上旬頃から8ヶ月間')")
        Dim f = Dialogs.Open(New Item())
        Dim shown As String = Nothing
        ' The order of the queued answers matters: the DialogResult answers the edit confirmation
        ' message box, and the Action then works the ItemEdit form that follows it.
        d.Answer(DialogResult.Yes, New Action(Of Form)(
            Sub(form)
                Dim edit = CType(form, ItemEdit)
                ' Capturing salesperiod3 shows that ItemEdit splits the stored "4月の上旬頃から8ヶ月間" back
                ' into its parts, with the length as 8ヶ月間.
                shown = edit.salesperiod3.Text
                edit.pricebox.Text = "250"
                edit.editbtn.PerformClick()
                form.Close()
            End Sub))
        f.itemeditbtn.PerformClick()
        Assert.Equal("8ヶ月間", shown)
        Assert.Equal({"トマト のデータを編集します。よろしいですか？", "編集しました"}, d.Messages)
        Assert.Equal(250D, Db.Scalar("SELECT 価格 FROM Item"))
        ' Only the price changed; the period is written back unchanged.
        Assert.Equal("4月の上旬頃から8ヶ月間", Db.Scalar("SELECT 販売時期 FROM Item"))
        Assert.Equal(250D, f.ItemDataGridView.Rows(0).Cells(3).Value)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenItem()
        Db.Exec("INSERT INTO Item (商品名, カテゴリ, 価格, 販売時期) VALUES ('トマト', '野菜', 200, '一年中')")
        Dim f = Dialogs.Open(New Item())
        ' Yes answers the "トマト を削除します。" confirmation, which is recorded before the completion
        ' message.
        d.Answer(DialogResult.Yes)
        f.itemdeletebtn.PerformClick()
        Assert.Equal({"トマト を削除します。", "トマトのデータを削除しました"}, d.Messages)
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Item"))
        Assert.Equal(0, f.ItemDataGridView.Rows.Count)
    End Sub
End Class
