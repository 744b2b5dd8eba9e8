' Manages the product list form against an Access database at a fixed path. On load it fills the
' item grid and builds the category dropdowns from the ItemCategory table, then checks the name
' and price boxes as the user leaves them. Registering a product rejects missing fields and exact
' duplicates before inserting. Deleting or editing works on the grid's current row, and editing
' passes the row's ID through the shared itemid field to a modal ItemEdit dialog. After each
' change the grid is reloaded through the table adapter's sortbycatagory query, and every database
' step opens and closes its own connection.
Imports System.Data.OleDb
''' <summary>商品管理フォーム本体</summary>
Public Class Item
    ''' <summary>編集する商品IDを控える</summary>
    Public Shared itemid As Integer

    ''' <summary>商品管理フォーム起動時に行う作業内容</summary>
    ''' <param name="sender">商品管理フォーム</param>
    ''' <param name="e">商品管理フォーム起動状態</param>
    Private Sub Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill runs outside the Try below, so an error from it is not caught here, unlike the
        ' sortbycatagory query that follows.
        Me.ItemTableAdapter.Fill(Me.RakuRakuDataSet.Item)
        Dim accessCn As OleDbConnection
        Dim accessCm As OleDbCommand
        Dim DataReader As Data.OleDb.OleDbDataReader
        Dim i As Integer

        Try
            'データグリッドビューの商品一覧の表示
            Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'コンボボックスをすべて選択リスト式に変更
        categorybox.DropDownStyle = ComboBoxStyle.DropDownList
        ' With DropDownList style the user cannot type into these boxes, so their Text is either
        ' an entry from the list or empty, which is what the empty checks in submitbtn_Click test.
        categorydisplaybox.DropDownStyle = ComboBoxStyle.DropDownList
        salesperiod1.DropDownStyle = ComboBoxStyle.DropDownList
        salesperiod2.DropDownStyle = ComboBoxStyle.DropDownList
        salesperiod3.DropDownStyle = ComboBoxStyle.DropDownList

        accessCn = New OleDbConnection()
        accessCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        'アクセスコマンド
        accessCm = New OleDbCommand()
        accessCm.Connection = accessCn
        accessCm.CommandText = "SELECT * FROM ItemCategory"

        'データベースオープン
        accessCn.Open()
        ' Every field of every ItemCategory row is added to both lists, so a one-column table
        ' gives one entry per category, while extra columns would each add an entry of their own.
        DataReader = accessCm.ExecuteReader()
        'ItemCategoryテーブルをコンボボックスに表示
        categorydisplaybox.Items.Add("すべて表示")

        Do While (DataReader.Read())
            For i = 0 To DataReader.FieldCount - 1
                categorybox.Items.Add(DataReader(i))
                categorydisplaybox.Items.Add(DataReader(i))
            Next
        Loop
        accessCn.Close()
    End Sub

    ''' <summary>一年中入力時、販売時期をコンボボックスに入力不可能にするイベントの発生</summary>
    ''' <param name="sender">商品管理フォーム上のコンボボックス</param>
    ''' <param name="e">コンボボックスのイベント発生状態</param>
    Private Sub salesperiod1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salesperiod1.SelectedIndexChanged
        '販売時期で一年中を選んだら他のコンボボックス入力を不可に
        If Me.salesperiod1.Text = "一年中" Then
            ' Disabling these boxes is what exempts them from the second required-field check in
            ' submitbtn_Click, which only demands them while salesperiod2 is enabled.
            Me.salesperiod2.Enabled = False
            Me.salesperiod3.Enabled = False
        Else
            Me.salesperiod2.Enabled = True
            Me.salesperiod3.Enabled = True
        End If
    End Sub

    ''' <summary>数字のみ入力可で、全角数字は半角変換、小数点は消す</summary>
    ''' <param name="sender">商品管理フォーム上のテキストボックス</param>
    ''' <param name="e">テキストボックスのイベント発生状態</param>
    Private Sub pricebox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pricebox.Leave
        '全角を半角に変更
        Me.pricebox.Text = StrConv(pricebox.Text, VbStrConv.Narrow)
        '金額に弾かれる記号を定義（小数点や円マーク）
        Dim str() As Char = {"\"c, ","c, "."c}
        ' IndexOfAny returns -1 when none of the backslash, comma or period is present. IsNumeric
        ' alone would accept "1,000" or "12.5", so these characters are caught separately.
        Dim idx As Integer = Me.pricebox.Text.IndexOfAny(str, 0)

        ' Empty text also fails IsNumeric, so leaving the box empty shows this message and clears
        ' it. Full-width input such as "１２３" has already become "123" above and passes.
        If Not (IsNumeric(Me.pricebox.Text)) Or idx > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。")
            pricebox.Text = Nothing
        ElseIf CDbl(pricebox.Text) > Int32.MaxValue OrElse CDbl(pricebox.Text) < Int32.MinValue Then
            MessageBox.Show(Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。")
            pricebox.Text = Nothing
        End If
    End Sub

    ''' <summary>商品登録リストをカテゴリ別に表示</summary>
    ''' <param name="sender">商品登録のコンボボックス</param>
    ''' <param name="e">商品登録のコンボボックスのイベント発生状態</param>
    Private Sub categorydisplaybox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles categorydisplaybox.SelectedIndexChanged
        'カテゴリリストから選択する事でそのカテゴリの商品だけがデータグリッドビューに表示されるようにする
        If Me.categorydisplaybox.Text = "すべて表示" Then
            Me.ItemDataGridView.Refresh()
            ' Setting a match-anything filter and then removing it leaves the binding source
            ' unfiltered, so every category's rows show.
            Me.ItemBindingSource.Filter = "カテゴリ Like '%'"
            Me.ItemBindingSource.RemoveFilter()
            Try
                'データグリッドビューの商品一覧の表示
                Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            Me.ItemDataGridView.Refresh()
            ' The filter stays on the binding source, so rows reloaded by sortbycatagory below are
            ' still shown for the chosen category only.
            Me.ItemBindingSource.Filter = "カテゴリ = '" + Me.categorydisplaybox.Text + "'"
            Try
                'データグリッドビューの商品一覧の表示
                Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>商品名からカンマを消す</summary>
    ''' <param name="sender">商品登録のテキストボックス</param>
    ''' <param name="e">商品登録のテキストボックスのイベント発生状態</param>
    Private Sub itembox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itembox.Leave
        '商品名に弾かれる記号を定義（カンマのみ）
        Dim str() As Char = {","c}
        Dim idx As Integer = Me.itembox.Text.IndexOfAny(str, 0)
        ' Rather than stripping the comma, the whole name is cleared after the message.
        If idx > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            itembox.Text = Nothing
        End If
    End Sub

    ''' <summary>商品登録フォームの全入力内容を消す</summary>
    ''' <param name="sender">商品管理のクリアボタン</param>
    ''' <param name="e">商品管理のクリアボタンのイベント発生状態</param>
    Private Sub clearbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearbtn.Click
        'フォームのテキストを消す
        itembox.Text = Nothing
        ' categorydisplaybox is not cleared, so whatever category filter the grid has stays in
        ' force.
        categorybox.Text = Nothing
        pricebox.Text = Nothing
        salesperiod1.Text = Nothing
        salesperiod2.Text = Nothing
        salesperiod3.Text = Nothing
    End Sub

    ''' <summary>商品管理フォーム未入力確認、既存商品確認、商品の登録後の更新を行う</summary>
    ''' <param name="sender">商品管理の登録ボタン</param>
    ''' <param name="e">商品管理の登録ボタンのイベント発生状態</param>
    Private Sub submitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbtn.Click
        '未入力確認
        Dim check As Boolean = (itembox.Text = Nothing) Or (categorybox.Text = Nothing) Or (pricebox.Text = Nothing) Or (salesperiod1.Text = Nothing)
        If check Then
            'フォームの入力チェック、メッセージで不備を確認
            MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
            Return
        End If
        '未入力確認
        check = salesperiod2.Enabled And (salesperiod2.Text = Nothing Or salesperiod3.Text = Nothing)
        If check Then
            'フォームの入力チェック、メッセージで不備を確認
            MessageBox.Show("販売期間に記入漏れがあるようです。もう一度お確かめ下さい。")
            Return
        End If
        '販売時期をまとめてストリングに代入
        Dim salesPeriod As String
        check = salesperiod1.Text = "一年中"
        If check Then
            salesPeriod = salesperiod1.Text
        Else
            ' With choices A, B and C the stored text becomes "AのB頃からC"; "一年中" is stored alone.
            salesPeriod = salesperiod1.Text + "の" + salesperiod2.Text + "頃から" + salesperiod3.Text
        End If
        Dim accessCn As OleDbConnection
        Dim cmd As OleDbCommand
        Dim countCmd As OleDbCommand
        Dim count As Integer
        accessCn = New OleDbConnection()
        accessCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        ' cmd shares accessCn with the count query; the connection is closed after counting and
        ' opened again for the insert.
        cmd = accessCn.CreateCommand()

        '既存の商品かを確認、行数を「count」に代入
        countCmd = New OleDbCommand
        countCmd.Connection = accessCn
        ' A duplicate must match all four columns, so the same name with a different price or
        ' period counts as a new product.
        countCmd.CommandText = "SELECT COUNT(*) FROM Item WHERE 商品名 = ? AND カテゴリ = ? AND 価格 = ? AND 販売時期 = ?"
        ' OleDb binds "?" placeholders by position, so these parameters must be added in the same
        ' order as the columns in the WHERE clause; the same applies to the INSERT below.
        countCmd.Parameters.AddWithValue("?", itembox.Text)
        countCmd.Parameters.AddWithValue("?", categorybox.Text)
        ' pricebox_Leave empties non-numeric text and values beyond the Integer range, and the
        ' empty check above stops before this point, so CInt gets a whole number here.
        countCmd.Parameters.AddWithValue("?", CInt(pricebox.Text))
        countCmd.Parameters.AddWithValue("?", salesPeriod)
        accessCn.Open()
        ' COUNT(*) returns a single value, which ExecuteScalar hands back as the first column of
        ' the first row.
        count = CInt(countCmd.ExecuteScalar())
        accessCn.Close()
        '既存の商品がある場合に警告
        check = count > 0
        If check Then
            MessageBox.Show("その商品は既に登録されております。もう一度お確かめ下さい。")
            Return
        End If

        cmd.CommandText = "INSERT INTO Item (商品名,カテゴリ,価格,販売時期) "
        cmd.CommandText = cmd.CommandText + "VALUES (?,?,?,?)"
        cmd.Parameters.AddWithValue("?", itembox.Text)
        cmd.Parameters.AddWithValue("?", categorybox.Text)
        cmd.Parameters.AddWithValue("?", CInt(pricebox.Text))
        cmd.Parameters.AddWithValue("?", salesPeriod)
        accessCn.Open()
        ' ExecuteNonQuery returns the number of rows inserted, which the message reports.
        Dim cnt As Integer = cmd.ExecuteNonQuery()
        MessageBox.Show(cnt & "件の商品を追加しました")
        accessCn.Close()

        '登録ボタンを押されたらフォームを操作する部分を消す
        itembox.Text = Nothing
        categorybox.Text = Nothing
        pricebox.Text = Nothing
        salesperiod1.Text = Nothing
        salesperiod2.Text = Nothing
        salesperiod3.Text = Nothing

        Try
            'データグリッドビューの商品一覧の表示
            Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>商品の削除</summary>
    ''' <param name="sender">商品管理の削除ボタン</param>
    ''' <param name="e">商品管理の削除ボタンのイベント発生状態</param>
    Private Sub itemdeletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemdeletebtn.Click
        ' With no rows there is no current row to read, so the method stops before touching
        ' CurrentRow.
        Dim check As Boolean = (Me.ItemDataGridView.Rows.Count() < 1)
        If check Then
            MessageBox.Show("商品リストに商品がありません。")
            Return
        End If

        ' Column 0 of the current row is read as the item ID used in the DELETE, and column 1 as
        ' the name shown to the user.
        Dim cell1 As Integer = CInt(Me.ItemDataGridView.CurrentRow.Cells(0).Value)
        Dim msg As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim result As Windows.Forms.DialogResult = New Windows.Forms.DialogResult
        Dim deletename As String
        ' The name is kept in a local so the completion message can still show it after the row is
        ' deleted.
        deletename = CStr(Me.ItemDataGridView.CurrentRow.Cells(1).Value)
        result = MessageBox.Show(Me.ItemDataGridView.CurrentRow.Cells(1).Value & " を削除します。", "確認", msg)
        check = result = Windows.Forms.DialogResult.Yes

        If check Then
            Dim accessCn As OleDbConnection
            Dim cmd As OleDbCommand
            accessCn = New OleDbConnection()
            accessCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            cmd = accessCn.CreateCommand()

            ' cell1 is an Integer, so the concatenation yields a numeric literal, for example
            ' "DELETE FROM Item WHERE 商品ID = 15".
            cmd.CommandText = "DELETE FROM Item WHERE 商品ID = " & cell1
            accessCn.Open()
            cmd.ExecuteNonQuery()
            accessCn.Close()
            MessageBox.Show(deletename & "のデータを削除しました")

            Try
                'データグリッドビューの商品一覧の表示
                Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>商品の編集</summary>
    ''' <param name="sender">商品管理の編集ボタン</param>
    ''' <param name="e">商品管理の編集ボタンのイベント発生状態</param>
    Private Sub itemeditbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemeditbtn.Click
        ' As in deletion, an empty grid has no current row, so the method returns early.
        Dim check As Boolean = (Me.ItemDataGridView.Rows.Count() < 1)
        If check Then
            MessageBox.Show("商品登録がまだされておりません。")
            Return
        End If

        Dim dataID As Integer = CInt(Me.ItemDataGridView.CurrentRow.Cells(0).Value)
        Dim msg As MessageBoxButtons = MessageBoxButtons.YesNo
        Dim result As Windows.Forms.DialogResult = New Windows.Forms.DialogResult
        result = MessageBox.Show(Me.ItemDataGridView.CurrentRow.Cells(1).Value & " のデータを編集します。よろしいですか？", "確認", msg)
        check = result = Windows.Forms.DialogResult.Yes

        ' On Yes the current row's ID is stored in the shared itemid field before ItemEdit opens;
        ' ShowDialog blocks until that dialog closes, so the reload below sees its changes.
        If check Then
            '編集する商品IDを控える
            Item.itemid = CInt(Me.ItemDataGridView.CurrentRow.Cells(0).Value)
            'ItemEditフォームを開く
            Dim itemEditForm As New ItemEdit
            '中央にフォームを開く
            itemEditForm.StartPosition = FormStartPosition.CenterScreen
            '編集フォームを表示
            itemEditForm.ShowDialog()

            Try
                'データグリッドビューの商品一覧の表示
                Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>カテゴリの追加</summary>
    ''' <param name="sender">商品管理のカテゴリの追加ボタン</param>
    ''' <param name="e">商品管理のカテゴリの追加ボタンのイベント発生状態</param>
    Private Sub categoryaddbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles categoryaddbtn.Click
        Dim itemCAT As New ItemCategory
        itemCAT.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks until the category dialog closes, so the reloads and the rebuilt
        ' category lists below reflect any categories added there.
        itemCAT.ShowDialog()
        Try
            'データグリッドビューの商品一覧の表示
            Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            'データグリッドビューの商品一覧の表示
            Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        'コンボボックスをすべて選択リスト式に変更
        categorybox.DropDownStyle = ComboBoxStyle.DropDownList
        categorydisplaybox.DropDownStyle = ComboBoxStyle.DropDownList
        'コンボボックスをクリア
        categorybox.Items.Clear()
        categorydisplaybox.Items.Clear()

        ' Both lists were cleared just above, so rereading ItemCategory rebuilds them from scratch
        ' instead of appending duplicates; the read matches Item_Load, with "すべて表示" re-added first
        ' to the display list.
        Dim accessCn As OleDbConnection
        Dim accessCm As OleDbCommand
        Dim DataReader As Data.OleDb.OleDbDataReader
        Dim i As Integer
        accessCn = New OleDbConnection()
        accessCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        'アクセスコマンド
        accessCm = New OleDbCommand()
        accessCm.Connection = accessCn
        accessCm.CommandText = "SELECT * FROM ItemCategory"

        'データベースオープン
        accessCn.Open()
        DataReader = accessCm.ExecuteReader()
        'ItemCategoryテーブルをコンボボックスに表示
        categorydisplaybox.Items.Add("すべて表示")

        Do While (DataReader.Read())
            For i = 0 To DataReader.FieldCount - 1
                categorybox.Items.Add(DataReader(i))
                categorydisplaybox.Items.Add(DataReader(i))
            Next
        Loop
        accessCn.Close()
    End Sub
End Class
