''' <summary>
''' Manages product categories shown in a grid bound to the RakuRaku Access database: adding a new
''' name, opening an edit dialog for the selected one, and deleting it together with its products.
''' Adding and deleting go straight to the database through OleDb with parameterized SQL. The grid's
''' table is filled on load and refreshed through the table adapter's sortbycategory after each
''' change. The grid's first column holds the category name and is the source for the duplicate
''' check, the edit target and the delete key.
''' </summary>
Public Class ItemCategory
    ''' <summary>
    ''' Shared so it can be read without a reference to this form; it is set from the current row
    ''' just before the ItemCategoryEdit dialog opens.
    ''' </summary>
    Public Shared catname As String = "" '商品カテゴリを編集するのに使用
    '登録ボタンが押されたらカテゴリを追加する
    Private Sub submitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbtn.Click
        If categorybox.Text = Nothing Or categorybox.Text = "" Then '何も入力されていない場合
            MessageBox.Show("記入されておりません。")
            Exit Sub
        End If
        Dim objConnection As System.Data.OleDb.OleDbConnection 'データベース接続用変数
        Dim objCommand As System.Data.OleDb.OleDbCommand 'SQL操作用変数
        Dim cnt As Integer
        Dim i As Integer
        '重複チェックを行う
        For i = 0 To ItemCategoryDataGridView.Rows.Count - 1
            ' The duplicate check only sees what the grid holds, so the grid must be refreshed
            ' after each insert for the next check to catch the name just added.
            If categorybox.Text = ItemCategoryDataGridView.Rows(i).Cells(0).Value Then
                MessageBox.Show("そのカテゴリは既に登録されております。")
                Exit Sub
            End If
        Next
        'データベースに接続する
        objConnection = New System.Data.OleDb.OleDbConnection()
        objConnection.ConnectionString = _
            "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        'ItemCategoryに渡すSQLを作成する。
        objCommand = objConnection.CreateCommand()
        objCommand.CommandText = "INSERT INTO ItemCategory (カテゴリ名) "
        objCommand.CommandText += "VALUES (?)"
        objCommand.Parameters.AddWithValue("@category", categorybox.Text)
        ' There is no Catch here, so a failed Open or insert closes the connection and then leaves
        ' the method with the exception, skipping the refresh and leaving the typed text in the
        ' box.
        Try
            'データベースに接続する。
            objConnection.Open()
            'SQLを実行する。
            cnt = objCommand.ExecuteNonQuery()
            MessageBox.Show(cnt & "件の商品カテゴリを追加しました")
        Finally
            'データベースを閉じる。
            objConnection.Dispose()
        End Try
        '読み込み&ソート
        Try
            Me.ItemCategoryTableAdapter.sortbycategory(Me.RakuRakuDataSet.ItemCategory)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Cleared only after a successful insert so the same name is not submitted twice by
        ' accident.
        categorybox.Text = Nothing
    End Sub
    '入力後フォーカスが外れた時に判定する
    Private Sub categorybox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles categorybox.Leave
        Dim find() As Char = {","}
        Dim ret As Integer
        ' IndexOfAny returns the position of the first comma, or -1 if there is none; for "a,b" it
        ' returns 1 and the text is rejected.
        ret = Me.categorybox.Text.IndexOfAny(find, 0)
        If ret > -1 Then '「,」が含まれていた時
            MessageBox.Show("『,』カンマは使用出来ません。")
            categorybox.Text = Nothing
            Exit Sub
        Else
        End If
    End Sub
    Private Sub ItemCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill loads the table first, then sortbycategory runs on the same table; a failure there
        ' is shown but does not stop the form from opening.
        Me.ItemCategoryTableAdapter.Fill(Me.RakuRakuDataSet.ItemCategory)
        '読み込み&ソート
        Try
            Me.ItemCategoryTableAdapter.sortbycategory(Me.RakuRakuDataSet.ItemCategory)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '編集するボタンを押したら編集するフォームへ移動
    Private Sub categoryeditbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles categoryeditbtn.Click
        If ItemCategoryDataGridView.Rows.Count <= 0 Then '何もリストがない時
            MessageBox.Show("カテゴリはまだ登録されておりません。")
            Exit Sub
        End If
        '編集するカテゴリがどのカテゴリか分かるように記録する
        catname = ItemCategoryDataGridView.CurrentRow.Cells(0).Value
        Dim foot As New ItemCategoryEdit
        foot.StartPosition = FormStartPosition.CenterScreen '画面中央表示
        ' ShowDialog blocks until the edit form closes, so the refresh below sees whatever that
        ' form changed.
        foot.ShowDialog()
        Try
            Me.ItemCategoryTableAdapter.sortbycategory(Me.RakuRakuDataSet.ItemCategory)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub categorydeletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles categorydeletebtn.Click
        If ItemCategoryDataGridView.Rows.Count < 1 Then '何もリストがない時
            MessageBox.Show("商品カテゴリにリストがありません。")
            Exit Sub
        End If
        Dim mes As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim ans As DialogResult = New DialogResult
        Dim CATEGORY As String = ItemCategoryDataGridView.CurrentRow.Cells(0).Value
        ans = MessageBox.Show(ItemCategoryDataGridView.CurrentRow.Cells(0).Value & " を削除します。この削除するカテゴリ名で保存されている商品も削除されます。よろしいですか？", "確認", mes)
        If ans = DialogResult.Yes Then
            Dim objConnection As System.Data.OleDb.OleDbConnection 'データベース接続用変数
            Dim objCommand As System.Data.OleDb.OleDbCommand
            Dim objCommand2 As System.Data.OleDb.OleDbCommand 'SQL操作用変数
            'データベースに接続する
            objConnection = New System.Data.OleDb.OleDbConnection()
            objConnection.ConnectionString = _
                "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            'ItemCategoryに渡すSQLを作成する。
            objCommand = objConnection.CreateCommand()
            objCommand2 = objConnection.CreateCommand()
            objCommand.CommandText = "DELETE FROM ItemCategory WHERE カテゴリ名 = ?"
            ' If substitutes an empty string when the cell value is Nothing, so the parameter
            ' never carries a null.
            objCommand.Parameters.AddWithValue("@category", If(CATEGORY, ""))
            objCommand2.CommandText = "DELETE FROM Item WHERE カテゴリ = ?"
            objCommand2.Parameters.AddWithValue("@category", If(CATEGORY, ""))
            Dim objTransaction As System.Data.OleDb.OleDbTransaction
            Try
                'データベースに接続する。
                objConnection.Open()
                ' Both deletes share one transaction, so Commit is reached only when both succeed;
                ' an exception jumps to the Catch before Commit.
                objTransaction = objConnection.BeginTransaction()
                objCommand.Transaction = objTransaction
                objCommand2.Transaction = objTransaction
                'SQLを実行する。
                objCommand.ExecuteNonQuery()
                ' Deletes the products filed under the same name. It runs after the category row is
                ' gone, in the same transaction as the category delete.
                objCommand2.ExecuteNonQuery()
                objTransaction.Commit()
                MessageBox.Show(CATEGORY & "のデータを削除しました")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                'データベースを閉じる。未確定のトランザクションは閉じる際にロールバックされる。
                objConnection.Dispose()
            End Try
        End If
        '読み込み&ソート
        Try
            ' Runs whether the user answered Yes or No, and also after a failed delete.
            Me.ItemCategoryTableAdapter.sortbycategory(Me.RakuRakuDataSet.ItemCategory)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
