''' <summary>
''' Form that lists expense records and lets the user add, delete or open an edit dialog for them,
''' writing to the Expense table through OleDb commands. After each change, the grid is reloaded
''' through the table adapter's sortbydate query so the display follows the database. A new row gets
''' an ID one above the current maximum, or 1 when the table is empty. Leave handlers on the amount,
''' breakdown and remarks boxes clear rejected input before submit reads it. Before the edit dialog
''' opens, exid is set from the current grid row so that form can read it.
''' </summary>
Public Class Expense
    Public Shared caldata As Date
    Public Shared infodata As String
    Public Shared expdata As Integer
    Public Shared detdata As String
    Public Shared exid As Integer

    Private Sub Expense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fills the data set's Expense table through the adapter's sortbydate query; any error
            ' is shown as a message so the form still opens.
            Me.ExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.Expense)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '登録ボタン.click
    Private Sub submitbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbutton.Click
        ' Only dates in the current calendar year pass; in year Y, a date in Y-1 or Y+1 shows the
        ' message and nothing is saved.
        If Year(calenderbox.Value) < Year(Today()) Or Year(calenderbox.Value) > Year(Today()) Then
            MessageBox.Show("登録する年度が" & Year(Today()) & "年内に設定されておりません。")
        ElseIf calenderbox.Text = Nothing Or infobox.Text = Nothing Or expensebox.Text = Nothing Then
            MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
        Else
            Dim maxrec As Integer = 0
            Dim i As Integer = 0
            Dim expense As Integer

            Dim cn As New System.Data.OleDb.OleDbConnection
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            Dim cmd1 As System.Data.OleDb.OleDbCommand = cn.CreateCommand()

            '日付のテキスト変換
            Dim cal As Date = calenderbox.Text

            '登録データ追加がない場合IDは"1"
            '登録データの数
            cmd1.CommandText = "SELECT COUNT(*) FROM Expense"
            'オープン処理
            cn.Open()
            'データ件数の取得
            maxrec = cmd1.ExecuteScalar()
            'クロース処理
            cn.Close()

            'データ件数が"0"⇒データ追加なし(1)
            If maxrec = 0 Then
                ' An empty table starts numbering at 1.
                i = 1
            Else
                'SQL文を変数に代入
                cmd1.CommandText = "SELECT MAX(支出ID) FROM Expense"

                cn.Open()

                i = cmd1.ExecuteScalar()
                cn.Close()

                ' The next ID is the maximum plus one, so a maximum of 12 gives 13; IDs freed
                ' below the maximum by deletes are not reused.
                i = i + 1
            End If

            'SQL文を変数に代入
            cmd1.CommandText = "INSERT INTO Expense (支出ID,日付,内訳,支出,備考) "

            ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls below
            ' must stay in the same order as the column list.
            cmd1.CommandText &= "VALUES (?,?,?,?,?)"
            cmd1.Parameters.AddWithValue("支出ID", i)
            cmd1.Parameters.AddWithValue("日付", cal)
            cmd1.Parameters.AddWithValue("内訳", infobox.Text)
            ' Relies on expensebox_Leave having cleared any text that is not a whole number within
            ' Int32 range; cleared text is stopped by the required-field check above.
            cmd1.Parameters.AddWithValue("支出", CInt(expensebox.Text))
            cmd1.Parameters.AddWithValue("備考", detailbox.Text)

            'オープン処理
            cn.Open()

            '登録件数
            expense = cmd1.ExecuteNonQuery()

            '登録結果確認
            System.Windows.Forms.MessageBox.Show(expense & "件の支出を追加しました")

            'クロース処理
            cn.Close()

            Try
                ' Reloads the grid so the new row appears in date order.
                Me.ExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.Expense)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            '画面の値をクリア
            calenderbox.Value = Today()
            ' Blanks the inputs for the next entry, the same reset clearbtn performs.
            infobox.Text = Nothing
            expensebox.Text = Nothing
            detailbox.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Resets only the entry fields; the grid and database are untouched.
    ''' </summary>
    Private Sub clearbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearbtn.Click
        calenderbox.Value = Today()
        infobox.Text = Nothing
        expensebox.Text = Nothing
        detailbox.Text = Nothing
    End Sub

    Private Sub deletebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebutton.Click
        ' With no rows, CurrentRow would be Nothing and the cell reads below would fail.
        If ExpenseDataGridView.Rows.Count <= 0 Then
            MessageBox.Show("削除するデータがありません。もう一度お確かめ下さい。")
            Exit Sub
        End If

        Dim buttonA As MessageBoxButtons = System.Windows.Forms.MessageBoxButtons.YesNo
        Dim buttonD As DialogResult
        buttonD = Nothing
        ' The prompt shows the first two cells of the selected row, the first being the ID used
        ' for the delete.
        buttonD = MessageBox.Show(ExpenseDataGridView.CurrentRow.Cells(0).Value & "  " & ExpenseDataGridView.CurrentRow.Cells(1).Value & "の支出を削除します。よろしいですか？", "確認", buttonA)
        If buttonD = DialogResult.Yes Then
            Dim cn As New System.Data.OleDb.OleDbConnection
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

            Dim cmd1 As System.Data.OleDb.OleDbCommand = cn.CreateCommand()
            Dim cmd2 As System.Data.OleDb.OleDbCommand = cn.CreateCommand()
            Dim cmd3 As System.Data.OleDb.OleDbCommand = cn.CreateCommand()

            cmd1.CommandText = "DELETE FROM Expense WHERE 支出ID = ?"
            ' Deletes by the ID held in the selected row's first cell.
            cmd1.Parameters.AddWithValue("支出ID", ExpenseDataGridView.CurrentRow.Cells(0).Value)
            cn.Open()
            Dim deleteexpense As Integer = 0
            '削除件数
            deleteexpense = cmd1.ExecuteNonQuery()
            cn.Close()

            System.Windows.Forms.MessageBox.Show(deleteexpense & "件のデータを削除しました")

        End If
        ' The grid is reloaded whether or not the user confirmed.
        Try
            Me.ExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.Expense)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub editbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editbutton.Click
        If ExpenseDataGridView.Rows.Count <= 0 Then
            MessageBox.Show("編集する支出が指定されておりません。もう一度お確かめ下さい。")
            Exit Sub
        End If

        ' ShowDialog blocks until the edit form closes, and only then is the grid reloaded.
        exid = ExpenseDataGridView.CurrentRow.Cells(0).Value

        Dim expeditform As New ExpenseEdit()

        expeditform.StartPosition = FormStartPosition.CenterScreen
        expeditform.ShowDialog()

        Try
            Me.ExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.Expense)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'テキストボックスからフォーカスが外れた時にイベント実行
    Private Sub expensebox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles expensebox.Leave

        ' Narrow turns full-width characters into half-width ones, so full-width digits are then
        ' accepted as numeric.
        expensebox.Text = StrConv(expensebox.Text, VbStrConv.Narrow)

        Dim patt() As Char = {"\", ",", "."}
        Dim found As Integer = expensebox.Text.IndexOfAny(patt)

        ' IsNumeric alone would accept "1,000" or "12.5"; the character search rejects them so
        ' only whole numbers without separators remain.
        If Not IsNumeric(expensebox.Text) Or found > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。")
            expensebox.Text = Nothing
        ElseIf CDbl(expensebox.Text) > Int32.MaxValue OrElse CDbl(expensebox.Text) < Int32.MinValue Then
            MessageBox.Show(Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。")
            expensebox.Text = Nothing
        End If

    End Sub

    Private Sub infobox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles infobox.Leave
        ' The whole field is cleared when a comma is found, not just the comma.
        Dim patt() As Char = {","}
        Dim found As Integer = infobox.Text.IndexOfAny(patt)

        If found > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            infobox.Text = Nothing
        Else

        End If
    End Sub

    Private Sub detailbox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles detailbox.Leave
        ' Remarks refuse both the ASCII comma and the ideographic comma.
        Dim patt() As Char = {",", "、"}
        Dim found As Integer = detailbox.Text.IndexOfAny(patt)

        If found > -1 Then
            MessageBox.Show("『,』カンマや『、』点は使用出来ません。")
            detailbox.Text = Nothing
        Else

        End If
    End Sub


End Class
