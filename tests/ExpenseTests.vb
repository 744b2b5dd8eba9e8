Imports Xunit
Imports RakuRaku農業生活

''' <summary>支出管理 (Expense, ExpenseEdit), opened as Main's 支出管理 button opens it.</summary>
Public Class ExpenseTests
    Inherits DatabaseTest

    ''' <summary>
    ''' Seeds one expense row dated today with 支出ID 1 before the screen opens, so its grid loads
    ''' that row and the delete and edit tests below have a current row to act on.
    ''' </summary>
    Private Function OpenWithOne() As Expense
        Db.Exec("INSERT INTO Expense (日付, 内訳, 支出, 備考, 支出ID) VALUES (?, '肥料', 3000, '', 1)", Today)
        Return Dialogs.Open(New Expense())
    End Function

    <Fact>
    Public Sub SubmitRefusesAnotherYearAndAMissingFieldThenAdds()
        ' The first submit carries last year's date and is refused with the year message, which
        ' names the current year as built from Year(Today).
        Dim f = Dialogs.Open(New Expense())
        f.calenderbox.Value = Today.AddYears(-1)
        f.submitbutton.PerformClick()
        f.calenderbox.Value = Today
        f.infobox.Text = "肥料"
        ' 99999999999 is larger than Int32.MaxValue (2147483647), so the Leave check reports the
        ' limit message; the submit that follows is then expected to report a missing required
        ' field rather than store the oversized amount.
        f.expensebox.Text = "99999999999"
        Dialogs.Leave(f.expensebox)
        f.submitbutton.PerformClick()
        f.expensebox.Text = "3000"
        f.submitbutton.PerformClick()
        Assert.Equal({"登録する年度が" & Year(Today) & "年内に設定されておりません。",
                      Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。",
                      "必須項目に記入されておりません。もう一度お確かめ下さい。",
                      "1件の支出を追加しました"}, d.Messages)
        ' The amount comes back as a Decimal, so the expected value is written 3000D rather than
        ' an Integer.
        Assert.Equal(3000D, Db.Scalar("SELECT 支出 FROM Expense WHERE 支出ID = 1"))
        Assert.Equal(1, f.ExpenseDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenExpense()
        Dim f = OpenWithOne()
        ' Yes answers the delete confirmation; the completion message that follows gets OK, since
        ' no further answer is queued.
        d.Answer(DialogResult.Yes)
        f.deletebutton.PerformClick()
        Assert.Equal("1件のデータを削除しました", d.Messages.Last())
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Expense"))
        Assert.Equal(0, f.ExpenseDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditPutsARejectedAmountBackAndStoresTheNewOne()
        Dim f = OpenWithOne()
        ' Clearing 備考 to NULL makes the edit screen load a row whose remark is null, not an empty
        ' string.
        Db.Exec("UPDATE Expense SET 備考 = NULL")
        Dim putBack As String = Nothing
        d.Answer(New Action(Of Form)(
            Sub(form)
                Dim edit = CType(form, ExpenseEdit)
                ' "3,500" has a comma and is rejected on Leave, which puts the previous amount
                ' 3000 back in the box; putBack captures it before the valid 3500 is entered.
                edit.expensebox.Text = "3,500"
                Dialogs.Leave(edit.expensebox)
                putBack = edit.expensebox.Text
                edit.expensebox.Text = "3500"
                edit.editbutton.PerformClick()
                form.Close()
            End Sub))
        f.editbutton.PerformClick()
        Assert.Equal("3000", putBack)
        Assert.Equal("編集しました", d.Messages.Last())
        Assert.Equal(3500D, Db.Scalar("SELECT 支出 FROM Expense"))
        ' Column index 3 is the amount column, and it must show 3500 after the edit, so the grid
        ' is reloaded.
        Assert.Equal(3500D, f.ExpenseDataGridView.Rows(0).Cells(3).Value)
    End Sub
End Class
