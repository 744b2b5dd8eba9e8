Imports Xunit
Imports RakuRaku農業生活
Imports RakuRaku農業生活.RakuRakuDataSetTableAdapters

''' <summary>The table adapters' queries and the manager's UpdateAll, called as the forms call them.</summary>
Public Class DataSetTests
    Inherits DatabaseTest

    ''' <summary>
    ''' One dataset serves every fill in a test; ClearBeforeFill makes each fill replace the table's
    ''' rows rather than add to them.
    ''' </summary>
    Private ReadOnly ds As New RakuRakuDataSet()

    <Fact>
    Public Sub AKanaRowQueryReturnsThatRowInReadingOrderAndSortByEtcTheRest()
        ' Inserted out of reading order, with one furigana empty.
        For Each furigana In {"ｷﾑﾗ", "", "ｶﾞﾄｳ"}
            Db.Exec("INSERT INTO Customer (名前, フリガナ) VALUES (?, ?)", "名前", furigana)
        Next
        Dim adapter As New CustomerTableAdapter() With {.ClearBeforeFill = True}
        ' sortbyka returns ｶﾞﾄｳ, with the voiced ｶﾞ in the カ row, and puts it before ｷﾑﾗ; the
        ' empty furigana is left to sortbyetc.
        adapter.sortbyka(ds.Customer)
        Assert.Equal({"ｶﾞﾄｳ", "ｷﾑﾗ"}, ds.Customer.Select(Function(r) r.フリガナ))
        adapter.sortbyetc(ds.Customer)
        Assert.Equal({""}, ds.Customer.Select(Function(r) r.フリガナ))
    End Sub

    <Fact>
    Public Sub SortByDateOrdersByDate()
        ' Inserted out of order; each Date goes to SQLite as a parameter value.
        For Each day In {#3/1/2025#, #1/15/2025#, #2/10/2025#}
            Db.Exec("INSERT INTO Expense (日付, 内訳, 支出) VALUES (?, '肥料', 1000)", day)
        Next
        Dim adapter As New ExpenseTableAdapter() With {.ClearBeforeFill = True}
        adapter.sortbydate(ds.Expense)
        Assert.Equal({#1/15/2025#, #2/10/2025#, #3/1/2025#}, ds.Expense.Select(Function(r) r.日付))
    End Sub

    <Fact>
    Public Sub TempOrderRowsAddedUntypedAreSavedByUpdateAllAndReadBackByFill()
        Dim adapter As New TempOrderTableAdapter() With {.ClearBeforeFill = True}
        Dim manager As New TableAdapterManager() With {.TempOrderTableAdapter = adapter,
            .TempExpenseTableAdapter = New TempExpenseTableAdapter(), .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        adapter.Fill(ds.TempOrder)
        ' As Progress.vb loads a year's CSV: every value a string, set by column name.
        Dim rr As DataRow = ds.Tables("TempOrder").NewRow
        rr("チェック") = False
        rr("注文ID") = "7"
        rr("日付") = "2024/05/06"
        ' Past the first three columns, each string column gets its own name as its value and
        ' every other column "7", so お届け先住所 and 合計 read back as checked below.
        For Each c In ds.TempOrder.Columns.Cast(Of DataColumn).Skip(3)
            rr(c.ColumnName) = If(c.DataType Is GetType(String), c.ColumnName, "7")
        Next
        ds.Tables("TempOrder").Rows.Add(rr)
        ' UpdateAll reports the one inserted row.
        Assert.Equal(1, manager.UpdateAll(ds))
        Dim back As New RakuRakuDataSet()
        adapter.Fill(back.TempOrder)
        Assert.Equal(1, back.TempOrder.Count)
        ' The string "2024/05/06" reads back as a Date.
        Assert.Equal(#5/6/2024#, back.TempOrder(0).日付)
        Assert.Equal("お届け先住所", back.TempOrder(0).お届け先住所)
        Assert.Equal(7D, back.TempOrder(0).合計)
        Assert.False(back.TempOrder(0).チェック)
    End Sub
End Class
