Imports System.Data.OleDb

''' <summary>
''' 顧客管理フォーム本体。登録は入力欄から、編集はCustomerEditで、お届け先はSenderで行う。
''' 『お試し版』では顧客は３人まで登録できる。
''' </summary>
Public Class Customer
    ''' <summary>編集する顧客ID、またはお届け先を設定する送り主の顧客IDを控える</summary>
    Public Shared idnum As Integer

    Private Sub Customer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'データグリッドビューの顧客一覧をフリガナ順に表示
            Me.CustomerTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.Customer)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' フリガナはひらがなをカタカナに、全角を半角にして半角カタカナで、住所は半角で保存する。
    ''' カンマは使用できないので、空にして登録時の必須確認に任せる
    ''' </summary>
    Private Sub textbox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles namebox.Leave, furiganabox.Leave, renmeibox.Leave, addressbox1.Leave, addressbox2.Leave
        ' One handler serves the five text boxes, so sender decides which conversions apply.
        Dim box As TextBox = CType(sender, TextBox)
        If box Is furiganabox Then
            ' Katakana runs first so that the Narrow step below can turn the result into
            ' half-width katakana.
            box.Text = StrConv(box.Text, VbStrConv.Katakana)
        End If
        If box Is furiganabox Or box Is addressbox1 Or box Is addressbox2 Then
            box.Text = StrConv(box.Text, VbStrConv.Narrow)
        End If
        ' In the furigana and address boxes this check runs after narrowing, so a full-width comma
        ' is caught there as well.
        If box.Text.IndexOf(","c) > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            box.Text = Nothing
        End If
    End Sub

    ''' <summary>電話・Fax番号は数字のみ（全角は半角に）。空欄は登録時に確認する</summary>
    Private Sub numberbox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phonebox1.Leave, phonebox2.Leave, phonebox3.Leave, faxbox1.Leave, faxbox2.Leave, faxbox3.Leave
        Dim box As TextBox = CType(sender, TextBox)
        ' A blank box is left alone here; submitbtn_Click decides whether the field was required.
        If box.Text = vbNullString Then Exit Sub
        box.Text = StrConv(box.Text, VbStrConv.Narrow)
        ' IsNumeric accepts text such as "1,000" or "1.5", so comma, point and backslash are
        ' refused separately; "０３" narrows to "03" and passes.
        If Not IsNumeric(box.Text) Or box.Text.IndexOfAny({","c, "."c, "\"c}) > -1 Then
            MessageBox.Show("数字以外を記入しています。数字を記入してください。")
            box.Text = Nothing
        End If
    End Sub

    ''' <summary>郵便番号は3桁と4桁の数字。両方そろったらKEN_ALL.CSVから住所1を埋める</summary>
    Private Sub postbox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles postbox1.Leave, postbox2.Leave
        Dim box As TextBox = CType(sender, TextBox)
        If box.Text = vbNullString Then Exit Sub
        ' The length is read before narrowing, which keeps the digit count, e.g. "１２３" and "123"
        ' both count 3.
        Dim kensuu As Integer = box.Text.Length
        Dim keta As Integer = If(box Is postbox1, 3, 4)
        box.Text = StrConv(box.Text, VbStrConv.Narrow)
        If Not IsNumeric(box.Text) Or box.Text.IndexOfAny({","c, "."c, "\"c}) > -1 Then
            MessageBox.Show("数字以外を記入しています。数字を記入してください。")
            box.Text = Nothing
        ElseIf kensuu <> keta Then
            MessageBox.Show(keta & "桁で記入をお願いします")
            box.Text = Nothing
        ElseIf postbox1.Text.Length = 3 And postbox2.Text.Length = 4 And My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\KEN_ALL.CSV") Then
            'KEN_ALL.CSVの3列目が7桁の郵便番号、7～9列目が都道府県・市区町村・町域
            Dim r As New System.IO.StreamReader("C:\RakuRaku農業生活\KEN_ALL.CSV", System.Text.Encoding.GetEncoding("Shift-JIS"))
            Dim s As String = r.ReadLine()
            Do Until IsNothing(s)
                ' Fields are split on commas and their quotes are stripped, so postbox parts "123"
                ' and "4567" match a third column that holds "1234567" in quotes.
                Dim dclass() As String = s.Split(",")
                If dclass(2).Replace("""", "") = postbox1.Text & postbox2.Text Then
                    addressbox1.Text = (dclass(6) & dclass(7) & dclass(8)).Replace("""", "")
                    ' The first matching line wins, and the rest of the file is not read.
                    Exit Do
                End If
                s = r.ReadLine()
            Loop
            r.Close()
        End If
    End Sub

    ''' <summary>顧客の登録：必須項目、電話・Fax番号の欄、お試し版の人数を確かめてから追加する</summary>
    Private Sub submitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbtn.Click
        ' Name, furigana, both postal parts, 住所1 and the first phone box are required; any one
        ' blank stops the insert.
        If namebox.Text = vbNullString Or furiganabox.Text = vbNullString Or postbox1.Text = vbNullString Or _
            postbox2.Text = vbNullString Or addressbox1.Text = vbNullString Or phonebox1.Text = vbNullString Then
            MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
            Return
        End If
        ' The other two phone parts get their own message, so the user learns which group is
        ' incomplete.
        If phonebox2.Text = "" Or phonebox3.Text = "" Then
            MessageBox.Show("電話番号に記入されていない欄があります。もう一度お確かめ下さい。")
            Return
        End If
        Dim fax As String = faxbox1.Text & "-" & faxbox2.Text & "-" & faxbox3.Text
        ' All three Fax parts blank gives "--", which is stored as an empty Fax; a partly filled
        ' number such as "03--" is refused.
        If fax = "--" Then
            fax = ""
        ElseIf faxbox1.Text = "" Or faxbox2.Text = "" Or faxbox3.Text = "" Then
            MessageBox.Show("Fax番号に記入されていない欄があります。もう一度お確かめ下さい。")
            Return
        End If

        Dim accessCn As New OleDbConnection
        accessCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim cmd As OleDbCommand = accessCn.CreateCommand()
        cmd.CommandText = "SELECT COUNT(*) FROM Customer"
        accessCn.Open()
        ' The count is taken before the insert, so with three customers already stored the fourth
        ' is refused.
        Dim count As Integer = CInt(cmd.ExecuteScalar())
        accessCn.Close()
        'お試し版は３人まで
        If count >= 3 Then
            MessageBox.Show("『お試し版』の顧客登録は３人までです。" & vbCrLf & "機能をすべて使用するには『製品版』を購入する必要があります。")
            Return
        End If

        ' The same command is reused; its "?" placeholders bind by position, so the value array
        ' below must follow the column list, with the postal code stored as e.g. "123-4567".
        cmd.CommandText = "INSERT INTO Customer (名前,フリガナ,連名,郵便番号,住所1,住所2,電話番号,Fax番号) VALUES (?,?,?,?,?,?,?,?)"
        For Each value As String In {namebox.Text, furiganabox.Text, renmeibox.Text, postbox1.Text & "-" & postbox2.Text, _
            addressbox1.Text, addressbox2.Text, phonebox1.Text & "-" & phonebox2.Text & "-" & phonebox3.Text, fax}
            cmd.Parameters.AddWithValue("?", value)
        Next
        accessCn.Open()
        ' ExecuteNonQuery returns the number of rows inserted, which the message below reports.
        Dim cnt As Integer = cmd.ExecuteNonQuery()
        accessCn.Close()
        MessageBox.Show(cnt & "件の顧客を追加しました")

        ' Setting Text in code raises no Leave event, so clearing the boxes skips the checks
        ' above.
        For Each box As TextBox In {namebox, furiganabox, renmeibox, postbox1, postbox2, addressbox1, addressbox2, phonebox1, phonebox2, phonebox3, faxbox1, faxbox2, faxbox3}
            box.Text = Nothing
        Next
        ' Reloading shows the new customer in furigana order.
        Me.CustomerTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.Customer)
    End Sub

    ''' <summary>一覧が空なら知らせ、そうでなければ選択した顧客のIDを控える</summary>
    Private Function SelectCustomer() As Boolean
        ' With no rows, CurrentRow is Nothing, so the empty case is caught before idnum is read.
        If Me.CustomerDataGridView.Rows.Count() < 1 Then
            MessageBox.Show("顧客リストに顧客がありません。")
            Return False
        End If
        'Cells(0)は非表示のID列
        idnum = CInt(Me.CustomerDataGridView.CurrentRow.Cells(0).Value)
        Return True
    End Function

    ''' <summary>顧客の編集</summary>
    Private Sub editbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editbtn.Click
        If Not SelectCustomer() Then Return
        Dim customerEditForm As New CustomerEdit
        customerEditForm.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks until CustomerEdit closes, so the list is reloaded only after the edit
        ' is done.
        customerEditForm.ShowDialog()
        Me.CustomerTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.Customer)
    End Sub

    ''' <summary>顧客の削除。送り主やお届け先としてのSenderの行と、それで送り主でなくなったSenderOnlyの行も消す</summary>
    Private Sub deletebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletebtn.Click
        If Not SelectCustomer() Then Return
        ' Cells(1) supplies the name shown in the confirmation and in the final message.
        Dim deletename As String = CStr(Me.CustomerDataGridView.CurrentRow.Cells(1).Value)
        ' Any answer other than Yes cancels without touching the database.
        If MessageBox.Show(deletename & " を削除します。", "確認", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then Return

        Dim accessCn As New OleDbConnection
        accessCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim cmd As OleDbCommand = accessCn.CreateCommand()
        ' One open connection runs the three deletes in order; SenderOnly goes last because its
        ' subquery reads the Sender rows left after the second delete.
        accessCn.Open()
        cmd.CommandText = "DELETE FROM Customer WHERE ID = ?"
        cmd.Parameters.AddWithValue("?", idnum)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "DELETE FROM Sender WHERE 送り主ID = ? OR お届け先ID = ?"
        ' Parameters are cleared before reuse, and idnum is added twice because the statement has
        ' two positional placeholders.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("?", idnum)
        cmd.Parameters.AddWithValue("?", idnum)
        cmd.ExecuteNonQuery()
        ' As Sender's load does, SenderOnly keeps only the senders that Sender rows still back.
        cmd.CommandText = "DELETE FROM SenderOnly WHERE 送り主ID NOT IN (SELECT 送り主ID FROM Sender)"
        ' This statement has no placeholders, so the earlier parameters are dropped.
        cmd.Parameters.Clear()
        cmd.ExecuteNonQuery()
        accessCn.Close()
        MessageBox.Show(deletename & "のデータを削除しました")
        Me.CustomerTableAdapter.sortbyfurigana(Me.RakuRakuDataSet.Customer)
    End Sub

    ''' <summary>選択した顧客のお届け先設定</summary>
    Private Sub senderbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles senderbtn.Click
        If Not SelectCustomer() Then Return
        Dim senderForm As New Sender
        senderForm.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog keeps this form waiting until the delivery settings are closed.
        senderForm.ShowDialog()
    End Sub
End Class
