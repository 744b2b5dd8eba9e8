' Copies one year's orders or expenses into the TempOrder or TempExpense table of the Access
' database at C:\RakuRaku農業生活, while a progress bar counts the copied rows. Load runs first: it
' sizes the bar from the row count of the MainOrder or Expense grid for the current year, or from
' the line count of that year's Order or Expense CSV file for any other year, and then empties
' both temp tables. Shown then turns each grid row or CSV line into a new temp row, splitting
' postal codes and phone numbers on hyphens. It writes the added rows back with
' TableAdapterManager.UpdateAll and closes the form. PrintMenu.printnum chooses expenses (2) or
' orders (1, 3, 4 or 5), and each choice reads its own shared year field. emptytemp clears the
' same two tables without going through any data set.
Imports System
Imports System.IO
Imports System.Data.OleDb
Public Class PrintProgress
    ''' <summary>
    ''' Shared year that Load uses for its file checks and bar range, and that Shown uses for the
    ''' CSV path when printnum is 1 or 2. The caller must set it before the form loads, and it must
    ''' name the same year that Shown tests, or the bar range will not match the number of rows
    ''' copied.
    ''' </summary>
    Public Shared yearint As Integer
    ''' <summary>
    ''' Load sets up everything Shown relies on. It fills the current-year grid, sets the bar's
    ''' Maximum to the number of rows Shown will add, and empties both temp tables. Maximum must
    ''' equal that count, because Shown raises Value by one per row and a ProgressBar rejects a
    ''' Value above Maximum.
    ''' </summary>
    Private Sub PrintProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These fills give the bound grids their rows. In the expense case, ExpenseDataGridView's
        ' row count comes from the Expense table loaded here.
        Me.TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
        Me.ExpenseTableAdapter.Fill(Me.RakuRakuDataSet.Expense)
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)
        '指定した年のCSVファイルがあるかを事前に確認
        Dim orderexistence As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" + yearint.ToString() + "Order.csv")
        Dim expenseexistence As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" + yearint.ToString() + "Expense.csv")

        'TempOrder表のテーブルをいったん全て削除
        Dim connection As New OleDbConnection()
        ' The Jet 4.0 provider opens the .mdb file in the same folder that holds the yearly CSV
        ' files.
        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim command As New OleDbCommand()
        'プログレスバーに値を付与
        If yearint = Year(Today) And PrintMenu.printnum <> 2 Then
            ' MainOrder is filled only in this branch, so the current-year order copies in Shown
            ' read the grid rows loaded by this call.
            Me.MainOrderTableAdapter.Fill(Me.RakuRakuDataSet.MainOrder)
            readinginfo.Maximum = MainOrderDataGridView.Rows.Count
            readinginfo.Minimum = 0
        ElseIf yearint <> Year(Today) And PrintMenu.printnum <> 2 Then
            ' For a past year with no CSV file, the form closes before the deletes below run, so
            ' both temp tables keep whatever they held.
            If orderexistence = False Then
                MessageBox.Show("その年にご注文された品はありませんでした。")
                Close()
                Exit Sub
            Else
                'CSVファイルの行数を数える
                Dim sr1 As New StreamReader("C:\RakuRaku農業生活\" + yearint.ToString() + "Order.csv")
                ' Each ReadLine counts one line, so a file of 12 lines gives Maximum 12, one step
                ' for each row that Shown adds from the same file.
                Dim loopvar1 As Integer = 0
                Dim txt1 As String

                While sr1.EndOfStream = False 'データが続く限り取得する
                    txt1 = sr1.ReadLine() '1行分のデータを取り出す
                    loopvar1 += 1
                End While
                ' The reader is closed here because Shown opens the same file again.
                sr1.Close()
                readinginfo.Maximum = loopvar1
                readinginfo.Minimum = 0
            End If
        ElseIf yearint = Year(Today) And PrintMenu.printnum = 2 Then
            ' Expense was already filled at the top of Load. Its grid's row count sets the range
            ' for the current-year expense copy.
            Me.ExpenseTableAdapter.Fill(Me.RakuRakuDataSet.Expense)
            readinginfo.Maximum = ExpenseDataGridView.Rows.Count
            readinginfo.Minimum = 0
        ElseIf yearint <> Year(Today) And PrintMenu.printnum = 2 Then
            ' Same early exit as the order case: no file for that year means no deletes and no
            ' copy.
            If expenseexistence = False Then
                MessageBox.Show("その年に購入した物はありませんでした。")
                Close()
                Exit Sub
            Else
                'CSVファイルの行数を数える
                Dim sr1 As New StreamReader("C:\RakuRaku農業生活\" + yearint.ToString() + "Expense.csv")
                Dim loopvar1 As Integer = 0
                Dim txt1 As String

                While sr1.EndOfStream = False 'データが続く限り取得する
                    txt1 = sr1.ReadLine() '1行分のデータを取り出す
                    loopvar1 += 1
                End While
                sr1.Close()
                readinginfo.Maximum = loopvar1
                readinginfo.Minimum = 0
            End If
        End If

        ' Both deletes run whenever Load gets this far, whatever printnum is, so printing orders
        ' also empties TempExpense and printing expenses also empties TempOrder.
        command.Connection = connection
        command.CommandText = "DELETE * FROM TempOrder"
        connection.Open()
        command.ExecuteNonQuery()
        connection.Close()
        command.CommandText = "DELETE * FROM TempExpense"
        connection.Open()
        command.ExecuteNonQuery()
        connection.Close()
        ' Refilling after the deletes brings the in-memory temp tables in line with the emptied
        ' database tables before Shown adds rows to them.
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)
        Me.TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
    End Sub
    ''' <summary>Empties TempOrder and TempExpense in the database, as Load does, for the screens that
    ''' print or chart another year: Billing and Slip (where YearChoice_Load does it) and LookGraph.</summary>
    Friend Shared Sub emptytemp()
        Dim connection As New OleDbConnection()
        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim command As OleDbCommand = connection.CreateCommand()
        ' One open connection serves both deletes. Only the database tables are emptied; no data
        ' set is touched.
        connection.Open()
        command.CommandText = "DELETE * FROM TempOrder"
        command.ExecuteNonQuery()
        command.CommandText = "DELETE * FROM TempExpense"
        command.ExecuteNonQuery()
        connection.Close()
    End Sub
    ''' <summary>
    ''' Shown runs after Load, once the form is first displayed. Each branch appends one row per
    ''' source row to the in-memory data set and raises the bar by one; UpdateAll then inserts those
    ''' rows and the form closes. For a printnum outside 1 to 5, nothing is copied and the form
    ''' stays open.
    ''' </summary>
    Private Sub PrintProgress_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Starts the count from the bar's Minimum of 0, as Load set it.
        readinginfo.Value = 0
        Dim connection As New OleDbConnection()
        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim command As OleDbCommand = connection.CreateCommand()
        '印刷メニューにて「通常の注文伝票」が選ばれた時
        If PrintMenu.printnum = 1 Then
            If YearChoice.yearnum = Year(Today) Then
                Dim loopvar As Integer
                Dim strarray_0(), strarray_1() As String
                Dim postal1, postal2, phone1, streetnum1, phone2, streetnum2 As String
                ' Cells are read by position, so the grid's columns must keep MainOrder's order.
                ' Columns 0 to 5 are order and sender details, 6 postal code, 7 and 8 address
                ' parts, 9 phone and 10 fax. The recipient's set is at 11 to 19, and product and
                ' totals are at 20 to 25.
                For loopvar = 0 To Me.MainOrderDataGridView.Rows.Count - 1
                    postal1 = MainOrderDataGridView.Rows(loopvar).Cells(6).Value
                    postal2 = MainOrderDataGridView.Rows(loopvar).Cells(15).Value
                    phone1 = MainOrderDataGridView.Rows(loopvar).Cells(9).Value
                    phone2 = MainOrderDataGridView.Rows(loopvar).Cells(18).Value
                    ' The two address parts are joined with two spaces, so parts "A" and "B"
                    ' become "A  B" in a single address column.
                    streetnum1 = MainOrderDataGridView.Rows(loopvar).Cells(7).Value & "  " & MainOrderDataGridView.Rows(loopvar).Cells(8).Value
                    streetnum2 = MainOrderDataGridView.Rows(loopvar).Cells(16).Value & "  " & MainOrderDataGridView.Rows(loopvar).Cells(17).Value
                    ' Each postal code must contain a hyphen. "123-4567" splits into "123" and
                    ' "4567" for the two postal columns, because index 1 is read below.
                    strarray_0 = postal1.Split("-"c)
                    strarray_1 = postal2.Split("-"c)
                    Dim drM As DataRow
                    Dim split1, split2 As String()
                    ' phone1 and phone2 hold the phone columns, and each needs at least two
                    ' hyphens. For example, "03-1234-5678" gives "03", "1234" and "5678". Any
                    ' parts past the third are dropped.
                    split1 = phone1.Split("-"c)
                    split2 = phone2.Split("-"c)
                    ' NewRow gives a row with TempOrder's columns that does not join the table
                    ' until Rows.Add.
                    drM = Me.RakuRakuDataSet.Tables("TempOrder").NewRow()
                    ' Every copied row starts unchecked.
                    drM("チェック") = False
                    drM("注文ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(0).Value
                    drM("日付") = Me.MainOrderDataGridView.Rows(loopvar).Cells(1).Value
                    drM("送り主ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(2).Value
                    drM("送り主") = Me.MainOrderDataGridView.Rows(loopvar).Cells(3).Value
                    drM("送り主フリガナ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(4).Value
                    drM("送り主連名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(5).Value
                    drM("送り主郵便番号1") = strarray_0(0).ToString()
                    drM("送り主郵便番号2") = strarray_0(1).ToString()
                    drM("送り主住所") = streetnum1
                    drM("送り主電話番号1") = split1(0).ToString()
                    drM("送り主電話番号2") = split1(1).ToString()
                    drM("送り主電話番号3") = split1(2).ToString()
                    drM("送り主Fax番号") = Me.MainOrderDataGridView.Rows(loopvar).Cells(10).Value
                    drM("お届け先ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(11).Value
                    drM("お届け先") = Me.MainOrderDataGridView.Rows(loopvar).Cells(12).Value
                    drM("お届け先フリガナ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(13).Value
                    drM("お届け先連名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(14).Value
                    drM("お届け先郵便番号1") = strarray_1(0).ToString()
                    drM("お届け先郵便番号2") = strarray_1(1).ToString()
                    drM("お届け先住所") = streetnum2
                    drM("お届け先電話番号1") = split2(0).ToString()
                    drM("お届け先電話番号2") = split2(1).ToString()
                    drM("お届け先電話番号3") = split2(2).ToString()
                    drM("お届け先Fax番号") = Me.MainOrderDataGridView.Rows(loopvar).Cells(19).Value
                    drM("商品名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(20).Value
                    drM("商品カテゴリ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(21).Value
                    drM("数量") = Me.MainOrderDataGridView.Rows(loopvar).Cells(22).Value
                    drM("小計") = Me.MainOrderDataGridView.Rows(loopvar).Cells(23).Value
                    drM("消費税") = Me.MainOrderDataGridView.Rows(loopvar).Cells(24).Value
                    drM("合計") = Me.MainOrderDataGridView.Rows(loopvar).Cells(25).Value
                    ' Rows.Add leaves the row in the Added state, which is what UpdateAll inserts
                    ' into the database.
                    Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(drM) '行の追加
                    readinginfo.Value += 1
                Next loopvar
            Else 'printmenuで「2」が選ばれていないが別のyearである時。
                ' This branch checks for the file again itself rather than relying on Load's
                ' result; the path is built from yearint.
                Dim orderexistence As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" + yearint.ToString() + "Order.csv")
                If orderexistence = True Then
                    ' Using closes the reader when the loop ends or an exception leaves the block.
                    Using sr1 As New StreamReader("C:\RakuRaku農業生活\" + yearint.ToString() + "Order.csv")
                    Dim orderline As String
                    While sr1.EndOfStream = False 'データが続く限り取得する
                        orderline = sr1.ReadLine() '1行分のデータを取り出す
                        Dim OrderArray_0(), OrderArray_1() As String
                        ' The line is split on every comma, with no handling of quotes. No field
                        ' may contain a comma, and each line needs at least 26 fields, indexes 0
                        ' to 25, in the same order as the grid columns in the current-year branch.
                        OrderArray_0 = orderline.Split(","c) 'データを,ごとの配列に
                        Dim postal1, postal2, phone1, phone2, streetnum1, streetnum2 As String
                        ' postal1 and postal2 take fields 6 and 15, the postal codes. phone1 and
                        ' phone2 take fields 9 and 18, the phone numbers. They are split by the
                        ' same hyphen rules as in the current-year branch.
                        postal1 = OrderArray_0(6).ToString()
                        postal2 = OrderArray_0(15).ToString()
                        phone1 = OrderArray_0(9).ToString()
                        phone2 = OrderArray_0(18).ToString()
                        ' Fields 7 and 8 are joined with two spaces, the same way the grid branch
                        ' builds the address.
                        streetnum1 = OrderArray_0(7).ToString() + "  " + OrderArray_0(8).ToString()
                        streetnum2 = OrderArray_0(16).ToString() + "  " + OrderArray_0(17).ToString()
                        OrderArray_1 = postal1.Split("-"c)
                        ' OrderArray_4 holds the recipient postal code parts, and OrderArray_2 and
                        ' OrderArray_3 hold the sender and recipient phone parts.
                        Dim OrderArray_2, OrderArray_3, OrderArray_4 As String()
                        OrderArray_4 = postal2.Split("-"c)
                        OrderArray_2 = phone1.Split("-"c)
                        OrderArray_3 = phone2.Split("-"c)
                        Dim drM As DataRow
                        drM = Me.RakuRakuDataSet.Tables("TempOrder").NewRow()
                        drM("チェック") = False
                        ' Values go in as strings. Assigning one converts it to the column's type,
                        ' so a field that does not parse as that type raises an error.
                        drM("注文ID") = OrderArray_0(0).ToString()
                        drM("日付") = OrderArray_0(1).ToString()
                        drM("送り主ID") = OrderArray_0(2).ToString()
                        drM("送り主") = OrderArray_0(3).ToString()
                        drM("送り主フリガナ") = OrderArray_0(4).ToString()
                        drM("送り主連名") = OrderArray_0(5).ToString()
                        drM("送り主郵便番号1") = OrderArray_1(0).ToString()
                        drM("送り主郵便番号2") = OrderArray_1(1).ToString()
                        drM("送り主住所") = streetnum1
                        drM("送り主電話番号1") = OrderArray_2(0).ToString()
                        drM("送り主電話番号2") = OrderArray_2(1).ToString()
                        drM("送り主電話番号3") = OrderArray_2(2).ToString()
                        drM("送り主Fax番号") = OrderArray_0(10).ToString()
                        drM("お届け先ID") = OrderArray_0(11).ToString()
                        drM("お届け先") = OrderArray_0(12).ToString()
                        drM("お届け先フリガナ") = OrderArray_0(13).ToString()
                        drM("お届け先連名") = OrderArray_0(14).ToString()
                        drM("お届け先郵便番号1") = OrderArray_4(0).ToString()
                        drM("お届け先郵便番号2") = OrderArray_4(1).ToString()
                        drM("お届け先住所") = streetnum2
                        drM("お届け先電話番号1") = OrderArray_3(0).ToString()
                        drM("お届け先電話番号2") = OrderArray_3(1).ToString()
                        drM("お届け先電話番号3") = OrderArray_3(2).ToString()
                        drM("お届け先Fax番号") = OrderArray_0(19).ToString()
                        drM("商品名") = OrderArray_0(20).ToString()
                        drM("商品カテゴリ") = OrderArray_0(21).ToString()
                        drM("数量") = OrderArray_0(22).ToString()
                        drM("小計") = OrderArray_0(23).ToString()
                        drM("消費税") = OrderArray_0(24).ToString()
                        drM("合計") = OrderArray_0(25).ToString()
                        Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(drM) '行の追加
                        ' One step per CSV line, matching the line count Load used for Maximum
                        ' when yearint names this year.
                        readinginfo.Value += 1
                    End While
                    End Using
                Else
                    ' A missing file shows the message and leaves without UpdateAll or Close, so
                    ' the form stays open with the bar at 0.
                    MessageBox.Show("その年にご注文された品はありませんでした。")
                    Exit Sub
                End If
            End If
            ' Inserts every row added above into TempOrder, which Load emptied, so the table ends
            ' up holding only the rows copied here.
            TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)
            Close()
        ElseIf PrintMenu.printnum = 2 Then
            'もしyearが当年の時
            If YearChoice.yearnum = Year(Today) Then
                Dim loopvar As Integer
                ' Expense grid columns 0 to 3 map in order to date, breakdown, expense and
                ' remarks. No チェック value is set for these rows.
                For loopvar = 0 To Me.ExpenseDataGridView.Rows.Count - 1
                    Dim drM As DataRow
                    drM = Me.RakuRakuDataSet.Tables("TempExpense").NewRow()
                    drM("日付") = Me.ExpenseDataGridView.Rows(loopvar).Cells(0).Value
                    drM("内訳") = Me.ExpenseDataGridView.Rows(loopvar).Cells(1).Value
                    drM("支出") = Me.ExpenseDataGridView.Rows(loopvar).Cells(2).Value
                    drM("備考") = Me.ExpenseDataGridView.Rows(loopvar).Cells(3).Value
                    Me.RakuRakuDataSet.Tables("TempExpense").Rows.Add(drM) '行の追加
                    readinginfo.Value += 1
                Next loopvar
            Else
                Dim expenseexistence As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" + yearint.ToString() + "Expense.csv")
                If expenseexistence = True Then
                    ' Using closes the expense file when reading ends, as in the order branches.
                    Using sr1 As New StreamReader("C:\RakuRaku農業生活\" + yearint.ToString() + "Expense.csv")
                    Dim expenseline As String
                    While sr1.EndOfStream = False 'データが続く限り取得する
                        expenseline = sr1.ReadLine() '1行分のデータを取り出す
                        Dim ExpenseArray() As String
                        ' Each line needs at least four comma-separated fields. Any fields after
                        ' the fourth are ignored, so a remark containing a comma keeps only its
                        ' text before the comma.
                        ExpenseArray = expenseline.Split(","c) 'データを,ごとの配列に
                        Dim drM As DataRow
                        drM = Me.RakuRakuDataSet.Tables("TempExpense").NewRow()
                        drM("日付") = ExpenseArray(0).ToString()
                        drM("内訳") = ExpenseArray(1).ToString()
                        drM("支出") = ExpenseArray(2).ToString()
                        drM("備考") = ExpenseArray(3).ToString()
                        Me.RakuRakuDataSet.Tables("TempExpense").Rows.Add(drM) '行の追加
                        ' One step per CSV line, against the line count Load took from the same
                        ' file name.
                        readinginfo.Value += 1
                    End While
                    End Using
                Else
                    ' As in the order case, the form stays open when the file is missing.
                    MessageBox.Show("その年に購入した物はありませんでした。")
                    Exit Sub
                End If
            End If
            ' Inserts the added TempExpense rows into the database table that Load emptied.
            TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)
            Close()
        ElseIf PrintMenu.printnum = 3 Then
            ' This is the same copy as printnum 1, but Billing.yearnum decides both the year test
            ' and the file path, while Load sized the bar from yearint.
            If Billing.yearnum = Year(Today) Then
                Dim loopvar As Integer
                Dim strarray_0(), strarray_1() As String
                Dim postal1, postal2, phone1, streetnum1, phone2, streetnum2 As String
                ' Same grid column layout and hyphen rules as the printnum 1 copy.
                For loopvar = 0 To Me.MainOrderDataGridView.Rows.Count - 1
                    postal1 = MainOrderDataGridView.Rows(loopvar).Cells(6).Value
                    postal2 = MainOrderDataGridView.Rows(loopvar).Cells(15).Value
                    phone1 = MainOrderDataGridView.Rows(loopvar).Cells(9).Value
                    phone2 = MainOrderDataGridView.Rows(loopvar).Cells(18).Value
                    streetnum1 = MainOrderDataGridView.Rows(loopvar).Cells(7).Value & "  " & MainOrderDataGridView.Rows(loopvar).Cells(8).Value
                    streetnum2 = MainOrderDataGridView.Rows(loopvar).Cells(16).Value & "  " & MainOrderDataGridView.Rows(loopvar).Cells(17).Value
                    strarray_0 = postal1.Split("-"c)
                    strarray_1 = postal2.Split("-"c)

                    Dim drM As DataRow
                    Dim split1, split2 As String()
                    split1 = phone1.Split("-"c)
                    split2 = phone2.Split("-"c)
                    drM = Me.RakuRakuDataSet.Tables("TempOrder").NewRow()
                    drM("チェック") = False
                    drM("注文ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(0).Value
                    drM("日付") = Me.MainOrderDataGridView.Rows(loopvar).Cells(1).Value
                    drM("送り主ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(2).Value
                    drM("送り主") = Me.MainOrderDataGridView.Rows(loopvar).Cells(3).Value
                    drM("送り主フリガナ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(4).Value
                    drM("送り主連名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(5).Value
                    drM("送り主郵便番号1") = strarray_0(0).ToString()
                    drM("送り主郵便番号2") = strarray_0(1).ToString()
                    drM("送り主住所") = streetnum1
                    drM("送り主電話番号1") = split1(0).ToString()
                    drM("送り主電話番号2") = split1(1).ToString()
                    drM("送り主電話番号3") = split1(2).ToString()
                    drM("送り主Fax番号") = Me.MainOrderDataGridView.Rows(loopvar).Cells(10).Value
                    drM("お届け先ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(11).Value
                    drM("お届け先") = Me.MainOrderDataGridView.Rows(loopvar).Cells(12).Value
                    drM("お届け先フリガナ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(13).Value
                    drM("お届け先連名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(14).Value
                    drM("お届け先郵便番号1") = strarray_1(0).ToString()
                    drM("お届け先郵便番号2") = strarray_1(1).ToString()
                    drM("お届け先住所") = streetnum2
                    drM("お届け先電話番号1") = split2(0).ToString()
                    drM("お届け先電話番号2") = split2(1).ToString()
                    drM("お届け先電話番号3") = split2(2).ToString()
                    drM("お届け先Fax番号") = Me.MainOrderDataGridView.Rows(loopvar).Cells(19).Value
                    drM("商品名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(20).Value
                    drM("商品カテゴリ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(21).Value
                    drM("数量") = Me.MainOrderDataGridView.Rows(loopvar).Cells(22).Value
                    drM("小計") = Me.MainOrderDataGridView.Rows(loopvar).Cells(23).Value
                    drM("消費税") = Me.MainOrderDataGridView.Rows(loopvar).Cells(24).Value
                    drM("合計") = Me.MainOrderDataGridView.Rows(loopvar).Cells(25).Value
                    Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(drM) '行の追加
                    readinginfo.Value += 1
                Next loopvar
            Else
                ' The past-year file name is built from Billing.yearnum, not from yearint.
                Dim orderexistence As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" + Billing.yearnum.ToString() + "Order.csv")
                If orderexistence = True Then
                    Using sr1 As New StreamReader("C:\RakuRaku農業生活\" + Billing.yearnum.ToString() + "Order.csv")
                    Dim orderline As String
                    While sr1.EndOfStream = False 'データが続く限り取得する
                        orderline = sr1.ReadLine() '1行分のデータを取り出す
                        Dim OrderArray_0(), OrderArray_1() As String
                        ' Same 26-field CSV layout as the printnum 1 copy.
                        OrderArray_0 = orderline.Split(","c) 'データを,ごとの配列に
                        Dim postal1, postal2, phone1, phone2, streetnum1, streetnum2 As String
                        postal1 = OrderArray_0(6).ToString()
                        postal2 = OrderArray_0(15).ToString()
                        phone1 = OrderArray_0(9).ToString()
                        phone2 = OrderArray_0(18).ToString()
                        streetnum1 = OrderArray_0(7).ToString() + "  " + OrderArray_0(8).ToString()
                        streetnum2 = OrderArray_0(16).ToString() + "  " + OrderArray_0(17).ToString()
                        OrderArray_1 = postal1.Split("-"c)
                        Dim OrderArray_2, OrderArray_3, OrderArray_4 As String()
                        OrderArray_4 = postal2.Split("-"c)
                        OrderArray_2 = phone1.Split("-"c)
                        OrderArray_3 = phone2.Split("-"c)
                        Dim drM As DataRow
                        drM = Me.RakuRakuDataSet.Tables("TempOrder").NewRow()
                        drM("チェック") = False
                        drM("注文ID") = OrderArray_0(0).ToString()
                        drM("日付") = OrderArray_0(1).ToString()
                        drM("送り主ID") = OrderArray_0(2).ToString()
                        drM("送り主") = OrderArray_0(3).ToString()
                        drM("送り主フリガナ") = OrderArray_0(4).ToString()
                        drM("送り主連名") = OrderArray_0(5).ToString()
                        drM("送り主郵便番号1") = OrderArray_1(0).ToString()
                        drM("送り主郵便番号2") = OrderArray_1(1).ToString()
                        drM("送り主住所") = streetnum1
                        drM("送り主電話番号1") = OrderArray_2(0).ToString()
                        drM("送り主電話番号2") = OrderArray_2(1).ToString()
                        drM("送り主電話番号3") = OrderArray_2(2).ToString()
                        drM("送り主Fax番号") = OrderArray_0(10).ToString()
                        drM("お届け先ID") = OrderArray_0(11).ToString()
                        drM("お届け先") = OrderArray_0(12).ToString()
                        drM("お届け先フリガナ") = OrderArray_0(13).ToString()
                        drM("お届け先連名") = OrderArray_0(14).ToString()
                        drM("お届け先郵便番号1") = OrderArray_4(0).ToString()
                        drM("お届け先郵便番号2") = OrderArray_4(1).ToString()
                        drM("お届け先住所") = streetnum2
                        drM("お届け先電話番号1") = OrderArray_3(0).ToString()
                        drM("お届け先電話番号2") = OrderArray_3(1).ToString()
                        drM("お届け先電話番号3") = OrderArray_3(2).ToString()
                        drM("お届け先Fax番号") = OrderArray_0(19).ToString()
                        drM("商品名") = OrderArray_0(20).ToString()
                        drM("商品カテゴリ") = OrderArray_0(21).ToString()
                        drM("数量") = OrderArray_0(22).ToString()
                        drM("小計") = OrderArray_0(23).ToString()
                        drM("消費税") = OrderArray_0(24).ToString()
                        drM("合計") = OrderArray_0(25).ToString()
                        Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(drM) '行の追加
                        readinginfo.Value += 1
                    End While
                    End Using
                Else
                    ' No UpdateAll and no Close on this path, so the form remains open.
                    MessageBox.Show("その年にご注文された品はありませんでした。")
                    Exit Sub
                End If
            End If
            ' Writes the copied order rows before the form closes.
            TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)
            Close()
        ElseIf PrintMenu.printnum = 4 Or PrintMenu.printnum = 5 Then
            If Slip.yearnum = Year(Today) Then
                Dim loopvar As Integer
                Dim strarray_0(), strarray_1() As String
                Dim postal1, postal2, phone1, streetnum1, phone2, streetnum2 As String
                ' Same grid column layout and hyphen rules as the printnum 1 copy.
                For loopvar = 0 To Me.MainOrderDataGridView.Rows.Count - 1
                    postal1 = MainOrderDataGridView.Rows(loopvar).Cells(6).Value
                    postal2 = MainOrderDataGridView.Rows(loopvar).Cells(15).Value
                    phone1 = MainOrderDataGridView.Rows(loopvar).Cells(9).Value
                    phone2 = MainOrderDataGridView.Rows(loopvar).Cells(18).Value
                    streetnum1 = MainOrderDataGridView.Rows(loopvar).Cells(7).Value & "  " & MainOrderDataGridView.Rows(loopvar).Cells(8).Value
                    streetnum2 = MainOrderDataGridView.Rows(loopvar).Cells(16).Value & "  " & MainOrderDataGridView.Rows(loopvar).Cells(17).Value
                    strarray_0 = postal1.Split("-"c)
                    strarray_1 = postal2.Split("-"c)

                    Dim drM As DataRow
                    Dim split1, split2 As String()
                    split1 = phone1.Split("-"c)
                    split2 = phone2.Split("-"c)
                    drM = Me.RakuRakuDataSet.Tables("TempOrder").NewRow()
                    drM("チェック") = False
                    drM("注文ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(0).Value
                    drM("日付") = Me.MainOrderDataGridView.Rows(loopvar).Cells(1).Value
                    drM("送り主ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(2).Value
                    drM("送り主") = Me.MainOrderDataGridView.Rows(loopvar).Cells(3).Value
                    drM("送り主フリガナ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(4).Value
                    drM("送り主連名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(5).Value
                    drM("送り主郵便番号1") = strarray_0(0).ToString()
                    drM("送り主郵便番号2") = strarray_0(1).ToString()
                    drM("送り主住所") = streetnum1
                    drM("送り主電話番号1") = split1(0).ToString()
                    drM("送り主電話番号2") = split1(1).ToString()
                    drM("送り主電話番号3") = split1(2).ToString()
                    drM("送り主Fax番号") = Me.MainOrderDataGridView.Rows(loopvar).Cells(10).Value
                    drM("お届け先ID") = Me.MainOrderDataGridView.Rows(loopvar).Cells(11).Value
                    drM("お届け先") = Me.MainOrderDataGridView.Rows(loopvar).Cells(12).Value
                    drM("お届け先フリガナ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(13).Value
                    drM("お届け先連名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(14).Value
                    drM("お届け先郵便番号1") = strarray_1(0).ToString()
                    drM("お届け先郵便番号2") = strarray_1(1).ToString()
                    drM("お届け先住所") = streetnum2
                    drM("お届け先電話番号1") = split2(0).ToString()
                    drM("お届け先電話番号2") = split2(1).ToString()
                    drM("お届け先電話番号3") = split2(2).ToString()
                    drM("お届け先Fax番号") = Me.MainOrderDataGridView.Rows(loopvar).Cells(19).Value
                    drM("商品名") = Me.MainOrderDataGridView.Rows(loopvar).Cells(20).Value
                    drM("商品カテゴリ") = Me.MainOrderDataGridView.Rows(loopvar).Cells(21).Value
                    drM("数量") = Me.MainOrderDataGridView.Rows(loopvar).Cells(22).Value
                    drM("小計") = Me.MainOrderDataGridView.Rows(loopvar).Cells(23).Value
                    drM("消費税") = Me.MainOrderDataGridView.Rows(loopvar).Cells(24).Value
                    drM("合計") = Me.MainOrderDataGridView.Rows(loopvar).Cells(25).Value
                    Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(drM) '行の追加
                    readinginfo.Value += 1
                Next loopvar
            Else
                ' The past-year file name is built from Slip.yearnum.
                Dim orderexistence As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" + Slip.yearnum.ToString() + "Order.csv")
                If orderexistence = True Then
                    Using sr1 As New StreamReader("C:\RakuRaku農業生活\" + Slip.yearnum.ToString() + "Order.csv")
                    Dim orderline As String
                    While sr1.EndOfStream = False 'データが続く限り取得する
                        orderline = sr1.ReadLine() '1行分のデータを取り出す
                        Dim OrderArray_0(), OrderArray_1() As String
                        ' Same 26-field CSV layout as the other order copies.
                        OrderArray_0 = orderline.Split(","c) 'データを,ごとの配列に
                        Dim postal1, postal2, phone1, phone2, streetnum1, streetnum2 As String
                        postal1 = OrderArray_0(6).ToString()
                        postal2 = OrderArray_0(15).ToString()
                        phone1 = OrderArray_0(9).ToString()
                        phone2 = OrderArray_0(18).ToString()
                        streetnum1 = OrderArray_0(7).ToString() + "  " + OrderArray_0(8).ToString()
                        streetnum2 = OrderArray_0(16).ToString() + "  " + OrderArray_0(17).ToString()
                        OrderArray_1 = postal1.Split("-"c)
                        Dim OrderArray_2, OrderArray_3, OrderArray_4 As String()
                        OrderArray_4 = postal2.Split("-"c)
                        OrderArray_2 = phone1.Split("-"c)
                        OrderArray_3 = phone2.Split("-"c)
                        Dim drM As DataRow
                        drM = Me.RakuRakuDataSet.Tables("TempOrder").NewRow()
                        drM("チェック") = False
                        drM("注文ID") = OrderArray_0(0).ToString()
                        drM("日付") = OrderArray_0(1).ToString()
                        drM("送り主ID") = OrderArray_0(2).ToString()
                        drM("送り主") = OrderArray_0(3).ToString()
                        drM("送り主フリガナ") = OrderArray_0(4).ToString()
                        drM("送り主連名") = OrderArray_0(5).ToString()
                        drM("送り主郵便番号1") = OrderArray_1(0).ToString()
                        drM("送り主郵便番号2") = OrderArray_1(1).ToString()
                        drM("送り主住所") = streetnum1
                        drM("送り主電話番号1") = OrderArray_2(0).ToString()
                        drM("送り主電話番号2") = OrderArray_2(1).ToString()
                        drM("送り主電話番号3") = OrderArray_2(2).ToString()
                        drM("送り主Fax番号") = OrderArray_0(10).ToString()
                        drM("お届け先ID") = OrderArray_0(11).ToString()
                        drM("お届け先") = OrderArray_0(12).ToString()
                        drM("お届け先フリガナ") = OrderArray_0(13).ToString()
                        drM("お届け先連名") = OrderArray_0(14).ToString()
                        drM("お届け先郵便番号1") = OrderArray_4(0).ToString()
                        drM("お届け先郵便番号2") = OrderArray_4(1).ToString()
                        drM("お届け先住所") = streetnum2
                        drM("お届け先電話番号1") = OrderArray_3(0).ToString()
                        drM("お届け先電話番号2") = OrderArray_3(1).ToString()
                        drM("お届け先電話番号3") = OrderArray_3(2).ToString()
                        drM("お届け先Fax番号") = OrderArray_0(19).ToString()
                        drM("商品名") = OrderArray_0(20).ToString()
                        drM("商品カテゴリ") = OrderArray_0(21).ToString()
                        drM("数量") = OrderArray_0(22).ToString()
                        drM("小計") = OrderArray_0(23).ToString()
                        drM("消費税") = OrderArray_0(24).ToString()
                        drM("合計") = OrderArray_0(25).ToString()
                        Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(drM) '行の追加
                        readinginfo.Value += 1
                    End While
                    End Using
                Else
                    ' A missing file leaves TempOrder empty in the database and the form open.
                    MessageBox.Show("その年にご注文された品はありませんでした。")
                    Exit Sub
                End If
            End If
            ' Inserts the rows added for printnum 4 or 5, then closes the form.
            TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)
            Close()
        End If
    End Sub
End Class
