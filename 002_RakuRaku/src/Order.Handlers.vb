' Lets a user build a list of order lines for one sender in an unbound grid, save them as rows of
' the MainOrder table in an Access database through OLE DB, and then browse, edit or delete saved
' orders. On load, table adapters fill the dataset's tables, and the form's grids are read row by
' row into small DataTables that feed the combo boxes. The setting button must run before any line
' is added. It filters Sender to the chosen sender, copies that sender's fields into form fields,
' fills the destination box and enables the order group. Adding a line locks the sender group
' until the list is emptied by deleting lines or by submitting. Submission reads the stored sender
' fields and the tax settings read at load time, and each handler that changes MainOrder finishes
' with reloadorders.
Imports System.Data.OleDb

Partial Public Class Order
    Inherits System.Windows.Forms.Form

    Private Sub Order_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.sendernameLabel.Text = "送り主を設定して下さい"
        Me.messageLabel.Text = ""
        Try
            ' Each fill has its own Try, so a failure in one table shows its message and the
            ' remaining tables still load.
            Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.MainOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.MainOrder)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.SenderOnlyTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.SenderOnly)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.ItemCategoryTableAdapter.sortbycategory(Me.RakuRakuDataSet.ItemCategory)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try
            Me.SenderTableAdapter.sortbyDfurigana(Me.RakuRakuDataSet.Sender)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' DropDownList stops the user from typing free text, so SelectedValue can only come from
        ' the rows the boxes are bound to.
        Me.senderbox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.sendersearchbox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.destbox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.itembox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.itemcategorybox.DropDownStyle = ComboBoxStyle.DropDownList

        ' The lists start empty, so a table with no rows leaves its box with no DataSource and an
        ' Items.Count of zero, which settingbtn and categorysearchbtn check before doing anything.
        Me.senderbox.Items.Clear()
        Me.sendersearchbox.Items.Clear()
        Me.destbox.Items.Clear()
        Me.itemcategorybox.Items.Clear()
        Me.itembox.Items.Clear()

        ' The sender list shows cell 1 and cell 3 joined by an arrow; for example, "A" and "B"
        ' display as "A  ----->  B". The value is the ID from cell 0, stored as text.
        Dim senderonlydt As New DataTable

        With senderonlydt
            .Columns.Add("送り主ID", GetType(String))
            .Columns.Add("送り主", GetType(String))

        End With

        ' With no SenderOnly rows, both sender boxes stay unbound.
        If Me.SenderOnlyDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To SenderOnlyDataGridView.Rows.Count - 1
                Dim newRow As DataRow = senderonlydt.NewRow
                newRow("送り主ID") = SenderOnlyDataGridView.Rows(i).Cells(0).Value
                newRow("送り主") = SenderOnlyDataGridView.Rows(i).Cells(1).Value & "  ----->  " & SenderOnlyDataGridView.Rows(i).Cells(3).Value
                senderonlydt.Rows.Add(newRow)
            Next
            Me.senderbox.DataSource = senderonlydt
            Me.sendersearchbox.DataSource = senderonlydt
            Me.senderbox.DisplayMember = "送り主"
            Me.sendersearchbox.DisplayMember = "送り主"
            Me.senderbox.ValueMember = "送り主ID"
            Me.sendersearchbox.ValueMember = "送り主ID"

        End If

        If Me.ItemCategoryDataGridView.Rows.Count > 0 Then

            ' The single column serves as both display and value, so SelectedValue is the category
            ' name itself, which addbtn stores in cell 5 of a line.
            Dim carrenttable As New DataTable

            With carrenttable
                .Columns.Add("カテゴリ名", GetType(String))

            End With

            For i As Integer = 0 To Me.ItemCategoryDataGridView.Rows.Count - 1
                Dim nrow As DataRow = carrenttable.NewRow
                nrow("カテゴリ名") = ItemCategoryDataGridView.Rows(i).Cells(0).Value
                carrenttable.Rows.Add(nrow)

            Next

            Me.itemcategorybox.DataSource = carrenttable

            Me.itemcategorybox.DisplayMember = "カテゴリ名"
            Me.itemcategorybox.ValueMember = "カテゴリ名"
        End If

        ' Orders cannot be entered until settingbtn has loaded a sender and its destinations.
        Me.ordergroup.Enabled = False

        '税関連
        Dim con As New OleDbConnection
        Dim taxorNot As OleDbCommand
        Dim taxrateNum As OleDbCommand

        ' The tax settings come straight from the Tax table. Each ExecuteScalar returns the first
        ' column of the first row.
        con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        taxorNot = con.CreateCommand
        taxrateNum = con.CreateCommand

        taxorNot.CommandText = "SELECT 商品価格 FROM Tax"
        taxrateNum.CommandText = "SELECT 消費税 FROM Tax"

        con.Open()
        ' The 商品価格 value is later compared with True at submission, so it acts as the tax on/off
        ' switch.
        Me.tax = taxorNot.ExecuteScalar
        ' 消費税 holds a percentage; for example, 8 becomes a taxrate of 0.08.
        Me.taxrate = taxrateNum.ExecuteScalar / 100

        con.Close()

    End Sub


    Private Sub settingbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingbtn.Click
        ' An empty senderbox means load found no SenderOnly rows.
        If Me.senderbox.Items.Count <= 0 Then
            MessageBox.Show("顧客データから送り主やお届け先がまだ設定されていません。" & vbNewLine & "顧客管理より送り主やお届け先を設定して下さい。")
            Exit Sub
        End If

        ' The filter is on the binding source, so it survives the refill that follows. Sender
        ' holds one row per destination, so the grid ends with one row for each destination of the
        ' chosen sender.
        Me.SenderBindingSource.Filter = "送り主ID = '" & Me.senderbox.SelectedValue & "'"

        Try
            Me.SenderTableAdapter.sortbyDfurigana(Me.RakuRakuDataSet.Sender)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If Me.SenderDataGridView.Rows.Count > 0 Then
            ' The sender fields are taken from every row whose ID matches, so the values from the
            ' last matching row are the ones kept for submission.
            For j As Integer = 0 To Me.SenderDataGridView.Rows.Count - 1
                If Me.senderbox.SelectedValue = SenderDataGridView.Rows(j).Cells(0).Value Then
                    Me.sendernum = Me.SenderDataGridView.Rows(j).Cells(0).Value
                    Me.sendernamestring = Me.SenderDataGridView.Rows(j).Cells(1).Value
                    Me.senderfurigana = Me.SenderDataGridView.Rows(j).Cells(2).Value
                    Me.senderrenmei = Me.SenderDataGridView.Rows(j).Cells(3).Value
                    Me.senderpost = Me.SenderDataGridView.Rows(j).Cells(4).Value
                    Me.senderadd1 = Me.SenderDataGridView.Rows(j).Cells(5).Value
                    Me.senderadd2 = Me.SenderDataGridView.Rows(j).Cells(6).Value
                    Me.senderphone = Me.SenderDataGridView.Rows(j).Cells(7).Value
                    Me.senderfax = Me.SenderDataGridView.Rows(j).Cells(8).Value
                End If
            Next
        Else
            ' No rows means the chosen sender has no destination in Sender.
            MessageBox.Show("お届け先がありません。顧客管理のお届け先設定でお届け先を登録して下さい。")
            Exit Sub
        End If
        ' Row 0 is used because the filter leaves only the chosen sender's rows.
        Me.sendernameLabel.Text = Me.SenderDataGridView.Rows(0).Cells(1).Value + " 様"
        Me.messageLabel.Text = "の注文設定です"

        If Me.SenderDataGridView.Rows.Count > 0 Then

            ' The destination ID comes from cell 9 and is the value. The display text joins cells
            ' 10 and 16 in the same arrow format as the sender list.
            Dim carrenttable As New DataTable

            With carrenttable
                .Columns.Add("お届け先ID", GetType(String))
                .Columns.Add("お届け先", GetType(String))

            End With

            For i As Integer = 0 To Me.SenderDataGridView.Rows.Count - 1
                Dim nrow As DataRow = carrenttable.NewRow
                nrow("お届け先ID") = SenderDataGridView.Rows(i).Cells(9).Value
                nrow("お届け先") = SenderDataGridView.Rows(i).Cells(10).Value & "  ----->  " & SenderDataGridView.Rows(i).Cells(16).Value
                carrenttable.Rows.Add(nrow)

            Next
            Me.destbox.DataSource = carrenttable

            Me.destbox.DisplayMember = "お届け先"
            Me.destbox.ValueMember = "お届け先ID"
        End If
        ' The order group is enabled only after this sender's destinations are in destbox.
        Me.ordergroup.Enabled = True
    End Sub

    Private Sub itemcategorybox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemcategorybox.SelectedIndexChanged

        ' The category text narrows the items to that category, and the refill below keeps the
        ' filter.
        Me.ItemBindingSource.Filter = "カテゴリ = '" + Me.itemcategorybox.Text + "'"

        Try
            Me.ItemTableAdapter.sortbycatagory(Me.RakuRakuDataSet.Item)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


        ' With no items in the category, itembox is unbound so that no stale item or price
        ' remains.
        If Me.ItemDataGridView.Rows.Count <= 0 Then
            Me.itembox.DataSource = Nothing
        Else
            If Me.ItemDataGridView.Rows.Count > 0 Then

                ' Cell 1 is the item name and cell 3 its price. The price is the ValueMember, so
                ' itembox.SelectedValue is the unit price used in every price calculation.
                Dim carrenttable As New DataTable

                With carrenttable
                    .Columns.Add("商品名", GetType(String))
                    .Columns.Add("価格", GetType(Integer))

                End With

                For i As Integer = 0 To Me.ItemDataGridView.Rows.Count - 1
                    Dim nrow As DataRow = carrenttable.NewRow
                    nrow("商品名") = ItemDataGridView.Rows(i).Cells(1).Value
                    nrow("価格") = ItemDataGridView.Rows(i).Cells(3).Value
                    carrenttable.Rows.Add(nrow)

                Next
                Me.itembox.DataSource = carrenttable

                Me.itembox.DisplayMember = "商品名"
                Me.itembox.ValueMember = "価格"
            End If

            ' Price is the unit price times the quantity; for example, 1200 × 3 gives 3600.
            Me.pricebox.Text = Me.itembox.SelectedValue * ordernum.Value
        End If


    End Sub

    Private Sub itembox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itembox.SelectedIndexChanged

        ' At quantity zero, the price box is left as it is.
        If Me.ordernum.Value = 0 Then
            Exit Sub
        End If

        ' An empty item list resets both the quantity and the price to zero.
        If Me.itembox.Items.Count <= 0 Then
            Me.ordernum.Value = 0
            Me.pricebox.Text = 0
        Else
            Me.pricebox.Text = Me.ordernum.Value * Me.itembox.SelectedValue
        End If

    End Sub

    Private Sub ordernum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordernum.ValueChanged

        ' StrConv with vbNarrow turns full-width digits into half-width ones before the IsNumeric
        ' test.
        Me.ordernum.Text = StrConv(Me.ordernum.Text, vbNarrow)

        Dim kigou As Char() = {"\", ",", "."}
        Dim check As Integer = Me.pricebox.Text.IndexOfAny(kigou, 0)
        ' The quantity is reset to 0 if its text is not numeric, or if the price box text contains
        ' a backslash, comma or period.
        If Not IsNumeric(Me.ordernum.Text) Or check > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。" & "『\』『,』や小数点が含まれています。")
            Me.ordernum.Text = 0
        End If

        ' The product is checked before it is written. For example, 30000 × 100000 = 3,000,000,000
        ' exceeds 2,147,483,647, so the message is shown and the price box keeps its previous
        ' value.
        If Int32.MaxValue < (Me.ordernum.Value * Me.itembox.SelectedValue) Then
            MessageBox.Show(Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。")
        Else
            Me.pricebox.Text = Me.ordernum.Value * Me.itembox.SelectedValue
        End If

    End Sub

    Private Sub addbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbtn.Click

        ' A line needs a destination, a category, an item and a nonzero quantity.
        If Me.destbox.SelectedValue = Nothing Or Me.itemcategorybox.SelectedValue = Nothing Or Me.itembox.SelectedValue = Nothing Or Me.ordernum.Value = 0 Then
            MessageBox.Show("全ての項目に記入されておりません。")
            Exit Sub
        End If

        ' An empty price, for example after pricebox_Leave rejected the input, is stored as 0.
        If (Me.pricebox.Text = Nothing) Then
            Me.pricebox.Text = 0
        End If

        ' The added row is the last one, so its index is Count - 1.
        Me.suborderDataGridView.Rows.Add()

        If Me.suborderDataGridView.Rows.Count > 0 Then

            Dim neww As Integer = Me.suborderDataGridView.Rows.Count - 1

            ' Cell layout: 0 is the date text, 1 the sender ID, 2 the sender name, 3 the
            ' destination ID, 4 the destination name, 5 the category, 7 the item name, 8 the
            ' quantity and 9 the price. Cell 6 is not set. Submission reads cells 0, 3, 5, 7, 8
            ' and 9.
            Me.suborderDataGridView.Rows(neww).Cells(0).Value = Today.ToString("yyyy/MM/dd")
            Me.suborderDataGridView.Rows(neww).Cells(1).Value = Me.senderbox.SelectedValue
            Me.suborderDataGridView.Rows(neww).Cells(2).Value = Me.SenderDataGridView.Rows(0).Cells(1).Value
            Me.sendernamestring = Me.SenderDataGridView.Rows(0).Cells(1).Value
            Me.suborderDataGridView.Rows(neww).Cells(3).Value = Me.destbox.SelectedValue

            ' The destination name is taken from the first Sender row whose destination ID
            ' matches.
            For i As Integer = 0 To Me.SenderDataGridView.Rows.Count - 1
                If Me.SenderDataGridView.Rows(i).Cells(9).Value = Me.destbox.SelectedValue Then
                    Me.suborderDataGridView.Rows(neww).Cells(4).Value = Me.SenderDataGridView.Rows(i).Cells(10).Value
                    Exit For
                End If
            Next

            Me.suborderDataGridView.Rows(neww).Cells(5).Value = Me.itemcategorybox.SelectedValue
            Me.suborderDataGridView.Rows(neww).Cells(7).Value = Me.itembox.Text
            Me.suborderDataGridView.Rows(neww).Cells(8).Value = Me.ordernum.Value
            Me.suborderDataGridView.Rows(neww).Cells(9).Value = Me.pricebox.Text
        End If

        ' Locking the sender group keeps every line in the list tied to the sender whose fields
        ' settingbtn stored.
        Me.sendergroup.Enabled = False

        Me.sendernameLabel.Text = Me.sendernamestring + " 様"
        Me.messageLabel.Text = "の注文設定です"
    End Sub

    Private Sub pricebox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pricebox.Leave
        ' The price can be typed by hand. The same half-width conversion and symbol checks apply,
        ' and a rejected value leaves the box empty.
        Me.pricebox.Text = StrConv(Me.pricebox.Text, vbNarrow)

        Dim kigou As Char() = {"\", ",", "."}
        Dim check As Integer = Me.pricebox.Text.IndexOfAny(kigou, 0)
        If Not IsNumeric(Me.pricebox.Text) Or check > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。" & "『\』『,』や小数点が含まれています。")
            Me.pricebox.Text = Nothing
        ElseIf CDbl(Me.pricebox.Text) > Int32.MaxValue OrElse CDbl(Me.pricebox.Text) < Int32.MinValue Then
            MessageBox.Show(Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。")
            Me.pricebox.Text = Nothing
        End If

    End Sub

    Private Sub phonesearchbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phonesearchbtn.Click

        ' All three parts are required.
        If Me.phonebox1.Text = Nothing Or Me.phonebox2.Text = Nothing Or Me.phonebox3.Text = Nothing Then
            MessageBox.Show("記入されていない電話番号の欄があります。もう一度お確かめ下さい。")
            Exit Sub
        End If

        ' The parts are joined with hyphens; for example, "03", "1234" and "5678" give
        ' "03-1234-5678". The stored number must match this text exactly.
        Dim phone As String = Me.phonebox1.Text + "-" + Me.phonebox2.Text + "-" + Me.phonebox3.Text

        Dim conn As New OleDbConnection
        Dim comm As OleDbCommand
        Dim comm2 As OleDbCommand

        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        comm = conn.CreateCommand
        comm2 = conn.CreateCommand

        ' The "?" placeholder is filled by position from the parameter added next.
        comm.CommandText = "SELECT 送り主ID FROM SenderOnly WHERE 送り主電話番号 = ?"
        comm.Parameters.AddWithValue("@phone", phone)

        conn.Open()
        Dim ans As Integer = comm.ExecuteScalar
        ' ExecuteScalar gives Nothing when no row matches, which becomes 0 in the Integer.
        ' Comparing with Nothing tests for 0, so an ID of 0 also counts as not found.
        If ans = Nothing Then
            MessageBox.Show("お探しの電話番号は見つかりませんでした。もう一度お確かめ下さい。")
            conn.Close()
            Exit Sub
        End If

        ' This only selects the sender; the setting button must still be pressed to load the
        ' sender's addresses.
        ' CStr: the box's 送り主ID column holds text, and Mono's ComboBox does not convert the number.
        Me.senderbox.SelectedValue = CStr(comm.ExecuteScalar)
        MessageBox.Show("見つかりました。送り主設定の設定ボタンをクリックし、引き続きご注文の追加をして下さい。")
        conn.Close()

    End Sub

    Private Sub clearbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearbtn.Click
        ' Nothing chosen is index -1. Under Mono the first -1 of a box bound to a table only moves it
        ' to the first row, so -1 is set twice.
        For Each box As ComboBox In {Me.destbox, Me.itemcategorybox, Me.itembox}
            box.SelectedIndex = -1
            box.SelectedIndex = -1
        Next
        ' The sender and the lines already in the list are kept; only the entry fields are reset.
        Me.ordernum.Value = 0
        Me.pricebox.Text = Nothing
    End Sub

    Private Sub orderdeletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orderdeletebtn.Click
        If Me.suborderDataGridView.Rows.Count <= 0 Then
            MessageBox.Show("削除するデータがありません。もう一度お確かめ下さい。")
            Exit Sub
        End If

        ' The lines are not stored yet, so only the list row goes.
        Me.suborderDataGridView.Rows.Remove(Me.suborderDataGridView.CurrentRow)

        ' Once the list is empty, the sender group is unlocked so a different sender can be set.
        If Me.suborderDataGridView.Rows.Count <= 0 Then
            Me.sendergroup.Enabled = True
        End If
    End Sub

    Private Sub ordersubmitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordersubmitbtn.Click

        Dim conn As New OleDbConnection
        Dim comm As OleDbCommand
        Dim count As Integer = 0

        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        comm = conn.CreateCommand

        ' One INSERT command is reused for every line, with 25 placeholders matching the 25
        ' columns listed.
        comm.CommandText = "INSERT INTO MainOrder (日付,送り主ID,送り主,送り主フリガナ,送り主連名,送り主郵便番号,送り主住所1,送り主住所2,送り主電話番号,送り主Fax番号,お届け先ID,お届け先,お届け先フリガナ,お届け先連名,お届け先郵便番号,お届け先住所1,お届け先住所2,お届け先電話番号,お届け先Fax番号,商品名,商品カテゴリ,数量,小計,消費税,合計) "
        comm.CommandText &= "VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"

        conn.Open()
        For i As Integer = 0 To Me.suborderDataGridView.Rows.Count - 1
            Dim line As DataGridViewRow = Me.suborderDataGridView.Rows(i)
            ' The price text in cell 9 is converted to Integer here; it is the subtotal.
            Dim subtotal As Integer = line.Cells(9).Value
            Dim pretax As Integer = 0
            Dim posttax As Integer
            ' The same rule as OrderEdit: with tax on, Int rounds the tax down.
            If tax = True Then
                ' For example, 1234 × 0.08 = 98.72 gives a tax of 98 and a total of 1332.
                pretax = Int(subtotal * taxrate)
                posttax = pretax + subtotal
            Else
                ' With tax off, the tax column gets 0 and the total equals the subtotal.
                posttax = subtotal
            End If

            ' OLE DB binds "?" by position, so the values go in the order of the column list.
            comm.Parameters.Clear()
            ' The date text written by addbtn is converted back to a date.
            comm.Parameters.AddWithValue("?", CDate(line.Cells(0).Value))
            ' The ten sender values come from the fields settingbtn filled, not from the grid
            ' line.
            comm.Parameters.AddWithValue("?", Me.sendernum)
            comm.Parameters.AddWithValue("?", Me.sendernamestring)
            comm.Parameters.AddWithValue("?", Me.senderfurigana)
            comm.Parameters.AddWithValue("?", Me.senderrenmei)
            comm.Parameters.AddWithValue("?", Me.senderpost)
            comm.Parameters.AddWithValue("?", Me.senderadd1)
            comm.Parameters.AddWithValue("?", Me.senderadd2)
            comm.Parameters.AddWithValue("?", Me.senderphone)
            comm.Parameters.AddWithValue("?", Me.senderfax)
            ' Cells 9 to 17 of the sender's rows are お届け先ID to お届け先Fax番号.
            For j As Integer = 0 To Me.SenderDataGridView.Rows.Count - 1
                ' The line's destination ID in cell 3 picks the Sender row that supplies the nine
                ' destination values.
                If Me.SenderDataGridView.Rows(j).Cells(9).Value = line.Cells(3).Value Then
                    For k As Integer = 9 To 17
                        comm.Parameters.AddWithValue("?", Me.SenderDataGridView.Rows(j).Cells(k).Value)
                    Next
                    Exit For
                End If
            Next
            ' The last six values follow the column list: item name, category, quantity, subtotal,
            ' tax and total.
            comm.Parameters.AddWithValue("?", line.Cells(7).Value)
            comm.Parameters.AddWithValue("?", line.Cells(5).Value)
            comm.Parameters.AddWithValue("?", CInt(line.Cells(8).Value))
            comm.Parameters.AddWithValue("?", subtotal)
            comm.Parameters.AddWithValue("?", pretax)
            comm.Parameters.AddWithValue("?", posttax)
            ' ExecuteNonQuery returns the number of rows inserted, so count totals the saved
            ' lines.
            count += comm.ExecuteNonQuery()
        Next
        conn.Close()

        MessageBox.Show(count & "件の注文を登録しました")

        ' After saving, the pending list is emptied and the sender group unlocked for the next
        ' order.
        Me.suborderDataGridView.Rows.Clear()
        Me.sendergroup.Enabled = True

        reloadorders()
    End Sub

    Private Sub editbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editbtn.Click
        ' The order to edit is the grid's current row.
        If Me.MainOrderDataGridView.Rows.Count <= 0 Then
            MessageBox.Show("編集する注文が指定されておりません。もう一度お確かめ下さい。")
            Exit Sub
        End If

        ' Cells(0) is 注文ID; OrderEdit loads the order by the shared orderid.
        orderid = Me.MainOrderDataGridView.CurrentRow.Cells(0).Value

        ' ShowDialog blocks until OrderEdit closes, so the reload below shows its changes.
        Dim ordereditform As New OrderEdit()

        ordereditform.StartPosition = FormStartPosition.CenterScreen
        ordereditform.ShowDialog()

        reloadorders()
    End Sub

    Private Sub deletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebtn.Click
        If Me.MainOrderDataGridView.Rows.Count <= 0 Then
            MessageBox.Show("削除するデータがありません。もう一度お確かめ下さい。")
            Exit Sub
        End If

        ' Cells(1) is 日付 and Cells(3) is 送り主, so the question names the order.
        Dim answer As DialogResult = MessageBox.Show(Me.MainOrderDataGridView.CurrentRow.Cells(1).Value & "  " & Me.MainOrderDataGridView.CurrentRow.Cells(3).Value & " 様の注文を削除します。よろしいですか？", "確認", MessageBoxButtons.YesNo)
        ' The row is deleted only on Yes; the list is reloaded either way.
        If answer = DialogResult.Yes Then
            Dim conn As New OleDbConnection
            Dim comm As OleDbCommand

            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

            comm = conn.CreateCommand
            comm.CommandText = "DELETE FROM MainOrder WHERE 注文ID = ?"
            ' The order is deleted by its 注文ID from cell 0.
            comm.Parameters.AddWithValue("?", Me.MainOrderDataGridView.CurrentRow.Cells(0).Value)

            conn.Open()
            Dim deleteorder As Integer = comm.ExecuteNonQuery()
            conn.Close()

            MessageBox.Show(deleteorder & "件のデータを削除しました")
        End If

        reloadorders()
    End Sub

    Private Sub categorysearchbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles categorysearchbtn.Click
        ' An empty search box means load found no senders.
        If Me.sendersearchbox.Items.Count <= 0 Then
            MessageBox.Show("顧客データから送り主やお届け先がまだ設定されていません。" & vbNewLine & "顧客管理より送り主やお届け先を設定して下さい。")
            Exit Sub
        End If

        ' Whole days: from the start date's midnight up to, not including, the day after the end
        ' date. The "-" of yyyy-MM-dd stays as written in any culture.
        Me.MainOrderBindingSource.Filter = "送り主ID = '" & Me.sendersearchbox.SelectedValue & "' AND 日付 >= #" & Me.startdatebox.Value.ToString("yyyy-MM-dd") & "# AND 日付 < #" & Me.lastdatebox.Value.AddDays(1).ToString("yyyy-MM-dd") & "#"

        ' The reload applies the new filter to freshly read rows.
        reloadorders()
    End Sub

    Private Sub displayallbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles displayallbtn.Click
        ' RemoveFilter drops the search, so the reload below shows every order.
        Me.MainOrderBindingSource.RemoveFilter()

        reloadorders()
    End Sub

    ''' <summary>Reloads the order list; a filter on MainOrderBindingSource stays.</summary>
    Private Sub reloadorders()
        ' The whole MainOrder table is refilled in date order, and a failure only shows its
        ' message.
        Try
            Me.MainOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.MainOrder)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
