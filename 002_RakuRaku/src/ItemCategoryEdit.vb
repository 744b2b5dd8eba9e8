' Lets the user rename an item category. On load, the form shows the current name from
' ItemCategory.catname. On submit, it rejects an empty name or one already in ItemCategory, then
' writes the new name into ItemCategory and into each Item row that held the old name, and closes.
' Leaving the name box clears it if it contains a comma.
Imports System.Data.OleDb
Public Class ItemCategoryEdit

    Private Sub ItemCategoryEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        categorynamebox.Text = ItemCategory.catname
    End Sub

    Private Sub submitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbtn.Click

        Dim deg As Integer

        If categorynamebox.Text = Nothing Or categorynamebox.Text = "" Then
            MessageBox.Show("記入されておりません")
        Else
            'DB接続の準備
            Using myconnect As New OleDbConnection
            myconnect.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
            Dim myOleDbCommand As OleDbCommand = myconnect.CreateCommand
            Dim myOleDbCommand2 As OleDbCommand = myconnect.CreateCommand

            'その商品カテゴリが既に登録されているかをチェック
            myOleDbCommand2.CommandText = "SELECT COUNT(*) FROM ItemCategory WHERE カテゴリ名 = ?"
            ' OleDb parameters are positional, so the order of AddWithValue calls must match the
            ' order of the ? markers.
            myOleDbCommand2.Parameters.AddWithValue("?", categorynamebox.Text)
            myconnect.Open()
            ' An unchanged name also counts as already registered, so submitting without editing
            ' is rejected.
            deg = CInt(myOleDbCommand2.ExecuteScalar())
            myconnect.Close()

            'その商品カテゴリの有無の確認
            If deg > 0 Then
                MessageBox.Show("その商品カテゴリは既に登録されております。もう一度お確かめ下さい。")
            Else
                'DB編集
                myOleDbCommand.CommandText = "UPDATE ItemCategory SET カテゴリ名 = ? WHERE カテゴリ名 = ?"
                myOleDbCommand.Parameters.AddWithValue("?", categorynamebox.Text)
                ' A Nothing catname is sent as an empty string. New name then old name matches SET
                ' before WHERE.
                myOleDbCommand.Parameters.AddWithValue("?", If(ItemCategory.catname, ""))
                myconnect.Open()
                myOleDbCommand.ExecuteNonQuery()
                myconnect.Close()
                myOleDbCommand.CommandText = "UPDATE Item SET カテゴリ = ? WHERE カテゴリ = ?"
                ' The command is reused, so without clearing it would carry four values for two
                ' markers.
                myOleDbCommand.Parameters.Clear()
                myOleDbCommand.Parameters.AddWithValue("?", categorynamebox.Text)
                myOleDbCommand.Parameters.AddWithValue("?", If(ItemCategory.catname, ""))
                myconnect.Open()
                myOleDbCommand.ExecuteNonQuery()
                MessageBox.Show("編集しました")
                myconnect.Close()
                'ウィンドウを閉じる
                Close()


            End If
            End Using
        End If
    End Sub

    Private Sub categorynamebox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles categorynamebox.Leave

        Dim find(0) As Char
        find(0) = ","c

        Dim ret As Integer

        ' For example, "野菜,果物" gives 2, which triggers the warning and clears the box; no comma
        ' gives -1.
        ret = categorynamebox.Text.IndexOfAny(find, 0)

        If ret > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            categorynamebox.Text = Nothing
        Else
        End If


    End Sub
End Class
