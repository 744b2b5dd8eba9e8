' Lets the user choose delivery destinations for one sender: the customer whose ID is in
' Customer.idnum. Load copies that customer's details into private fields and filters the Sender
' grid to that sender's rows. Adding a destination inserts a Sender row built from those fields
' plus the selected Customer grid row, and deleting removes one sender and destination pair. A
' SenderOnly row is inserted when a sender gets its first destination and deleted when the last
' one is removed, and Load also purges SenderOnly rows whose sender has no Sender rows. The kana
' row buttons refill the Customer grid through table adapter queries.
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class Sender
    ''' <summary>
    ''' These hold the sender's details, read from Customer in Load. addbtn_Click writes them as the
    ''' 送り主 columns of every row it inserts, and deletebtn_Click uses sendernum to key its delete.
    ''' </summary>
    Private sendernum As Integer
    Private sname As String
    Private furigana As String
    Private renmei As String
    Private post As String
    Private address1 As String
    Private address2 As String
    Private phone As String
    Private fax As String

    Private Sub Sender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '――――――――――すでに登録されているお届け先を表示―――――――――

        Try
            ' This refill only loads the data; the grid is narrowed to this sender by the filter
            ' set further down, before numberbox takes the row count.
            Me.SenderTableAdapter.sortbyDfurigana(Me.RakuRakuDataSet.Sender)
            ''フリガナの読み方順にデータテーブルを直接更新
        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try

        ' The Customer grid supplies the rows that addbtn_Click copies as destinations. The
        ' SenderOnly grid drives the clean-up loop at the end of this method.
        Me.CustomerTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.Customer)    ''Customerテーブルを
        ''フリガナの読み方順にデータテーブルを直接更新

        Me.SenderOnlyTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.SenderOnly)  ''SenderOnlyテーブルを
        ''フリガナの読み方順にデータテーブルを直接更新


        Dim db As OleDb.OleDbConnection                             ''OleDbConnection型のオブジェクトdbを作成
        db = New OleDb.OleDbConnection                              ''データベース接続用のdbを生成
        ' Each handler builds its own connection to the same file and opens and closes it around
        ' each command, so no connection stays open between clicks.
        db.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb" ''接続先を設定

        Dim command0 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand0を宣言　　　　
        Dim command1 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand1を宣言
        Dim command2 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand2を宣言
        Dim command3 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand3を宣言
        Dim command4 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand4を宣言
        Dim command5 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand5を宣言
        Dim command6 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand6を宣言
        Dim command7 As OleDb.OleDbCommand                             ''OleDbCommand型のオブジェクトcommand7を宣言

        command0 = New OleDb.OleDbCommand                           ''SQLコマンドを作成　　　　
        command1 = New OleDb.OleDbCommand                           ''SQLコマンドを作成
        command2 = New OleDb.OleDbCommand                           ''SQLコマンドを作成
        command3 = New OleDb.OleDbCommand                           ''SQLコマンドを作成
        command4 = New OleDb.OleDbCommand                           ''SQLコマンドを作成
        command5 = New OleDb.OleDbCommand                           ''SQLコマンドを作成
        command6 = New OleDb.OleDbCommand                           ''SQLコマンドを作成
        command7 = New OleDb.OleDbCommand                           ''SQLコマンドを作成

        command0.Connection = db                                    ''接続先のデータベースを設定
        command1.Connection = db
        command2.Connection = db
        command3.Connection = db
        command4.Connection = db
        command5.Connection = db
        command6.Connection = db
        command7.Connection = db

        ''送り主情報取得用のコマンドを準備
        command0.CommandText = "SELECT 名前 FROM Customer WHERE ID =" & Customer.idnum  ''選択した送り主名取得
        command1.CommandText = "SELECT フリガナ FROM Customer WHERE ID =" & Customer.idnum
        command2.CommandText = "SELECT 連名 FROM Customer WHERE ID =" & Customer.idnum
        command3.CommandText = "SELECT 郵便番号 FROM Customer WHERE ID =" & Customer.idnum
        command4.CommandText = "SELECT 住所1 FROM Customer WHERE ID =" & Customer.idnum
        command5.CommandText = "SELECT 住所2 FROM Customer WHERE ID =" & Customer.idnum
        command6.CommandText = "SELECT 電話番号 FROM Customer WHERE ID =" & Customer.idnum
        command7.CommandText = "SELECT Fax番号 FROM Customer WHERE ID =" & Customer.idnum

        db.Open()                                                   ''データベースを開く　　　　　　　

        ' command0 runs twice: here for the heading, and again below to fill sname.
        namebox.Text = command0.ExecuteScalar() + " 様"               ''送り主名を取得し、画面に名前様と表示する

        ' The inserts and deletes use sendernum, while the SenderOnly counts in addbtn_Click and
        ' deletebtn_Click use Customer.idnum, so both must still name the same customer.
        sendernum = Customer.idnum
        sname = command0.ExecuteScalar()    ''１行1列だけの結果を取得する　	　　　　　　 
        furigana = command1.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        renmei = command2.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        post = command3.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        address1 = command4.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        address2 = command5.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        phone = command6.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        fax = command7.ExecuteScalar() ''１行1列だけの結果を取得する　	　　　　　　 
        
        db.Close()                                                  ''データベースを閉じる　　　　　　　 
        
        ' The filter stays on the binding source, so the refills in later handlers are filtered
        ' too, and the grid's row count is this sender's destination count.
        SenderBindingSource.Filter = "送り主ID = " & Customer.idnum

        numberbox.Text = SenderDataGridView.Rows.Count()

        '送り主のみ登録を削除
        Dim cnt As Integer = 0
        ' The loop walks every SenderOnly row, for all senders and not only this one, and deletes
        ' the rows whose sender has no Sender rows left. The grid is not refilled inside the loop,
        ' so deleting from the database does not shift the row indices.
        For i As Integer = 0 To (SenderOnlyDataGridView.Rows.Count() -1)
            command0.CommandText = "SELECT COUNT(*) FROM Sender WHERE 送り主ID = ?"
            ' command0 is reused from the column queries, and clearing leaves one positional
            ' parameter. The DELETE below has no new parameter added, so it binds this same ID.
            command0.Parameters.Clear()
            command0.Parameters.AddWithValue("@送り主ID", SenderOnlyDataGridView.Rows(i).Cells(0).Value)
            db.Open()
            cnt = command0.ExecuteScalar()
            db.Close()
            ' For example, a sender whose COUNT is 0 loses its SenderOnly row, while a COUNT of 3
            ' leaves the row in place.
            If cnt = 0 Then
                command0.CommandText = "DELETE FROM SenderOnly WHERE 送り主ID = ?"
                db.Open()
                command0.ExecuteNonQuery()
                db.Close()
            End If
        Next

    End Sub


    Private Sub addbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbtn.Click
        '――――――――――選択した顧客をお届け先に登録する―――――――――

        If CustomerDataGridView.Rows.Count() <= 0 Then    ''データが存在しないときは
            ' An empty Customer grid gives nothing to add, so the handler returns before touching
            ' the database.
            MessageBox.Show("顧客に登録がありません")    ''メッセージ表示
            Exit Sub    ''この段階で抜ける
        End If    ''ifの終わり

        'すでに登録してあれば追加できない
        For i As Integer = 0 To (SenderDataGridView.Rows.Count() -1)
            ' Cells(0) is the customer ID, and Cells(9) of the filtered Sender grid is the cell
            ' deletebtn_Click uses as お届け先ID. A match means this customer is already one of this
            ' sender's destinations. The check reads the grid, not the database.
            If (CustomerDataGridView.CurrentRow.Cells(0).Value) = (SenderDataGridView.Rows(i).Cells(9).Value) Then
                MessageBox.Show("その方は既に " & sname & " 様のお届け先に登録されています")
                Exit Sub
            End If
        Next

        Dim db As OleDb.OleDbConnection                           ''OleDbConnection型のオブジェクトdbを作成
        db = New OleDb.OleDbConnection                            ''データベース接続用のdbを生成
        db.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb" ''接続先を指定

        Dim command0 As OleDb.OleDbCommand                        ''OleDbCommand型のオブジェクトcommand0を宣言　　　　
        command0 = db.CreateCommand()                             ''SQLコマンドを作成　　　　

        ' OleDb binds the ? placeholders by position, not by name. The eighteen AddWithValue calls
        ' must therefore follow the column list exactly: the nine sender fields first, then
        ' Customer grid cells 0 to 8.
        command0.CommandText = "INSERT INTO Sender (送り主ID,送り主,送り主フリガナ,送り主連名,送り主郵便番号,送り主住所1,送り主住所2,送り主電話番号,送り主Fax番号,"
        command0.CommandText &= "お届け先ID,お届け先,お届け先フリガナ,お届け先連名,お届け先郵便番号,お届け先住所1,お届け先住所2,お届け先電話番号,お届け先Fax番号) "
        command0.CommandText &= "VALUES (?,?,?,?,?,"
        command0.CommandText &= "?,?,?,?,"
        command0.CommandText &= "?,?,?,?,?,?,?,?,?)"
        command0.Parameters.AddWithValue("@送り主ID", sendernum)
        ' Appending "" turns a Nothing string into an empty string, so each text parameter gets a
        ' String value.
        command0.Parameters.AddWithValue("@送り主", sname & "")
        command0.Parameters.AddWithValue("@送り主フリガナ", furigana & "")
        command0.Parameters.AddWithValue("@送り主連名", renmei & "")
        command0.Parameters.AddWithValue("@送り主郵便番号", post & "")
        command0.Parameters.AddWithValue("@送り主住所1", address1 & "")
        command0.Parameters.AddWithValue("@送り主住所2", address2 & "")
        command0.Parameters.AddWithValue("@送り主電話番号", phone & "")
        command0.Parameters.AddWithValue("@送り主Fax番号", fax & "")
        command0.Parameters.AddWithValue("@お届け先ID", CustomerDataGridView.CurrentRow.Cells(0).Value)
        command0.Parameters.AddWithValue("@お届け先", CustomerDataGridView.CurrentRow.Cells(1).Value & "")
        command0.Parameters.AddWithValue("@お届け先フリガナ", CustomerDataGridView.CurrentRow.Cells(2).Value & "")
        command0.Parameters.AddWithValue("@お届け先連名", CustomerDataGridView.CurrentRow.Cells(3).Value & "")
        command0.Parameters.AddWithValue("@お届け先郵便番号", CustomerDataGridView.CurrentRow.Cells(4).Value & "")
        command0.Parameters.AddWithValue("@お届け先住所1", CustomerDataGridView.CurrentRow.Cells(5).Value & "")
        command0.Parameters.AddWithValue("@お届け先住所2", CustomerDataGridView.CurrentRow.Cells(6).Value & "")
        command0.Parameters.AddWithValue("@お届け先電話番号", CustomerDataGridView.CurrentRow.Cells(7).Value & "")
        command0.Parameters.AddWithValue("@お届け先Fax番号", CustomerDataGridView.CurrentRow.Cells(8).Value & "")

        db.Open()
        command0.ExecuteNonQuery()
        db.Close()

        '送り主のみ登録
        Dim cnt As Integer = 0
        ' The eighteen insert parameters are cleared before command0 is reused, because the count
        ' query takes none.
        command0.Parameters.Clear()
        command0.CommandText = "SELECT COUNT(*) FROM Sender WHERE 送り主ID = " & Customer.idnum
        db.Open()
        cnt = command0.ExecuteScalar()
        db.Close()
        ' A count of exactly 1 means the row just inserted is this sender's first destination, so
        ' the sender now gets a SenderOnly row. With counts of 2 or more the insert is skipped,
        ' since the SenderOnly row was added on the first add.
        If cnt = 1 Then
            command0.CommandText = "INSERT INTO SenderOnly (送り主ID,送り主,送り主フリガナ,送り主電話番号)"
            command0.CommandText &= "VALUES (?,?,?,?)"
            command0.Parameters.AddWithValue("@送り主ID", sendernum)
            command0.Parameters.AddWithValue("@送り主", sname & "")
            command0.Parameters.AddWithValue("@送り主フリガナ", furigana & "")
            command0.Parameters.AddWithValue("@送り主電話番号", phone & "")
            db.Open()
            command0.ExecuteNonQuery()
            db.Close()
        End If

        Try
            ' The refill lets the new row appear, and the filter from Load still applies, so the
            ' row count below is this sender's destination count.
            Me.SenderTableAdapter.sortbyDfurigana(Me.RakuRakuDataSet.Sender)    ''フリガナの読み方順にデータテーブルを直接更新
        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try

        'お届け先数を表示
        numberbox.Text = SenderDataGridView.Rows.Count()

    End Sub

    '並び替えフリガナ昇順に設定
    'いつもできるだけ読んだ順に並べてくれる
    Private Sub SortbySfuriganaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The Sender table is refilled through the sortbySfurigana adapter query. Any exception is
        ' shown in a message box instead of being passed on.
        Try
            Me.SenderTableAdapter.sortbySfurigana(Me.RakuRakuDataSet.Sender)
        ''フリガナの読み方順にデータテーブルを直接更新
        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub

    '並び替えフリガナ降順に設定
    'いつもできるだけ読んだ順に並べてくれる
    Private Sub SortbyDfuriganaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This is the same as the handler above but uses the sortbyDfurigana query, which Load and
        ' the add and delete handlers also use.
        Try
            Me.SenderTableAdapter.sortbyDfurigana(Me.RakuRakuDataSet.Sender)
        ''フリガナの読み方順にデータテーブルを直接更新
        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub

    '削除ボタンイベント
    Private Sub deletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebtn.Click

        ' Without a current row there is no お届け先ID to delete by.
        If SenderDataGridView.CurrentRow Is Nothing Then    ''お届け先が選択されていないときは抜ける
            Exit Sub
        End If

        Dim db As OleDb.OleDbConnection                           ''OleDbConnection型のオブジェクトdbを作成
        db = New OleDb.OleDbConnection                            ''データベース接続用のdbを生成
        db.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb" ''接続先を指定

        Dim command0 As OleDb.OleDbCommand                        ''OleDbCommand型のオブジェクトcommand0を宣言　　　　
        command0 = db.CreateCommand()                             ''SQLコマンドを作成　　　　
        Dim receiver As String
        ' Cells(10) is the name shown in the confirmation message. Both it and Cells(9) are read
        ' before the refill below changes the grid.
        receiver = SenderDataGridView.CurrentRow.Cells(10).Value
        ' sendernum is concatenated into the SQL, while the destination ID goes in through the
        ' single positional parameter. Together they limit the delete to one sender and
        ' destination pair.
        command0.CommandText = "DELETE FROM Sender WHERE  送り主ID = " & sendernum & " AND お届け先ID = "
        command0.CommandText &= "?"
        command0.Parameters.AddWithValue("@お届け先ID", SenderDataGridView.CurrentRow.Cells(9).Value)
        db.Open()

        command0.ExecuteNonQuery()
        db.Close()
        MessageBox.Show(receiver & " 様をお届け先から外しました")

        Try
            Me.SenderTableAdapter.sortbyDfurigana(Me.RakuRakuDataSet.Sender)    ''フリガナの読み方順にデータテーブルを直接更新
        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try

        'お届け先数を表示
        numberbox.Text = SenderDataGridView.Rows.Count()

        '送り主のみ削除
        Dim cnt As Integer = 0
        ' The delete's parameter is cleared because the count query below takes none.
        command0.Parameters.Clear()
        command0.CommandText = "SELECT COUNT(*) FROM Sender WHERE 送り主ID = " & Customer.idnum
        db.Open()
        cnt = command0.ExecuteScalar()
        db.Close()
        ' This mirrors the count in addbtn_Click: once the sender's last destination is removed,
        ' its SenderOnly row is deleted too.
        If cnt = 0 Then
            command0.CommandText = "DELETE FROM SenderOnly WHERE 送り主ID = " & Customer.idnum
            db.Open()
            command0.ExecuteNonQuery()
            db.Close()
        End If

    End Sub


    '　ア行ボタンをクリックした時の処理
    Private Sub a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ア行.Click
        Try
            ' Each kana row button refills the Customer table with its own adapter query. On an
            ' exception the message is shown and the handler returns.
            Me.CustomerTableAdapter.sortbya(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　カ行ボタンをクリックした時の処理
    Private Sub ka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カ行.Click
        Try
            Me.CustomerTableAdapter.sortbyka(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　サ行ボタンをクリックした時の処理
    Private Sub sa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles サ行.Click
        Try
            Me.CustomerTableAdapter.sortbysa(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　タ行ボタンをクリックした時の処理
    Private Sub t_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles タ行.Click
        Try
            Me.CustomerTableAdapter.sortbyta(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　ナ行ボタンをクリックした時の処理
    Private Sub na_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ナ行.Click
        Try
            Me.CustomerTableAdapter.sortbyna(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　ハ行ボタンをクリックした時の処理
    Private Sub ha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ハ行.Click
        Try
            Me.CustomerTableAdapter.sortbyha(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　マ行ボタンをクリックした時の処理
    Private Sub ma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マ行.Click
        Try
            Me.CustomerTableAdapter.sortbyma(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　ヤ行ボタンをクリックした時の処理
    Private Sub ya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヤ行.Click
        Try
            Me.CustomerTableAdapter.sortbyya(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　ラ行ボタンをクリックした時の処理
    Private Sub ra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ラ行.Click
        Try
            Me.CustomerTableAdapter.sortbyra(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　ワ行ボタンをクリックした時の処理
    Private Sub wa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ワ行.Click
        Try
            Me.CustomerTableAdapter.sortbywa(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub


    '　その他　ボタンをクリックした時の処理
    Private Sub etc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etc.Click
        Try
            ' The その他 button follows the same pattern, using the sortbyetc query.
            Me.CustomerTableAdapter.sortbyetc(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub

    '　すべて　ボタンをクリックした時の処理
    Private Sub all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all.Click
        Try
            ' すべて refills the table with sortbyfurigana, the query Load uses, so the Customer grid
            ' returns to its full starting list.
            Me.CustomerTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.Customer)

        Catch ex As Exception    ''エラーの時
            MessageBox.Show(ex.Message)    ''エラーメッセージ
        End Try
    End Sub
End Class
