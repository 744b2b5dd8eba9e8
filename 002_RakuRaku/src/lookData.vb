' Lets the user pick a year and view that year's order and expense records in two display grids,
' and opens a graph window. Load fills the MainOrder, Expense and TempOrder tables of the data
' set, lists the years from the YearData table newest first, and runs each adapter's sortbydate
' query. On submit, the records in TempOrder and TempExpense are deleted first. For the current
' calendar year, the grids are copied from the hidden bound grids that Load filled. For any other
' year, they are read from per-year CSV files in the application folder.
Imports System.IO

Public Class LookData

    Private Sub LookData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExpenseTableAdapter.Fill(Me.RakuRakuDataSet.Expense)
        Me.MainOrderTableAdapter.Fill(Me.RakuRakuDataSet.MainOrder)
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)

        'コンボボックスを編集不能にする
        Me.yearbox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.yearbox.Items.Clear()    '初期向けに

        'MSAccessからYearDataの年度を取り出し、yearboxにセット
        Dim cn As New System.Data.OleDb.OleDbConnection
        Dim cm As System.Data.OleDb.OleDbCommand
        Dim dr As System.Data.OleDb.OleDbDataReader
        ' The Access database path is hard-coded here and again in submit_Click, so moving the
        ' database means changing every copy.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        cm = New System.Data.OleDb.OleDbCommand
        cm.Connection = cn
        cm.CommandText = "SELECT 年度 FROM YearData ORDER BY 年度 DESC"

        cn.Open()
        dr = cm.ExecuteReader()
        ' The query selects one column, so each row adds one year as one item, e.g. 2024 then
        ' 2023.
        While dr.Read()
            For x As Integer = 0 To dr.FieldCount - 1
                yearbox.Items.Add(dr(x))
            Next
        End While
        cn.Close()

        'MainOrderテーブルを日付順にgridに表示
        Try
            ' Each sortbydate call has its own Try, so a failure in one table still lets the other
            ' two run; only the exception message is shown.
            Me.MainOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.MainOrder)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'Expenseテーブルを日付順に表示
        Try
            Me.ExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.Expense)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'TempOrderテーブルを日付順に表示
        Try
            Me.TempOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.TempOrder)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submit.Click
        ' The year box is a DropDownList, so its text can only be one of the years loaded in
        ' LookData_Load.
        If Me.yearbox.Text = Nothing Then
            MessageBox.Show("閲覧するデータの年度が指定されておりません。もう一度お確かめ下さい。")
            Exit Sub

        Else
            ' Both grids are emptied so that a repeated submit replaces the rows instead of
            ' appending to them.
            Me.OrderDataGrid.Rows.Clear()
            Me.ExpenseDataGrid.Rows.Clear()

            'まずTempOrderテーブルとTempExpenseのレコードを削除
            Dim cn As New System.Data.OleDb.OleDbConnection
            Dim cm As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            cm.Connection = cn

            ' The same command object is reused for both deletes, and the connection is opened and
            ' closed around each one.
            cm.CommandText = ("DELETE * FROM TempOrder")
            cn.Open()
            cm.ExecuteNonQuery()
            cn.Close()

            cm.CommandText = ("DELETE * FROM TempExpense")
            cn.Open()
            cm.ExecuteNonQuery()
            cn.Close()

            'もし指定された年度が現在の年度と同じであればMainOrderテーブルから持ってくる
            If CDbl(Me.yearbox.Text) = Year(Today()) Then
                '各レコード一行ずつ表示する
                Dim cn2 As New System.Data.OleDb.OleDbConnection
                cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
                Dim cm_order As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand
                Dim cm_expense As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand

                ' Cells 0 to 5 follow the column order of the hidden MainOrderDataGridView (日付,
                ' 送り主, お届け先, 商品名, 数量, 合計), so reordering that grid changes what lands in each
                ' OrderDataGrid column.
                For n As Integer = 0 To Me.MainOrderDataGridView.Rows.Count - 1
                    ' This branch runs only when the selected year equals Today's year, e.g. 2024
                    ' chosen during 2024; the rows come from the grid bound to MainOrder that Load
                    ' filled.
                    OrderDataGrid.Rows.Add(MainOrderDataGridView.Rows(n).Cells(0).Value, MainOrderDataGridView.Rows(n).Cells(1).Value, _
                                           MainOrderDataGridView.Rows(n).Cells(2).Value, MainOrderDataGridView.Rows(n).Cells(3).Value, _
                                           MainOrderDataGridView.Rows(n).Cells(4).Value, MainOrderDataGridView.Rows(n).Cells(5).Value)
                Next

                ' Only the first four cells of each expense row are copied, in the same order as
                ' the four ExpenseDataGrid columns.
                For n As Integer = 0 To Me.ExpenseDataGridView.Rows.Count - 1
                    ExpenseDataGrid.Rows.Add(ExpenseDataGridView.Rows(n).Cells(0).Value, ExpenseDataGridView.Rows(n).Cells(1).Value, _
                                           ExpenseDataGridView.Rows(n).Cells(2).Value, ExpenseDataGridView.Rows(n).Cells(3).Value)
                Next
            Else
                '指定された年度が現在年度と異なればcsvファイルから持ってくる
                Dim orderExists As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" & yearbox.Text & "Order.csv")
                ' The file name is the year text plus a suffix, e.g. 2022 gives
                ' C:\RakuRaku農業生活\2022Expense.csv; if a file is missing, its grid stays empty and
                ' no message is shown.
                Dim expenseExists As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" & yearbox.Text & "Expense.csv")

                'OrderDataGridにcsvファイルから
                If orderExists = True Then
                    Dim orderscsv As StreamReader = New StreamReader("C:\RakuRaku農業生活\" & yearbox.Text & "Order.csv")
                    Try
                    While Not (orderscsv.EndOfStream)
                        Dim line As String = orderscsv.ReadLine()
                        ' Split does not handle quotes, so a comma inside a field shifts every
                        ' later index. A line with fewer than 26 fields throws at the next line.
                        Dim orders() As String = line.Split(",")
                        ' Only fields 1, 3, 12, 20, 22 and 25 of each CSV line are used.
                        OrderDataGrid.Rows.Add(orders(1), orders(3), orders(12), orders(20), orders(22), orders(25)) '日付, 送り主, お届け先, 商品名, 数量, 合計
                    End While
                    Finally
                    ' Finally closes the reader even when a short line throws partway through the
                    ' file.
                    orderscsv.Close()
                    End Try

                End If

                If expenseExists = True Then
                    Dim expensecsv As StreamReader = New StreamReader("C:\RakuRaku農業生活\" & yearbox.Text & "Expense.csv")
                    Try
                    While Not (expensecsv.EndOfStream)
                        Dim line As String = expensecsv.ReadLine()
                        Dim expenses() As String = line.Split(",")
                        ' Each expense line must have at least four fields, which map one to one
                        ' onto the grid columns.
                        ExpenseDataGrid.Rows.Add(expenses(0), expenses(1), expenses(2), expenses(3)) '日付, 内訳, 支出額, 備考
                    End While
                    Finally
                    expensecsv.Close()
                    End Try

                End If
            End If
        End If

    End Sub

    Private Sub graphbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles graphbtn.Click
        ' A new LookGraph is created on each click, and ShowDialog blocks this form until the
        ' graph window is closed.
        Dim f2 As New LookGraph
        f2.StartPosition = FormStartPosition.CenterScreen
        f2.ShowDialog()

    End Sub

End Class
