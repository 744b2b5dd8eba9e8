''' <summary>
''' Splits out a year's records into CSV files, or loads such files back in, while a progress bar
''' tracks the work. Load fills four dataset tables and sizes the bar; Shown then does the work and
''' closes the form. When Main.yearcheck is 1, every MainOrder and Expense row shown in the two
''' grids is written to CSV files named after the previous year, and both database tables are then
''' emptied. Otherwise the CSV files for LookGraph.yearnum are parsed into TempOrder and
''' TempExpense, and TableAdapterManager saves them. The bar's maximum set in Load must match the
''' increments made in Shown, or Value can pass Maximum.
''' </summary>
Public Class Progress

    Private Sub Progress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The four tables are loaded before Shown runs, so export reads their current contents and
        ' UpdateAll later saves only the rows added on top of them.
        Me.ExpenseTableAdapter.Fill(Me.RakuRakuDataSet.Expense)
        Me.MainOrderTableAdapter.Fill(Me.RakuRakuDataSet.MainOrder)
        Me.TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)
        ' yearcheck equal to 1 selects the split path; any other value selects the import path
        ' driven by LookGraph.
        If Main.yearcheck = 1 Then
            Dim rowcount As Integer = 0
            ' The connection is opened and closed around each query, so no connection stays open
            ' once Load returns.
            Dim countcon As New OleDb.OleDbConnection
            countcon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            Dim co As New OleDb.OleDbCommand
            co.Connection = countcon
            co.CommandText = "SELECT COUNT(*) FROM MainOrder"
            countcon.Open()
            rowcount = co.ExecuteScalar
            countcon.Close()
            ' Maximum holds the order count for a moment, so the expense count can be added to it
            ' below.
            probar.Maximum = rowcount
            probar.Minimum = 0
            co.CommandText = "SELECT COUNT(*) FROM Expense"
            countcon.Open()
            rowcount = co.ExecuteScalar
            countcon.Close()
            ' Shown adds one per exported row and then adds each table's row count again after the
            ' deletes, so the bar runs twice over. With 3 orders and 2 expenses: (3 + 2) * 2 = 10,
            ' reached by 5 export steps plus 3 + 2 after the deletes.
            probar.Maximum = (probar.Maximum + rowcount) * 2
        Else
            ' On import, each CSV line read adds one, so itemnum is expected to equal the total
            ' number of lines in the files that will be read.
            probar.Maximum = LookGraph.itemnum
            probar.Minimum = 0
        End If
    End Sub

    Private Sub Progress_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        probar.Value = 0
        If Main.yearcheck = 1 Then
            Dim val As String
            ' Subtraction binds tighter than &, so the name is the folder, then the current year
            ' minus one, then "Order.csv". False overwrites any existing file instead of
            ' appending, and the text is written as UTF-8.
            Using chkout As New IO.StreamWriter("C:\RakuRaku農業生活\" & Year(Today()) - 1 & "Order.csv", False, System.Text.Encoding.UTF8)
                If MainOrderDataGridView.Rows.Count > 0 Then
                    For i As Integer = 0 To MainOrderDataGridView.Rows.Count - 1
                        ' The 26 cells are joined with bare commas and no quoting. The import path
                        ' later reads fields by these same positions, 0 to 25.
                        val = MainOrderDataGridView.Rows(i).Cells(0).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(1).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(2).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(3).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(4).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(5).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(6).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(7).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(8).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(9).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(10).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(11).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(12).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(13).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(14).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(15).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(16).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(17).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(18).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(19).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(20).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(21).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(22).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(23).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(24).Value & "," _
                                     & MainOrderDataGridView.Rows(i).Cells(25).Value
                        chkout.WriteLine(val)
                        probar.Value += 1
                    Next
                End If
                chkout.Close()
            End Using
            ' Expense rows become five comma-joined cells per line, in a file named with the same
            ' previous-year prefix.
            Using chkout2 As New IO.StreamWriter("C:\RakuRaku農業生活\" & Year(Today()) - 1 & "Expense.csv", False, System.Text.Encoding.UTF8)
                If ExpenseDataGridView.Rows.Count > 0 Then
                    For i As Integer = 0 To ExpenseDataGridView.Rows.Count - 1
                        val = ExpenseDataGridView.Rows(i).Cells(0).Value & "," _
                            & ExpenseDataGridView.Rows(i).Cells(1).Value & "," _
                            & ExpenseDataGridView.Rows(i).Cells(2).Value & "," _
                            & ExpenseDataGridView.Rows(i).Cells(3).Value & "," _
                            & ExpenseDataGridView.Rows(i).Cells(4).Value
                        chkout2.WriteLine(val)
                        probar.Value += 1
                    Next
                End If
                chkout2.Close()
            End Using
            ' o and ecnt stay 0 when a grid has no rows, so the bar does not move for an empty
            ' table.
            Dim o As Integer = 0
            Dim ecnt As Integer = 0
            If MainOrderDataGridView.Rows.Count > 0 Then
                o = MainOrderDataGridView.Rows.Count
            End If
            If ExpenseDataGridView.Rows.Count > 0 Then
                ecnt = ExpenseDataGridView.Rows.Count
            End If
            Dim delcon As New OleDb.OleDbConnection
            delcon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            Dim delcom As New OleDb.OleDbCommand
            delcom.Connection = delcon
            ' The deletes run only after both CSV files are written and closed, so the rows
            ' already exist on disk before the database is emptied.
            delcom.CommandText = "DELETE * FROM MainOrder"
            delcon.Open()
            delcom.ExecuteNonQuery()
            delcon.Close()
            ' This second pass over the row counts is what the doubled Maximum in Load allows for.
            probar.Value += o
            delcom.CommandText = "DELETE * FROM Expense"
            delcon.Open()
            delcom.ExecuteNonQuery()
            delcon.Close()
            probar.Value += ecnt
            MessageBox.Show("データ分割が終了いたしました。引き続きRakuRaku農業生活をご利用下さい。")
            ' Closing the form here ends the split; nothing else on this path runs afterwards.
            Me.Close()
        Else
            ' Each file is read only if its LookGraph flag is True, and its name is built from
            ' LookGraph.yearnum, matching the names the export writes.
            If LookGraph.ordercheck = True Then
                Using orderch As New IO.StreamReader("C:\RakuRaku農業生活\" & LookGraph.yearnum & "Order.csv")
                Do Until orderch.EndOfStream
                    Dim orderstr As String = orderch.ReadLine
                    ' The line is split on every comma, so field positions must match the export's
                    ' 26-column order.
                    Dim val() As String = orderstr.Split(",")
                    Dim monpostno As String = val(6).ToString
                    Dim funpostno As String = val(15).ToString
                    Dim montelno As String = val(9).ToString
                    Dim funtelno As String = val(18).ToString
                    ' Each address is two CSV fields joined by two spaces into the single 住所
                    ' column, for example "A" and "B" become "A  B".
                    Dim monaddress As String = val(7).ToString & "  " & val(8).ToString
                    Dim funaddress As String = val(16).ToString & "  " & val(17).ToString
                    ' Postal codes need at least one hyphen and phone numbers at least two,
                    ' because parts 0–1 and 0–2 are read directly. For example, "123-4567" becomes
                    ' "123" and "4567", and "090-1234-5678" becomes three parts.
                    Dim monpost() As String = monpostno.Split("-")
                    Dim funpost() As String = funpostno.Split("-")
                    Dim montel() As String = montelno.Split("-")
                    Dim funtel() As String = funtelno.Split("-")
                    Dim rr As DataRow = Me.RakuRakuDataSet.Tables("TempOrder").NewRow
                    ' Every imported row starts unchecked.
                    rr("チェック") = False
                    rr("注文ID") = val(0).ToString
                    rr("日付") = val(1).ToString
                    rr("送り主ID") = val(2).ToString
                    rr("送り主") = val(3).ToString
                    rr("送り主フリガナ") = val(4).ToString
                    rr("送り主連名") = val(5).ToString
                    rr("送り主郵便番号1") = monpost(0).ToString
                    rr("送り主郵便番号2") = monpost(1).ToString
                    rr("送り主住所") = monaddress
                    rr("送り主電話番号1") = montel(0).ToString
                    rr("送り主電話番号2") = montel(1).ToString
                    rr("送り主電話番号3") = montel(2).ToString
                    rr("送り主Fax番号") = val(10).ToString
                    rr("お届け先ID") = val(11).ToString
                    rr("お届け先") = val(12).ToString
                    rr("お届け先フリガナ") = val(13).ToString
                    rr("お届け先連名") = val(14).ToString
                    rr("お届け先郵便番号1") = funpost(0).ToString
                    rr("お届け先郵便番号2") = funpost(1).ToString
                    rr("お届け先住所") = funaddress
                    rr("お届け先電話番号1") = funtel(0).ToString
                    rr("お届け先電話番号2") = funtel(1).ToString
                    rr("お届け先電話番号3") = funtel(2).ToString
                    rr("お届け先Fax番号") = val(19).ToString
                    rr("商品名") = val(20).ToString
                    rr("商品カテゴリ") = val(21).ToString
                    rr("数量") = val(22).ToString
                    rr("小計") = val(23).ToString
                    rr("消費税") = val(24).ToString
                    rr("合計") = val(25).ToString
                    ' Rows are only added to the in-memory table here; they reach the database
                    ' when UpdateAll runs.
                    Me.RakuRakuDataSet.Tables("TempOrder").Rows.Add(rr)
                    probar.Value += 1
                Loop
                End Using
            End If
            If LookGraph.expensecheck = True Then
                Using expensech As New IO.StreamReader("C:\RakuRaku農業生活\" & LookGraph.yearnum & "Expense.csv")
                Do Until expensech.EndOfStream
                    Dim expensestr As String = expensech.ReadLine
                    ' Only fields 0 to 3 are mapped, to 日付, 内訳, 支出 and 備考; any further fields on
                    ' the line are ignored.
                    Dim val() As String = expensestr.Split(",")
                    Dim rr As DataRow = Me.RakuRakuDataSet.Tables("TempExpense").NewRow
                    rr("日付") = val(0).ToString
                    rr("内訳") = val(1).ToString
                    rr("支出") = val(2).ToString
                    rr("備考") = val(3).ToString
                    Me.RakuRakuDataSet.Tables("TempExpense").Rows.Add(rr)
                    probar.Value += 1
                Loop
                End Using
            End If
            ' UpdateAll sends the TempOrder and TempExpense rows added above to the database in
            ' one call before the form closes. If neither flag was set, no rows were added.
            Me.TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)
            Me.Close()
        End If
    End Sub

End Class
