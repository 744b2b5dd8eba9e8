' Edits one Item row, chosen by Item.itemid, in this form. On load it fills the category list from
' ItemCategory and reads the row's name, category, price and sale period into the controls. It
' also copies those values into the d-fields, which the undo button puts back. The sale period is
' stored as one string: either "一年中" or three parts joined as part1 の part2 頃から part3. Load splits
' that string into the three combo boxes, and the edit button joins them back the same way,
' refuses an exact duplicate, then writes each column with its own UPDATE.
Imports System.Data.OleDb

Public Class ItemEdit

    'ditem(編集前商品名), dcategory(編集前カテゴリ), dprice(編集前価格), dsaleperiod1~3(編集前販売時期)：『元に戻す』ボタンの機能のため参照用立て
    Dim ditem As String
    Dim dcategory As String
    Dim dprice As String
    Dim dsalesperiod1 As String
    Dim dsalesperiod2 As String
    Dim dsalesperiod3 As String

    Private Sub ItemEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim selectls As Integer '販売時期を分けるための値
        Dim selectlf As Integer

        ' The same database path is written again in editbtn_Click, so both places must change
        ' together.
        Dim itemconnect As New OleDbConnection      '新しく外付けDBと手動でつなぐ
        itemconnect.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        Dim itemedit2 As New OleDbCommand   'いちいちCommand作るのめんどくさいむかつく
        Dim itemedit1 As New OleDbCommand
        Dim itemedit3 As New OleDbCommand
        Dim itemedit4 As New OleDbCommand

        itemedit2.Connection = itemconnect  'アホみたいだけど外付けDBとCommand結ぶ
        itemedit1.Connection = itemconnect
        itemedit3.Connection = itemconnect
        itemedit4.Connection = itemconnect

        ' DropDownList stops free typing, so only the listed entries can be chosen in these four
        ' boxes.
        categorybox.DropDownStyle = ComboBoxStyle.DropDownList  'これやらないとdropdown以外のところに入力出来るから選択項目以外が入力出来てしまうとかいう萎えポイント発生を回避
        salesperiod1.DropDownStyle = ComboBoxStyle.DropDownList '同じくこれむかつく←3回目
        salesperiod2.DropDownStyle = ComboBoxStyle.DropDownList '同じくこれむかつく
        salesperiod3.DropDownStyle = ComboBoxStyle.DropDownList '同じくこれむかつく

        itemedit2.CommandText = "SELECT * FROM ItemCategory"    '全てのカテゴリをcomboboxに表示

        itemconnect.Open()      'はい開く
        Dim itemcategory1 As OleDbDataReader = itemedit2.ExecuteReader()    'ここのDatareaderと下のFor~NextはAddressで拾い食いしてるよ！

        ' Each column of each ItemCategory row is added to the category list as its own entry.
        Do While itemcategory1.Read()   'テーブル終わるまで列を繰り返す
            For i As Integer = 0 To itemcategory1.FieldCount - 1    'カテゴリとして入力されてるStringを拾ってcomboboxに搭載
                categorybox.Items.Add(itemcategory1(i))
            Next
        Loop

        itemconnect.Close() '閉じる

        ' itemedit2 is reused after the category query. OLE DB binds "?" by position, so each of
        ' these commands gets exactly one parameter: the id from Item.itemid.
        itemedit2.CommandText = "SELECT 商品名 FROM Item WHERE 商品ID = ?"     'それぞれのデータをDBに撃ち込みに行こう☆
        itemedit2.Parameters.AddWithValue("?", Item.itemid)
        itemedit1.CommandText = "SELECT カテゴリ FROM Item WHERE 商品ID = ?"
        itemedit1.Parameters.AddWithValue("?", Item.itemid)
        itemedit3.CommandText = "SELECT 価格 FROM Item WHERE 商品ID = ?"
        itemedit3.Parameters.AddWithValue("?", Item.itemid)
        itemedit4.CommandText = "SELECT 販売時期 FROM Item WHERE 商品ID = ?"
        itemedit4.Parameters.AddWithValue("?", Item.itemid)

        itemconnect.Open()  'はいあけて

        Dim itemperiod As String = itemedit4.ExecuteScalar
        Dim itemperiod1 As String = ""
        Dim itemperiod2 As String = ""
        Dim itemperiod3 As String = ""

        ' An all-year period has no parts to split, so only the first box is set and the other two
        ' are disabled.
        If itemperiod = "一年中" Then   '一年中の時は2.3を消してほしかったので条件式与えた。ItemOutputでもタダシイジカンが欲しかったので二段で表示できる仕組み作った
            salesperiod1.Text = itemperiod
            salesperiod2.Enabled = False
            salesperiod3.Enabled = False
        Else
            ' Example: for "4月の上旬頃から10月", の is at index 2, so part 1 is "4月". Dropping the first 3
            ' chars leaves "上旬頃から10月", and cutting at 頃 (index 2) gives "上旬". ら is at index 7 of
            ' the full string, so removing 8 chars leaves "10月".
            selectls = itemperiod.IndexOfAny("の", 0)
            itemperiod1 = itemperiod.Remove(selectls)

            itemperiod2 = itemperiod.Remove(0, selectls + 1)
            selectlf = itemperiod2.IndexOfAny("頃", 0)
            itemperiod2 = itemperiod2.Remove(selectlf)

            selectls = itemperiod.IndexOfAny("ら", 0)
            itemperiod3 = itemperiod.Remove(0, selectls + 1)

            salesperiod1.Text = itemperiod1
            salesperiod2.Text = itemperiod2
            salesperiod3.Text = itemperiod3
        End If

        ' The snapshot is taken after the split, so the undo copy holds the bare parts without の
        ' and 頃から.
        ditem = itemedit2.ExecuteScalar 'データをdimの入れ物に入れまーす。
        dcategory = itemedit1.ExecuteScalar
        dprice = itemedit3.ExecuteScalar

        If itemperiod = "一年中" Then
            dsalesperiod1 = itemperiod
        Else
            dsalesperiod1 = itemperiod1 '『の』『頃から』を含まない1~3
            dsalesperiod2 = itemperiod2
            dsalesperiod3 = itemperiod3
        End If

        ' The name, category and price queries run a second time here to fill the controls, on the
        ' still open connection.
        itembox.Text = itemedit2.ExecuteScalar  'それぞれcommandに書いたデータを、対応するtextboxとcombobox(command1がカテゴリの時だけcombobox)に文字列として表示
        categorybox.Text = itemedit1.ExecuteScalar
        pricebox.Text = itemedit3.ExecuteScalar

        itemconnect.Close() '閉じる
    End Sub

    Private Sub editbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editbtn.Click

        Dim j As Integer    '重複チェック用'
        Dim selectperiod As String  '販売期間結合用

        ' pricebox_Leave empties a bad price, so this check also keeps CDec below from seeing
        ' non-numeric text.
        If itembox.Text = vbNullString Or categorybox.Text = vbNullString Or pricebox.Text = vbNullString Or salesperiod1.Text = vbNullString Then   'もちろん必須項目に空欄があるときは処理を受け付けない
            MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
        Else
            ' Parts 2 and 3 are only required while their boxes are enabled, which is whenever
            ' part 1 is not all year.
            If salesperiod2.Enabled = True And (salesperiod2.Text = vbNullString Or salesperiod3.Text = vbNullString) Then   'それぞれに空欄があっても反応！Labelに条件が記してあるので安心
                MessageBox.Show("販売期間に記入漏れがあるようです。もう一度お確かめ下さい。")
            Else

                ' An all-year period is stored bare; any other period is rebuilt in the exact
                ' shape ItemEdit_Load splits.
                If salesperiod1.Text = "一年中" Then    'この場合+結合で『の』『頃から』が付く
                    selectperiod = salesperiod1.Text
                Else
                    selectperiod = salesperiod1.Text & "の" & salesperiod2.Text & "頃から" & salesperiod3.Text
                End If

                'DBとcommand複数宣言して繋ぐコネクトさん'
                Dim connect As OleDbConnection = New OleDbConnection
                connect.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

                Dim itemedit1 As OleDbCommand = connect.CreateCommand
                Dim itemedit2 As OleDbCommand = connect.CreateCommand
                Dim itemedit3 As OleDbCommand = connect.CreateCommand
                Dim itemedit4 As OleDbCommand = connect.CreateCommand

                ' Counts Item rows that match all four new values, the row being edited included.
                ' The parameters below are added in the order of the ? marks.
                itemedit2.CommandText = "SELECT COUNT(*) FROM Item WHERE 商品名 = ? AND カテゴリ = ? AND 価格 = "

                itemedit2.CommandText &= "? AND 販売時期 = ?"
                itemedit2.Parameters.AddWithValue("?", itembox.Text)
                itemedit2.Parameters.AddWithValue("?", categorybox.Text)
                itemedit2.Parameters.AddWithValue("?", CDec(pricebox.Text))
                itemedit2.Parameters.AddWithValue("?", selectperiod)
                'ダブってないかのチェック'

                connect.Open()
                ' The connection is opened just for the count and closed again before the updates.
                j = itemedit2.ExecuteScalar()
                connect.Close()

                If j > 0 Then   '既に同じデータのものは処理を受け付けない
                    MessageBox.Show("その商品は既に登録されております。もう一度お確かめ下さい。")
                Else
                    'データ上書き'

                    itemedit1.CommandText = "UPDATE Item SET 商品名 = ? WHERE 商品ID = ?"
                    itemedit1.Parameters.AddWithValue("?", itembox.Text)
                    itemedit1.Parameters.AddWithValue("?", Item.itemid)
                    ' itemedit2 still holds the four count parameters, so Clear is needed before
                    ' binding the two UPDATE values. The other three commands are fresh.
                    itemedit2.CommandText = "UPDATE Item SET カテゴリ = ? WHERE 商品ID = ?"
                    itemedit2.Parameters.Clear()
                    itemedit2.Parameters.AddWithValue("?", categorybox.Text)
                    itemedit2.Parameters.AddWithValue("?", Item.itemid)
                    itemedit3.CommandText = "UPDATE Item SET 価格 = ? WHERE 商品ID = ?"
                    itemedit3.Parameters.AddWithValue("?", CDec(pricebox.Text))
                    itemedit3.Parameters.AddWithValue("?", Item.itemid)
                    itemedit4.CommandText = "UPDATE Item SET 販売時期 = ? WHERE 商品ID = ?"
                    itemedit4.Parameters.AddWithValue("?", selectperiod)
                    itemedit4.Parameters.AddWithValue("?", Item.itemid)

                    ' The four updates run one after another on one open connection, each keyed on
                    ' Item.itemid.
                    connect.Open()  'いつもの3行
                    itemedit1.ExecuteNonQuery()
                    itemedit2.ExecuteNonQuery() 'こっから先はUPDATEなので値は返さんで

                    itemedit3.ExecuteNonQuery()
                    itemedit4.ExecuteNonQuery()

                    MessageBox.Show("編集しました")

                    connect.Close()
                    ' The form closes only after the updates; a refused or duplicate entry leaves
                    ' it open for another try.
                    Me.Close()

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps parts 2 and 3 enabled only when part 1 is not all year. editbtn_Click reads Enabled to
    ''' decide whether they are required.
    ''' </summary>
    Private Sub salesperiod1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salesperiod1.SelectedIndexChanged   '一年中の時の2.3の非表示
        If salesperiod1.Text = "一年中" Then
            salesperiod2.Enabled = False
            salesperiod3.Enabled = False
        Else
            salesperiod2.Enabled = True
            salesperiod3.Enabled = True
        End If
    End Sub

    Private Sub pricebox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pricebox.Leave   '文字列としてではなく数値の形でデータ与えるため、『①半角②数字だけ入力ORカンマなし』という条件付与

        Dim dotchara() As Char = "\,.".ToCharArray 'Compareにするか迷ったけどIndexOfAnyに軍配''
        Dim indexdot As Integer

        ' Full-width input is narrowed first, so "１２００" becomes "1200" and passes. "1,200" or
        ' "12.5" contains backslash, comma or period and is cleared.
        pricebox.Text = StrConv(pricebox.Text, VbStrConv.Narrow, 0)
        indexdot = pricebox.Text.IndexOfAny(dotchara, 0)
        If IsNumeric(pricebox.Text) = False Or indexdot > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。")
            pricebox.Text = vbNullString
        End If
    End Sub

    Private Sub itembox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itembox.Leave   'ItemRegistrationと同じ

        ' Only the comma is rejected here. The name box is emptied, so the required-field check in
        ' editbtn_Click blocks the save.
        Dim dotchara() As Char = ",".ToCharArray

        Dim index As Integer

        index = itembox.Text.IndexOfAny(dotchara, 0)

        If index > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            itembox.Text = vbNullString
        Else

        End If

    End Sub

    ''' <summary>
    ''' Puts back the values captured at load. The else branch sets text only and leaves Enabled as
    ''' it is unless the first box's selection change handler runs.
    ''' </summary>
    Private Sub undobtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undobtn.Click  '参照用のdimデータで元に戻す
        itembox.Text = ditem
        categorybox.Text = dcategory
        pricebox.Text = dprice

        If dsalesperiod1 = "一年中" Then
            salesperiod1.Text = dsalesperiod1
            salesperiod2.Enabled = False
            salesperiod3.Enabled = False
        Else
            salesperiod1.Text = dsalesperiod1
            salesperiod2.Text = dsalesperiod2
            salesperiod3.Text = dsalesperiod3
        End If
    End Sub

End Class
