Imports Xunit
Imports RakuRaku農業生活

''' <summary>The program's start (Main), the year roll-over, data viewing and the graph.</summary>
Public Class StartTests
    Inherits DatabaseTest

    ''' <summary>
    ''' Read once per test, so every expected year is relative to the current one.
    ''' </summary>
    Private ReadOnly thisYear As Integer = Today.Year

    ''' <summary>Lets a dialog that works by itself (Progress) run.</summary>
    Private Shared ReadOnly RunsItself As New Action(Of Form)(Sub(f) Return)

    ''' <summary>
    ''' The tax column is total − subtotal, e.g. 1080 − 1000 = 80.
    ''' </summary>
    Private Shared Sub AddOrder(ByVal day As Date, ByVal subtotal As Integer, ByVal total As Integer)
        Db.Exec("INSERT INTO MainOrder (日付,送り主ID,送り主,送り主郵便番号,送り主住所1,送り主住所2,送り主電話番号,お届け先ID,お届け先,お届け先郵便番号,お届け先住所1,お届け先住所2,お届け先電話番号,商品名,商品カテゴリ,数量,小計,消費税,合計) VALUES (?,1,'山田','100-0001','東京都','1','03-1-1',2,'佐藤','100-0001','東京都','2','03-2-2','トマト','野菜','1',?,?,?)", day, subtotal, total - subtotal, total)
    End Sub

    ''' <summary>A past year's files in Progress.vb's line format: one order and one expense.</summary>
    Private Shared Sub WritePastYear(ByVal year As Integer, ByVal subtotal As Integer, ByVal total As Integer)
        ' The year is recorded in YearData as well as written to files, so the year boxes offer
        ' it.
        Db.Exec("INSERT INTO YearData VALUES (?)", CStr(year))
        ' The order line has 26 comma-separated fields, ending in item, category, count, subtotal,
        ' tax and total.
        IO.File.WriteAllText("C:\RakuRaku農業生活\" & year & "Order.csv", "1," & CStr(New Date(year, 5, 1)) & ",1,山田,ﾔﾏﾀﾞ,,100-0001,東京都,1,03-1-1,,2,佐藤,ｻﾄｳ,,100-0001,東京都,2,03-2-2,,トマト,野菜,1," & subtotal & "," & total - subtotal & "," & total & vbCrLf, Text.Encoding.UTF8)
        IO.File.WriteAllText("C:\RakuRaku農業生活\" & year & "Expense.csv", CStr(New Date(year, 5, 2)) & ",肥料,100,,1" & vbCrLf, Text.Encoding.UTF8)
    End Sub

    Private Shared Sub Choose(ByVal box As ComboBox, ByVal text As String)
        ' FindStringExact gives -1 when the text is absent, which leaves the box with no
        ' selection.
        box.SelectedIndex = box.FindStringExact(text)
    End Sub

    <Fact>
    Public Sub AFirstStartRecordsThisYear()
        ' With YearData empty, opening Main records the current year and shows no message.
        Dialogs.Open(New Main())
        Assert.Equal(CStr(thisYear), CStr(Db.Scalar("SELECT group_concat(年度) FROM YearData")))
        Assert.Empty(d.Messages)
    End Sub

    <Fact>
    Public Sub AStartInANewYearWritesLastYearsFilesAndEmptiesTheTables()
        ' YearData holds only last year, so this start counts as a new year; RunsItself answers
        ' the Progress dialog that writes the files.
        Db.Exec("INSERT INTO YearData VALUES (?)", CStr(thisYear - 1))
        AddOrder(New Date(thisYear - 1, 4, 1), 1000, 1080)
        Db.Exec("INSERT INTO Expense VALUES (?,'肥料',500,'春',1)", New Date(thisYear - 1, 4, 2))
        d.Answer(RunsItself)
        Dialogs.Open(New Main())
        Assert.StartsWith("新年度になりました", d.Messages(0))
        Dim orders = IO.File.ReadAllLines("C:\RakuRaku農業生活\" & thisYear - 1 & "Order.csv")
        ' The written order line has the same 26 fields as WritePastYear's, ending with tax 80 =
        ' 1080 − 1000.
        Assert.Equal(26, Assert.Single(orders).Split(","c).Length)
        Assert.EndsWith(",トマト,野菜,1,1000,80,1080", orders(0))
        Dim expenses = IO.File.ReadAllLines("C:\RakuRaku農業生活\" & thisYear - 1 & "Expense.csv")
        Assert.EndsWith(",肥料,500,春,1", Assert.Single(expenses))
        ' Both tables are emptied once their rows are in the files, and the current year is added
        ' to YearData.
        Assert.Equal(0L, Db.Scalar("SELECT (SELECT COUNT(*) FROM MainOrder) + (SELECT COUNT(*) FROM Expense)"))
        Assert.Equal(CStr(thisYear), CStr(Db.Scalar("SELECT MAX(年度) FROM YearData")))
    End Sub

    <Fact>
    Public Sub EveryMainButtonOpensItsScreen()
        Dim f = Dialogs.Open(New Main())
        Dim opened As New List(Of String)
        ' Each button shows its screen with ShowDialog; the queued action records the screen's
        ' type name and closes it before the next button is pressed.
        For Each b In {f.customerbtn, f.itembtn, f.orderbtn, f.expensebtn, f.databtn, f.printbtn, f.settingbtn}
            d.Answer(New Action(Of Form)(Sub(screen)
                                             opened.Add(screen.GetType().Name)
                                             screen.Close()
                                         End Sub))
            b.PerformClick()
        Next
        Assert.Equal({"Customer", "Item", "Order", "Expense", "LookData", "PrintMenu", "Setting"}, opened)
    End Sub

    <Fact>
    Public Sub LookDataShowsTheTotalOfThisYearsOrdersAndOfAPastYearsFile()
        Db.Exec("INSERT INTO YearData VALUES (?)", CStr(thisYear))
        AddOrder(New Date(thisYear, 1, 5), 1000, 1080)
        WritePastYear(thisYear - 1, 2000, 2160)
        Dim f = Dialogs.Open(New LookData())
        Choose(f.yearbox, CStr(thisYear))
        f.submit.PerformClick()
        ' The current year's total comes from the table as a number, while the past year's comes
        ' from the file as the text "2160".
        Assert.Equal(1080D, CDec(f.OrderDataGrid.Rows(0).Cells(5).Value))
        Choose(f.yearbox, CStr(thisYear - 1))
        f.submit.PerformClick()
        Assert.Equal("2160", f.OrderDataGrid.Rows(0).Cells(5).Value)
        Assert.Equal("肥料", Assert.Single(f.ExpenseDataGrid.Rows.Cast(Of DataGridViewRow)).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub LookGraphSumsThisYearAndShowsASecondPastYearAlone()
        ' The current year's sales label sums subtotals, 1000 + 3000 = 4000, not totals; with 500
        ' of expenses the profit is 3500.
        Db.Exec("INSERT INTO YearData VALUES (?)", CStr(thisYear))
        AddOrder(New Date(thisYear, 1, 5), 1000, 1080)
        AddOrder(New Date(thisYear, 2, 5), 3000, 3240)
        Db.Exec("INSERT INTO Expense VALUES (?,'肥料',500,'',1)", New Date(thisYear, 2, 6))
        WritePastYear(thisYear - 1, 2000, 2160)
        WritePastYear(thisYear - 2, 7000, 7560)
        ' Removing the second past year's expense file leaves its expense label showing only the
        ' yen sign.
        IO.File.Delete("C:\RakuRaku農業生活\" & thisYear - 2 & "Expense.csv")
        Dim f = Dialogs.Open(New LookGraph())
        Choose(f.displaybox, "年間売上・年間支出")
        Choose(f.yearbox, CStr(thisYear))
        f.submitbtn.PerformClick()
        Assert.Equal({"\4,000", "\500", "\3,500"}, {f.salesLabel.Text, f.expenseLabel.Text, f.profit.Text})
        ' Each past year is read through a Progress dialog that needs an answer.
        For Each pastYear In {thisYear - 1, thisYear - 2}
            Choose(f.yearbox, CStr(pastYear))
            d.Answer(RunsItself)
            f.submitbtn.PerformClick()
        Next
        ' The second past year shows its own 7000, not added to the year before, and TempOrder
        ' holds only the one row read from the last file.
        Assert.Equal({"\7,000", "\"}, {f.salesLabel.Text, f.expenseLabel.Text})
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM TempOrder"))
    End Sub
End Class
