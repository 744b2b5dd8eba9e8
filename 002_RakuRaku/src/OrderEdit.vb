' Edits one existing row of the MainOrder table, the one whose 注文ID equals Order.orderid. Load
' reads the order's stored values with one scalar query per column, fills the destination,
' category and item combo boxes from the form's grids, and reads the tax flag and rate from the
' Tax table. The checkin field keeps the category handler idle while Load sets the boxes. The
' item, quantity and category handlers keep pricebox in step as unit price times quantity, and the
' clear button restores the loaded values. The add button copies the chosen customer's details
' from Customer and writes them, with the item, subtotal, tax and total, back to the order through
' fifteen UPDATE statements, then closes the form.
Imports System.Data.OleDb
Public Class OrderEdit

    ''' <summary>
    ''' Read from the 商品価格 column of Tax in Load. When True, addbtn adds tax on top of the subtotal;
    ''' otherwise the subtotal is saved as the total.
    ''' </summary>
    Dim tax As Boolean
    ''' <summary>
    ''' Stored as a fraction: a 消費税 value of 8 in the Tax table becomes 0.08 here.
    ''' </summary>
    Dim taxrate As Double
    Dim senderid As Integer
    Dim destid As Integer
    ''' <summary>
    ''' These fields keep the order's values as loaded. clearbtn restores the form from them, and
    ''' addbtn declares its own locals with some of the same names, so saving never changes them.
    ''' </summary>
    Dim destname As String
    Dim destphonenum As String
    Dim itemcatname As String
    Dim itemname As String
    Dim itemnum As Integer
    ''' <summary>
    ''' Holds the stored 小計 (line subtotal), not a unit price.
    ''' </summary>
    Dim itemprice As Integer
    ''' <summary>
    ''' Set to 1 for the whole of Load and to 0 at its end, so itemcategorybox_SelectedIndexChanged
    ''' ignores the selections Load makes.
    ''' </summary>
    Dim checkin As Integer

    Private Sub OrderEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grids and binding sources read later in Load draw on these tables, so the fills must
        ' come before any row is read.
        Me.SenderTableAdapter.Fill(Me.RakuRakuDataSet.Sender)
        Me.ItemTableAdapter.Fill(Me.RakuRakuDataSet.Item)
        Me.ItemCategoryTableAdapter.Fill(Me.RakuRakuDataSet.ItemCategory)
        Me.SenderOnlyTableAdapter.Fill(Me.RakuRakuDataSet.SenderOnly)

        checkin = 1

        ' With DropDownList, the user can only pick listed entries, and assigning Text later
        ' selects the matching entry rather than typing free text.
        destbox.DropDownStyle = ComboBoxStyle.DropDownList
        itembox.DropDownStyle = ComboBoxStyle.DropDownList
        itemcategorybox.DropDownStyle = ComboBoxStyle.DropDownList

        destbox.Items.Clear()
        itemcategorybox.Items.Clear()
        itembox.Items.Clear()

        ' Receives the order's 送り主ID and is used below to filter the sender rows.
        Dim senderidnum As Integer = 0
        '接続するデータベースのパスとファイルを指定してデータベースに接続する
        Dim con As New OleDbConnection

        con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        '-------------------BindingMovType---------------
        Dim bind_command_name As OleDbCommand = con.CreateCommand()
        Dim bind_command_id As OleDbCommand = con.CreateCommand()
        Dim bind_command_itemcat As OleDbCommand = con.CreateCommand()
        Dim bind_command_itemname As OleDbCommand = con.CreateCommand()
        Dim bind_command_itemnum As OleDbCommand = con.CreateCommand()
        Dim bind_command_subtotal As OleDbCommand = con.CreateCommand()
        Dim bind_command_grandtotal As OleDbCommand = con.CreateCommand()
        Dim bind_command_destname As OleDbCommand = con.CreateCommand()
        Dim bind_command_destph As OleDbCommand = con.CreateCommand()

        ' Each column is fetched by its own query on the same order ID. ExecuteScalar returns the
        ' first column of the first row, or Nothing if no order matches, in which case the numeric
        ' fields below become 0.
        bind_command_name.CommandText = "SELECT 送り主 FROM MainOrder WHERE 注文ID = ?"
        bind_command_name.Parameters.AddWithValue("?", Order.orderid)
        bind_command_id.CommandText = "SELECT 送り主ID FROM MainOrder WHERE 注文ID = ?"
        bind_command_id.Parameters.AddWithValue("?", Order.orderid)
        bind_command_itemcat.CommandText = "SELECT 商品カテゴリ FROM MainOrder WHERE 注文ID = ?"
        bind_command_itemcat.Parameters.AddWithValue("?", Order.orderid)
        bind_command_itemname.CommandText = "SELECT 商品名 FROM MainOrder WHERE 注文ID = ?"
        bind_command_itemname.Parameters.AddWithValue("?", Order.orderid)
        bind_command_itemnum.CommandText = "SELECT 数量 FROM MainOrder WHERE 注文ID = ?"
        bind_command_itemnum.Parameters.AddWithValue("?", Order.orderid)
        bind_command_subtotal.CommandText = "SELECT 小計 FROM MainOrder WHERE 注文ID = ?"
        bind_command_subtotal.Parameters.AddWithValue("?", Order.orderid)
        bind_command_grandtotal.CommandText = "SELECT 合計 FROM MainOrder WHERE 注文ID = ?"
        bind_command_grandtotal.Parameters.AddWithValue("?", Order.orderid)
        bind_command_destname.CommandText = "SELECT お届け先 FROM MainOrder WHERE 注文ID = ?"
        bind_command_destname.Parameters.AddWithValue("?", Order.orderid)
        bind_command_destph.CommandText = "SELECT お届け先電話番号 FROM MainOrder WHERE 注文ID = ?"
        bind_command_destph.Parameters.AddWithValue("?", Order.orderid)

        ' All nine reads share one open connection, which is closed before the grids are touched.
        con.Open()
        sendername.Text = "送り主: " & bind_command_name.ExecuteScalar & " 様"
        senderidnum = bind_command_id.ExecuteScalar
        itemcatname = bind_command_itemcat.ExecuteScalar
        itemname = bind_command_itemname.ExecuteScalar
        itemnum = bind_command_itemnum.ExecuteScalar
        itemprice = bind_command_subtotal.ExecuteScalar
        destname = bind_command_destname.ExecuteScalar
        destphonenum = bind_command_destph.ExecuteScalar
        con.Close()

        ' Restricts the sender rows to this order's sender. For example, a sender ID of 3 gives
        ' the filter "送り主ID = 3", so the loop below lists only that sender's destinations.
        SenderBindingSource.Filter = "送り主ID = " & senderidnum


        ' Without any sender rows, destbox gets no DataSource, and addbtn later reads
        ' SelectedValue from it.
        If SenderDataGridView.Rows.Count > 0 Then
            Dim destcombotable As DataTable

            destcombotable = New DataTable

            destcombotable.Columns.Add("お届け先ID", GetType(String))
            destcombotable.Columns.Add("お届け先", GetType(String))

            For i As Integer = 0 To SenderDataGridView.Rows.Count - 1
                Dim combo As DataRow

                combo = destcombotable.NewRow
                ' Cell 9 becomes the hidden value that addbtn converts to an integer Customer ID,
                ' and cells 10 and 16 joined by an arrow become the visible text. The cell indices
                ' depend on the grid's column order.
                combo.Item("お届け先ID") = SenderDataGridView.Rows(i).Cells(9).Value
                combo.Item("お届け先") = SenderDataGridView.Rows(i).Cells(10).Value & "  ----->  " & SenderDataGridView.Rows(i).Cells(16).Value
                destcombotable.Rows.Add(combo)
            Next i

            destbox.DataSource = destcombotable
            destbox.DisplayMember = "お届け先"
            destbox.ValueMember = "お届け先ID"
        End If

        ' Two commands are reused for the Tax table. Their order-ID parameters are cleared because
        ' the new queries have no placeholders.
        bind_command_name.Parameters.Clear()
        bind_command_id.Parameters.Clear()
        bind_command_name.CommandText = "SELECT 商品価格 FROM Tax"
        bind_command_id.CommandText = "SELECT 消費税 FROM Tax"

        con.Open()
        ' Only the first row of Tax is read, and its value is converted to Boolean.
        tax = bind_command_name.ExecuteScalar
        taxrate = bind_command_id.ExecuteScalar / 100
        con.Close()

        ' Column 0 of the category grid supplies the category names.
        For i As Integer = 0 To ItemCategoryDataGridView.Rows.Count - 1
            itemcategorybox.Items.Add(ItemCategoryDataGridView.Rows(i).Cells(0).Value)
        Next i
        ' Selecting the stored category here does not refill the items, because checkin is still
        ' 1. The items are filtered directly on the next lines instead.
        itemcategorybox.Text = itemcatname

        ItemBindingSource.Filter = "カテゴリ = '" & itemcatname & "'"
        For i As Integer = 0 To ItemDataGridView.Rows.Count - 1
            itembox.Items.Add(ItemDataGridView.Rows(i).Cells(1).Value)
        Next i

        ' Setting the quantity fires ordernum_ValueChanged, which prices by itembox.Text. That
        ' text is still empty here, so pricebox briefly shows 0.
        ordernum.Value = itemnum

        ' Recomputes the price from the stored item's unit price (cell 3). For example, quantity 3
        ' at 500 gives 1500. Lines further down overwrite it.
        For i As Integer = 0 To ItemDataGridView.Rows.Count - 1
            If ItemDataGridView.Rows(i).Cells(1).Value = itemname Then
                pricebox.Text = itemnum * ItemDataGridView.Rows(i).Cells(3).Value
                Exit For
            End If
        Next
        ' The text is built in the same name-arrow-value shape as the display strings, so that it
        ' can match one of the destbox entries.
        destbox.Text = destname & "  ----->  " & destphonenum
        itemcategorybox.Text = itemcatname
        ' Selecting the item fires itembox_SelectedIndexChanged, which recalculates pricebox.
        ' Assigning the stored subtotal on the next line must come last, so the saved amount is
        ' what appears.
        itembox.Text = itemname
        pricebox.Text = itemprice
        ordernumLabel.Text = "注文ID: No." & Order.orderid

        ' From here on, a category change rebuilds the item list.
        checkin = 0
    End Sub

    ''' <summary>
    ''' Clears the filter and re-filters the item rows by the chosen category, then rebuilds
    ''' itembox. The previous item selection is lost, and the price is not recalculated until an
    ''' item is picked.
    ''' </summary>
    Private Sub itemcategorybox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itemcategorybox.SelectedIndexChanged
        If checkin = 0 Then
            ItemBindingSource.RemoveFilter()
            ItemBindingSource.Filter = "カテゴリ = '" & itemcategorybox.Text & "'"
            itembox.Items.Clear()
            For i As Integer = 0 To ItemDataGridView.Rows.Count - 1
                itembox.Items.Add(ItemDataGridView.Rows(i).Cells(1).Value)
            Next i
        End If
    End Sub

    ''' <summary>
    ''' No checkin guard, so this also runs during Load and clearbtn. It prices the first row whose
    ''' name matches. If none matches, pricebox keeps its old text.
    ''' </summary>
    Private Sub itembox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itembox.SelectedIndexChanged
        For i As Integer = 0 To ItemDataGridView.Rows.Count - 1
            If ItemDataGridView.Rows(i).Cells(1).Value = itembox.Text Then
                pricebox.Text = ordernum.Value * ItemDataGridView.Rows(i).Cells(3).Value
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Converts full-width characters to half-width so that full-width digits pass IsNumeric. For
    ''' example, "１，０００" becomes "1,000", which IsNumeric accepts but the comma check rejects, so
    ''' the box is cleared.
    ''' </summary>
    Private Sub pricebox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pricebox.Leave
        pricebox.Text = StrConv(pricebox.Text, VbStrConv.Narrow)
        Dim ngchrs() As Char = "\,.".ToCharArray
        Dim chk As Integer = pricebox.Text.IndexOfAny(ngchrs, 0)

        If Not IsNumeric(pricebox.Text) Or chk > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。")
            pricebox.Text = Nothing
        ElseIf CDbl(pricebox.Text) > Int32.MaxValue OrElse CDbl(pricebox.Text) < Int32.MinValue Then
            MessageBox.Show(Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。")
            pricebox.Text = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Reprices from the selected item's unit price, so any amount typed into pricebox is replaced.
    ''' For example, unit 250 at quantity 4 gives "1000". With no matching item, price stays 0 and
    ''' the box shows "0".
    ''' </summary>
    Private Sub ordernum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ordernum.ValueChanged
        Dim price As Integer = 0
        For i As Integer = 0 To ItemDataGridView.Rows.Count - 1
            If ItemDataGridView.Rows(i).Cells(1).Value = itembox.Text Then
                price = ItemDataGridView.Rows(i).Cells(3).Value
                Exit For
            End If
        Next i
        pricebox.Text = price * ordernum.Value
    End Sub

    ''' <summary>
    ''' The order matters. Setting the category can fire the category handler, which clears and
    ''' refills itembox, so the item comes after it. Setting the item and the quantity both reprice,
    ''' so the stored subtotal is written last.
    ''' </summary>
    Private Sub clearbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearbtn.Click
        destbox.Text = destname & "  ----->  " & destphonenum
        itemcategorybox.Text = itemcatname
        itembox.Text = itemname
        ordernum.Value = itemnum
        pricebox.Text = itemprice
    End Sub

    Private Sub addbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addbtn.Click
        ' Or evaluates every test. A pricebox blanked by pricebox_Leave fails IsNumeric here,
        ' which blocks the save.
        If destbox.Text = Nothing Or itemcategorybox.Text = Nothing Or itembox.Text = Nothing Or ordernum.Value <= 0 Or Not IsNumeric(pricebox.Text) Then
            MessageBox.Show("記入された数値が間違っている可能性があります。もう一度お確かめ下さい。")
        Else
            '消費税加算した上での合計
            Dim pretax As Integer = 0
            Dim posttax As Integer = 0
            'データベース参照用文字列
            Dim destid As Integer
            ' This local shadows the field of the same name, so the customer name read below does
            ' not change what clearbtn restores.
            Dim destname As String
            Dim destfurigana As String
            Dim destrenmei As String
            Dim destzipc As String
            Dim destaddress1 As String
            Dim destaddress2 As String
            Dim destphone As String
            Dim destfax As String
            Dim destcat As String
            Dim destitem As String
            Dim destitemnum As Integer
            Dim dissubtotal As Integer
            '------------------------------------------------------------------------------------------------------------
            '接続するデータベースのパスとファイルを指定してデータベースに接続する
            Dim con As New OleDbConnection

            con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

            '-------------------BindingMovType---------------
            Dim bind_command_addquery01 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery02 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery03 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery04 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery05 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery06 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery07 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery08 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery09 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery10 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery11 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery12 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery13 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery14 As OleDbCommand = con.CreateCommand()
            Dim bind_command_addquery15 As OleDbCommand = con.CreateCommand()

            ' Query 01 only reads back the ID it is given. If no Customer row matches,
            ' ExecuteScalar returns Nothing and destid becomes 0.
            bind_command_addquery01.CommandText = "SELECT ID FROM Customer WHERE ID = ?"
            ' SelectedValue is the お届け先ID column of the table bound to destbox in Load.
            bind_command_addquery01.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery02.CommandText = "SELECT 名前 FROM Customer WHERE ID = ?"
            bind_command_addquery02.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery03.CommandText = "SELECT フリガナ FROM Customer WHERE ID = ?"
            bind_command_addquery03.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery04.CommandText = "SELECT 連名 FROM Customer WHERE ID = ?"
            bind_command_addquery04.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery05.CommandText = "SELECT 郵便番号 FROM Customer WHERE ID = ?"
            bind_command_addquery05.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery06.CommandText = "SELECT 住所1 FROM Customer WHERE ID = ?"
            bind_command_addquery06.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery07.CommandText = "SELECT 住所2 FROM Customer WHERE ID = ?"
            bind_command_addquery07.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery08.CommandText = "SELECT 電話番号 FROM Customer WHERE ID = ?"
            bind_command_addquery08.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))
            bind_command_addquery09.CommandText = "SELECT Fax番号 FROM Customer WHERE ID = ?"
            bind_command_addquery09.Parameters.AddWithValue("?", CInt(destbox.SelectedValue.ToString))

            con.Open()
            ' Pairing is by query number: for example, query06 reads 住所1 into destaddress1, and
            ' update 06 writes destaddress1 to お届け先住所1.
            destid = bind_command_addquery01.ExecuteScalar()
            destname = bind_command_addquery02.ExecuteScalar()
            destfurigana = bind_command_addquery03.ExecuteScalar()
            destrenmei = bind_command_addquery04.ExecuteScalar()
            destzipc = bind_command_addquery05.ExecuteScalar()
            destaddress1 = bind_command_addquery06.ExecuteScalar()
            destaddress2 = bind_command_addquery07.ExecuteScalar()
            destphone = bind_command_addquery08.ExecuteScalar()
            destfax = bind_command_addquery09.ExecuteScalar()
            con.Close()

            destcat = itemcategorybox.Text
            destitem = itembox.Text
            destitemnum = ordernum.Value
            ' Converts the validated pricebox text to an Integer subtotal.
            dissubtotal = pricebox.Text
            If tax = True Then
                ' Int drops the fraction. For example, 999 * 0.08 = 79.92 gives a tax of 79 and a
                ' total of 1078. When tax is False, pretax stays 0 and 0 is written to 消費税.
                pretax = Int(dissubtotal * taxrate)
                posttax = pretax + dissubtotal
            Else
                posttax = dissubtotal
            End If

            'MainOrderサマリX----------------------------------------------
            bind_command_addquery01.Parameters.Clear()
            bind_command_addquery01.CommandText = "UPDATE MainOrder SET お届け先ID = ? WHERE 注文ID = ?"
            bind_command_addquery01.Parameters.AddWithValue("?", destid)
            bind_command_addquery01.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery02.Parameters.Clear()
            bind_command_addquery02.CommandText = "UPDATE MainOrder SET お届け先 = ? WHERE 注文ID = ?"
            ' If substitutes an empty string when the variable is Nothing, for example when no
            ' Customer row matched.
            bind_command_addquery02.Parameters.AddWithValue("?", If(destname, ""))
            bind_command_addquery02.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery03.Parameters.Clear()
            bind_command_addquery03.CommandText = "UPDATE MainOrder SET お届け先フリガナ = ? WHERE 注文ID = ?"
            bind_command_addquery03.Parameters.AddWithValue("?", If(destfurigana, ""))
            bind_command_addquery03.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery04.Parameters.Clear()
            bind_command_addquery04.CommandText = "UPDATE MainOrder SET お届け先連名 = ? WHERE 注文ID = ?"
            bind_command_addquery04.Parameters.AddWithValue("?", If(destrenmei, ""))
            bind_command_addquery04.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery05.Parameters.Clear()
            bind_command_addquery05.CommandText = "UPDATE MainOrder SET お届け先郵便番号 = ? WHERE 注文ID = ?"
            bind_command_addquery05.Parameters.AddWithValue("?", If(destzipc, ""))
            bind_command_addquery05.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery06.Parameters.Clear()
            bind_command_addquery06.CommandText = "UPDATE MainOrder SET お届け先住所1 = ? WHERE 注文ID = ?"
            bind_command_addquery06.Parameters.AddWithValue("?", If(destaddress1, ""))
            bind_command_addquery06.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery07.Parameters.Clear()
            bind_command_addquery07.CommandText = "UPDATE MainOrder SET お届け先住所2 = ? WHERE 注文ID = ?"
            bind_command_addquery07.Parameters.AddWithValue("?", If(destaddress2, ""))
            bind_command_addquery07.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery08.Parameters.Clear()
            bind_command_addquery08.CommandText = "UPDATE MainOrder SET お届け先電話番号 = ? WHERE 注文ID = ?"
            bind_command_addquery08.Parameters.AddWithValue("?", If(destphone, ""))
            bind_command_addquery08.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery09.Parameters.Clear()
            bind_command_addquery09.CommandText = "UPDATE MainOrder SET お届け先Fax番号 = ? WHERE 注文ID = ?"
            bind_command_addquery09.Parameters.AddWithValue("?", If(destfax, ""))
            bind_command_addquery09.Parameters.AddWithValue("?", Order.orderid)

            ' Commands 10 to 15 were never used, so they need no clearing before their parameters
            ' are added.
            bind_command_addquery10.CommandText = "UPDATE MainOrder SET 商品カテゴリ = ? WHERE 注文ID = ?"
            bind_command_addquery10.Parameters.AddWithValue("?", destcat)
            bind_command_addquery10.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery11.CommandText = "UPDATE MainOrder SET 商品名 = ? WHERE 注文ID = ?"
            bind_command_addquery11.Parameters.AddWithValue("?", destitem)
            bind_command_addquery11.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery12.CommandText = "UPDATE MainOrder SET 数量 = ? WHERE 注文ID = ?"
            bind_command_addquery12.Parameters.AddWithValue("?", destitemnum)
            bind_command_addquery12.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery13.CommandText = "UPDATE MainOrder SET 小計 = ? WHERE 注文ID = ?"
            bind_command_addquery13.Parameters.AddWithValue("?", dissubtotal)
            bind_command_addquery13.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery14.CommandText = "UPDATE MainOrder SET 消費税 = ? WHERE 注文ID = ?"
            bind_command_addquery14.Parameters.AddWithValue("?", pretax)
            bind_command_addquery14.Parameters.AddWithValue("?", Order.orderid)
            bind_command_addquery15.CommandText = "UPDATE MainOrder SET 合計 = ? WHERE 注文ID = ?"
            bind_command_addquery15.Parameters.AddWithValue("?", posttax)
            bind_command_addquery15.Parameters.AddWithValue("?", Order.orderid)

            ' The fifteen updates run one after another on a single connection, each changing one
            ' column. If one throws, the columns already written keep their new values.
            con.Open()
            bind_command_addquery01.ExecuteNonQuery()
            bind_command_addquery02.ExecuteNonQuery()
            bind_command_addquery03.ExecuteNonQuery()
            bind_command_addquery04.ExecuteNonQuery()
            bind_command_addquery05.ExecuteNonQuery()
            bind_command_addquery06.ExecuteNonQuery()
            bind_command_addquery07.ExecuteNonQuery()
            bind_command_addquery08.ExecuteNonQuery()
            bind_command_addquery09.ExecuteNonQuery()
            bind_command_addquery10.ExecuteNonQuery()
            bind_command_addquery11.ExecuteNonQuery()
            bind_command_addquery12.ExecuteNonQuery()
            bind_command_addquery13.ExecuteNonQuery()
            bind_command_addquery14.ExecuteNonQuery()
            bind_command_addquery15.ExecuteNonQuery()
            con.Close()
            MessageBox.Show("注文を編集しました。")
            ' Closing the form ends the edit. The values are now only in MainOrder.
            Me.Close()
        End If
    End Sub


End Class
