Imports Xunit
Imports Microsoft.Reporting.WinForms
Imports RakuRaku農業生活

''' <summary>
''' PrintMenu's buttons (Main's 印刷) on a fresh database: each opens its report, and the report lists the
''' rows of the tables it is given. The slip screen is created directly, behind the trial edition's check.
''' </summary>
Public Class PrintTests
    Inherits DatabaseTest

    ''' <summary>
    ''' The menu is opened once per test in the constructor and shared by every Press.
    ''' </summary>
    Private ReadOnly menu As PrintMenu
    Private ReadOnly thisYear As Integer = Year(Today)
    ''' <summary>
    ''' Set by the last action Press queues, and read by Shown afterwards.
    ''' </summary>
    Private report As ReportViewer

    Public Sub New()
        ' Two years are offered to the year choice screens, stored as strings like the year box
        ' items they are compared with.
        Db.Exec("INSERT INTO YearData (年度) VALUES (?), (?)", CStr(thisYear), CStr(thisYear - 1))
        Db.Exec("INSERT INTO Owner (オーナー名, Eメール) VALUES ('山田農園', 'farm@example.jp')")
        ' The menu is opened with the same start position the program uses.
        menu = Dialogs.Open(New PrintMenu With {.StartPosition = FormStartPosition.CenterScreen})
    End Sub

    ''' <summary>Presses a button, works the dialogs it opens with the answers given, and keeps the report that
    ''' opens last to look at.</summary>
    Private Sub Press(ByVal button As Button, ByVal ParamArray answers As Object())
        ' The caller's answers are queued ahead of the report action, so a year choice or a
        ' shipping fee dialog that opens before the report consumes them first; the report form
        ' itself is then met by the final action.
        d.Answer(answers)
        d.Answer(New Action(Of Form)(Sub(f)
                                         report = f.Controls.OfType(Of ReportViewer)().Single()
                                         f.Close()
                                     End Sub))
        button.PerformClick()
    End Sub

    ''' <summary>Works a year choice (YearChoice, Billing, Slip): chooses the year and presses 決定.</summary>
    Private Shared Function Choose(ByVal year As Integer) As Action(Of Form)
        Return Sub(f)
                   ' The controls are looked up by name because the same action works three
                   ' different form types that share the names yearbox and submit.
                   CType(f.Controls("yearbox"), ComboBox).SelectedItem = CStr(year)
                   CType(f.Controls("submit"), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>One field of the rows that the report shows of one of its DataSets.</summary>
    Private Function Shown(ByVal dataSet As String, ByVal field As String) As String()
        ' The report exposes one DataGridView per dataset, named after the dataset; each cell is
        ' read by field name and turned into a string, so numbers are compared as text such as
        ' "300".
        Dim grid = CType(report.Controls(dataSet), DataGridView)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(field).Value)).ToArray()
    End Function

    Private Shared Sub AddOrder()
        ' One order dated today: two りんご, subtotal 2000 plus tax 160 gives 2160.
        Db.Exec("INSERT INTO MainOrder (日付, 送り主ID, 送り主, 送り主郵便番号, 送り主住所1, 送り主住所2, 送り主電話番号, " &
                "お届け先ID, お届け先, お届け先郵便番号, お届け先住所1, お届け先住所2, お届け先電話番号, 商品名, 数量, 小計, 消費税, 合計) " &
                "VALUES (?, 1, '山田太郎', '100-0001', '東京都', '1-1', '03-1111-2222', 2, '鈴木花子', '530-0001', '大阪府', '2-2', " &
                "'06-3333-4444', 'りんご', '2', 2000, 160, 2160)", Today)
    End Sub

    <Fact>
    Public Sub EachListShowsTheStoredRowsAndTheSlipButtonsStayDisabled()
        ' Only the columns each list shows are filled in.
        Db.Exec("INSERT INTO Customer (名前, 郵便番号) VALUES ('山田太郎', '100-0001')")
        Db.Exec("INSERT INTO Item (商品名, 価格) VALUES ('りんご', 300)")
        Db.Exec("INSERT INTO Sender (送り主ID, 送り主, お届け先, お届け先住所1) VALUES (1, '山田太郎', '鈴木花子', '大阪府')")
        Press(menu.CustomerListbtn)
        Assert.Equal({"山田太郎"}, Shown("RakuRakuDataSet_Customer", "名前"))
        Press(menu.ItemListbtn)
        Assert.Equal({"300"}, Shown("RakuRakuDataSet_Item", "価格"))
        Press(menu.SenderListbtn)
        Assert.Equal({"鈴木花子"}, Shown("RakuRakuDataSet_Sender", "お届け先"))
        ' The new-order list is checked through its owner dataset, which carries the owner's
        ' email.
        Press(menu.NewOrderListbtn)
        Assert.Equal({"farm@example.jp"}, Shown("RakuRakuDataSet_Owner", "Eメール"))
        Press(menu.OrderListbtn)
        Assert.Equal({"鈴木花子"}, Shown("RakuRakuDataSet_Sender", "お届け先"))
        Assert.Equal({"山田農園"}, Shown("RakuRakuDataSet_Owner", "オーナー名"))
        ' Both slip buttons stay disabled on this menu, which is why the slip test creates Slip
        ' directly.
        Assert.False(menu.Kuronekobtn.Enabled)
        Assert.False(menu.Pericanbtn.Enabled)
    End Sub

    <Fact>
    Public Sub SalesListShowsThisYearsOrdersAndAPastYearsFromItsFile()
        AddOrder()
        ' Last year's orders exist only as a file named for the year, one comma-separated line of
        ' 26 fields, so the second print can only find みかん by reading it.
        IO.File.WriteAllText("C:\RakuRaku農業生活\" & thisYear - 1 & "Order.csv", "9," & New Date(thisYear - 1, 6, 1).ToString() &
            ",1,山田太郎,ヤマダタロウ,,100-0001,東京都,1-1,03-1111-2222,,2,鈴木花子,スズキハナコ,,530-0001,大阪府,2-2,06-3333-4444,,みかん,果物,3,3000,240,3240" & vbCrLf, Text.Encoding.UTF8)
        ' The current year is read from the table and shows りんご; the past year comes from the file
        ' alone.
        Press(menu.SalesListbtn, Choose(thisYear))
        Assert.Equal({"りんご"}, Shown("RakuRakuDataSet_TempOrder", "商品名"))
        Press(menu.SalesListbtn, Choose(thisYear - 1))
        Assert.Equal({"みかん"}, Shown("RakuRakuDataSet_TempOrder", "商品名"))
        Assert.Equal({"山田農園"}, Shown("RakuRakuDataSet_Owner", "オーナー名"))
    End Sub

    <Fact>
    Public Sub ExpenseListShowsThisYearsExpensesAndAPastYearsFromItsFile()
        Db.Exec("INSERT INTO Expense (日付, 内訳, 支出, 備考, 支出ID) VALUES (?, '種', 800, '', 1)", Today)
        IO.File.WriteAllText("C:\RakuRaku農業生活\" & thisYear - 1 & "Expense.csv", New Date(thisYear - 1, 3, 1).ToString() & ",肥料,1200,春,1" & vbCrLf, Text.Encoding.UTF8)
        Press(menu.ExpenseListbtn, Choose(thisYear))
        Assert.Equal({"種"}, Shown("RakuRakuDataSet_TempExpense", "内訳"))
        Press(menu.ExpenseListbtn, Choose(thisYear - 1))
        Assert.Equal({"肥料"}, Shown("RakuRakuDataSet_TempExpense", "内訳"))
    End Sub

    <Theory>
    <InlineData(1, "その年にご注文された品はありませんでした。")>
    <InlineData(2, "その年に購入した物はありませんでした。")>
    Public Sub APastYearWithoutItsFileSaysSo(ByVal printnum As Integer, ByVal message As String)
        ' With no file for the past year, every recorded message is the single message for the
        ' chosen list, which Distinct reduces to one entry.
        Press(If(printnum = 1, menu.SalesListbtn, menu.ExpenseListbtn), Choose(thisYear - 1))
        Assert.Equal({message}, d.Messages.Distinct())
    End Sub

    <Fact>
    Public Sub YearChoiceAndBillingWithoutAYearSaySo()
        ' 決定 is pressed with no year chosen; each dialog is then closed, so both buttons report
        ' the missing year once.
        For Each button In {menu.SalesListbtn, menu.BillingListbtn}
            d.Answer(New Action(Of Form)(Sub(f)
                                             CType(f.Controls("submit"), Button).PerformClick()
                                             f.Close()
                                         End Sub))
            button.PerformClick()
        Next
        Assert.Equal({"年度が指定されておりません。もう一度お確かめ下さい。", "年度が指定されておりません。もう一度お確かめ下さい。"}, d.Messages)
    End Sub

    <Fact>
    Public Sub ABillShowsTheYearsOrdersAndTheShippingFeeEntered()
        AddOrder()
        ' The shipping dialog is given a fee of 500 and submitted.
        Dim shipping = New Action(Of Form)(Sub(f)
                                               CType(f, Shipping).shippingfeebox.Text = "500"
                                               CType(f, Shipping).submitbtn.PerformClick()
                                           End Sub)
        ' The answers are taken in order: the year choice, then the shipping dialog, then the
        ' report.
        Press(menu.BillingListbtn, Choose(thisYear), shipping)
        Assert.Equal({"りんご"}, Shown("RakuRakuDataSet_TempOrder", "商品名"))
        Assert.Equal({"500"}, Shown("RakuRakuDataSet_Shipping", "送料"))
        ' The fee reaches the report's Shipping dataset, yet the Shipping table holds no row
        ' afterwards.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Shipping"))
        ' A year without its file lists no orders, not the rows of the print before. Under Mono the progress
        ' screen still shows after its Load closes it, so it takes an answer of its own.
        Press(menu.BillingListbtn, Choose(thisYear - 1), New Action(Of Form)(Sub(progress) progress.Close()), shipping)
        Assert.Empty(Shown("RakuRakuDataSet_TempOrder", "商品名"))
    End Sub

    <Fact>
    Public Sub APelicanSlipListsTheYearsOrders()
        AddOrder()
        ' printnum is a Shared field of PrintMenu, so it is set before Slip is created and stays
        ' set for any later test in the same run.
        PrintMenu.printnum = 5
        Dim slip = Dialogs.Open(New Slip With {.StartPosition = FormStartPosition.CenterScreen})
        slip.yearbox.SelectedItem = CStr(thisYear)
        Press(slip.submit)
        Assert.Equal({"鈴木花子"}, Shown("RakuRakuDataSet_TempOrder", "お届け先"))
        ' The recipient phone number is split into parts, and the first part of 06-3333-4444 is
        ' "06".
        Assert.Equal({"06"}, Shown("RakuRakuDataSet_TempOrder", "お届け先電話番号1"))
    End Sub
End Class
