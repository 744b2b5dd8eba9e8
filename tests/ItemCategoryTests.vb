Imports Xunit
Imports RakuRaku農業生活

''' <summary>商品カテゴリ (ItemCategory, ItemCategoryEdit), opened from Item's カテゴリの追加 button.</summary>
Public Class ItemCategoryTests
    Inherits DatabaseTest

    ''' <summary>
    ''' One category and one item in it are seeded, so the tests can check that renaming or deleting
    ''' the category also reaches the item row.
    ''' </summary>
    Public Sub New()
        Db.Exec("INSERT INTO ItemCategory (カテゴリ名) VALUES ('野菜')")
        Db.Exec("INSERT INTO Item (商品名, カテゴリ, 価格, 販売時期) VALUES ('トマト', '野菜', 200, '一年中')")
    End Sub

    <Fact>
    Public Sub SubmitFromItemsScreenAddsACategoryRefusesADuplicateAndRefillsItemsLists()
        Dim item = Dialogs.Open(New Item())
        ' The action works the ItemCategory form that categoryaddbtn shows with ShowDialog: 果物 is
        ' added, then the seeded 野菜 is refused as a duplicate, giving the two messages in that
        ' order.
        d.Answer(New Action(Of Form)(
            Sub(form)
                Dim f = CType(form, ItemCategory)
                f.categorybox.Text = "果物"
                f.submitbtn.PerformClick()
                f.categorybox.Text = "野菜"
                f.submitbtn.PerformClick()
                form.Close()
            End Sub))
        item.categoryaddbtn.PerformClick()
        Assert.Equal({"1件の商品カテゴリを追加しました", "そのカテゴリは既に登録されております。"}, d.Messages)
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM ItemCategory"))
        ' After the dialog closes, Item's filter list is refilled: "すべて表示" first, then the
        ' categories in insertion order, which puts the new 果物 last.
        Assert.Equal({"すべて表示", "野菜", "果物"}, item.categorydisplaybox.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub EditRenamesTheCategoryAndItsItems()
        Dim f = Dialogs.Open(New ItemCategory())
        ' categoryeditbtn opens ItemCategoryEdit on the grid's current row, the only row, 野菜.
        d.Answer(New Action(Of Form)(
            Sub(form)
                Dim edit = CType(form, ItemCategoryEdit)
                edit.categorynamebox.Text = "夏野菜"
                edit.submitbtn.PerformClick()
                form.Close()
            End Sub))
        f.categoryeditbtn.PerformClick()
        Assert.Equal({"編集しました"}, d.Messages)
        Assert.Equal("夏野菜", Db.Scalar("SELECT カテゴリ名 FROM ItemCategory"))
        ' The rename also rewrites the カテゴリ of the seeded item.
        Assert.Equal("夏野菜", Db.Scalar("SELECT カテゴリ FROM Item"))
        Assert.Equal("夏野菜", f.ItemCategoryDataGridView.Rows(0).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCategoryAndItsItems()
        Dim f = Dialogs.Open(New ItemCategory())
        ' Yes answers the delete confirmation; the assertions show that deleting the category also
        ' removes its item.
        d.Answer(DialogResult.Yes)
        f.categorydeletebtn.PerformClick()
        Assert.Equal("野菜のデータを削除しました", d.Messages.Last())
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM ItemCategory"))
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Item"))
        Assert.Equal(0, f.ItemCategoryDataGridView.Rows.Count)
    End Sub
End Class
