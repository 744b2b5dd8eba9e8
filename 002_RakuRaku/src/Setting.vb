' Reads and saves settings in a local Jet database file over OLE DB: the consumption-tax options
' in the Tax table and one owner's contact details in the Owner table. On load, the Tax flags and
' rate fill two checkboxes and a numeric box, and the Owner columns fill the text boxes only when
' Owner has rows. The tax button writes those three controls back. The settings button inserts a
' new Owner row or overwrites existing rows, depending on a row count taken just before. Each
' handler builds its own connection and opens and closes it around each group of commands.
Imports System.Data.OleDb
Public Class Setting

    'データベースとの接続
    Private Sub Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'オーナー情報を持っているか持っていないか
        Dim judge As Integer = 0
        'データベース接続
        Dim connect As New OleDbConnection
        ' The same data source is repeated in all three handlers, so moving the database means
        ' changing every copy.
        connect.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        Dim selectshippingtaxcmd As New OleDbCommand
        Dim selectsalestaxcmd As New OleDbCommand
        Dim selecttaxcmd As New OleDbCommand
        Dim selectphonecmd As New OleDbCommand
        Dim selectfaxcmd As New OleDbCommand
        Dim selectmailcmd As New OleDbCommand
        Dim selecturlcmd As New OleDbCommand

        selectshippingtaxcmd.Connection = connect
        selectsalestaxcmd.Connection = connect
        selecttaxcmd.Connection = connect
        selectphonecmd.Connection = connect
        selectfaxcmd.Connection = connect
        selectmailcmd.Connection = connect
        selecturlcmd.Connection = connect

        selectshippingtaxcmd.CommandText = "SELECT 送料 FROM Tax"
        selectsalestaxcmd.CommandText = "SELECT 商品価格 FROM Tax"
        selecttaxcmd.CommandText = "SELECT 消費税 FROM Tax"

        ' ExecuteScalar returns the first column of the first row, so only one Tax row is read;
        ' the returned strings "True" or "False" are converted implicitly to the Boolean Checked
        ' values.
        connect.Open()
        '対応するチェックボックスにチェックを入れる
        salestaxcheckbox.Checked = selectsalestaxcmd.ExecuteScalar.ToString
        shippingtaxcheckbox.Checked = selectshippingtaxcmd.ExecuteScalar.ToString
        taxbox.Value = CDec(selecttaxcmd.ExecuteScalar.ToString)
        connect.Close()

        ' The shipping command is reused for the row count because its Tax value has already been
        ' read.
        selectshippingtaxcmd.CommandText = "SELECT COUNT(*) FROM Owner"
        connect.Open()
        judge = CInt(selectshippingtaxcmd.ExecuteScalar)
        connect.Close()
        ' With zero Owner rows the text boxes keep their designer contents and the user fills them
        ' in for a first save.
        If judge <= 0 Then
            'オーナー情報が登録されていない場合
        Else
            'データベースからオーナー情報を取り出す
            selectshippingtaxcmd.CommandText = "SELECT オーナー名 FROM Owner"
            selectsalestaxcmd.CommandText = "SELECT 郵便番号 FROM Owner"
            selecttaxcmd.CommandText = "SELECT 住所 FROM Owner"
            selectphonecmd.CommandText = "SELECT 電話番号 FROM Owner"
            selectfaxcmd.CommandText = "SELECT Fax番号 FROM Owner"
            selectmailcmd.CommandText = "SELECT Eメール FROM Owner"
            selecturlcmd.CommandText = "SELECT ホームページ FROM Owner"
            connect.Open()

            '該当するテキストボックスにデータベースから取り出したオーナー情報を入れる
            namebox.Text = selectshippingtaxcmd.ExecuteScalar
            postbox.Text = selectsalestaxcmd.ExecuteScalar
            addressbox.Text = selecttaxcmd.ExecuteScalar
            phonebox.Text = selectphonecmd.ExecuteScalar
            ' Each optional column is queried twice, once to test for DBNull and once more to read
            ' the value.
            If IsDBNull(selectfaxcmd.ExecuteScalar) Then
                faxbox.Text = ""
            Else
                faxbox.Text = selectfaxcmd.ExecuteScalar
            End If
            If IsDBNull(selectmailcmd.ExecuteScalar) Then
                mailbox.Text = ""
            Else
                mailbox.Text = selectmailcmd.ExecuteScalar
            End If
            If IsDBNull(selecturlcmd.ExecuteScalar) Then
                urlbox.Text = ""
            Else
                urlbox.Text = selecturlcmd.ExecuteScalar
            End If
            connect.Close()
        End If
    End Sub
    '消費税設定ボタン
    Private Sub taxsettingbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taxsettingbtn.Click
        Dim connect As New OleDbConnection
        connect.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim updateshippingtaxcmd As New OleDbCommand
        Dim updatesalestaxcmd As New OleDbCommand
        Dim updatetaxcmd As New OleDbCommand
        updateshippingtaxcmd.Connection = connect
        updatesalestaxcmd.Connection = connect
        updatetaxcmd.Connection = connect

        '各数値をデータベースに格納
        updateshippingtaxcmd.CommandText = "UPDATE Tax SET 送料 = " & CStr(shippingtaxcheckbox.Checked)
        updatesalestaxcmd.CommandText = "UPDATE Tax SET 商品価格 = " & CStr(salestaxcheckbox.Checked)
        updatetaxcmd.CommandText = "UPDATE Tax SET 消費税 = " & CStr(taxbox.Value)
        connect.Open()
        updateshippingtaxcmd.ExecuteNonQuery()
        updatesalestaxcmd.ExecuteNonQuery()
        updatetaxcmd.ExecuteNonQuery()
        connect.Close()
        MessageBox.Show("消費税の設定を修正しました")

    End Sub
    '設定する（オーナー設定）
    Private Sub settingbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingbtn.Click
        'オーナー情報がデータベースに存在するかどうかを判断する。存在しなければ新しく登録、存在すれば上書き
        If namebox.Text = Nothing Or postbox.Text = Nothing Or addressbox.Text = Nothing Or phonebox.Text = Nothing Then
            MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
        Else
            Dim judge As Integer = 0
            Dim connect As New OleDbConnection
            connect.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

            Dim selectownercmd As New OleDbCommand
            Dim updatepostcmd As New OleDbCommand
            Dim updateaddresscmd As New OleDbCommand
            Dim updatephonecmd As New OleDbCommand
            Dim updatefaxcmd As New OleDbCommand
            Dim updatemailcmd As New OleDbCommand
            Dim updateurlcmd As New OleDbCommand
            selectownercmd.Connection = connect
            updatepostcmd.Connection = connect
            updateaddresscmd.Connection = connect
            updatephonecmd.Connection = connect
            updatefaxcmd.Connection = connect
            updatemailcmd.Connection = connect
            updateurlcmd.Connection = connect

            selectownercmd.CommandText = "SELECT COUNT(*) FROM Owner"
            connect.Open()
            ' This count decides between the insert branch and the update branch below.
            judge = CInt(selectownercmd.ExecuteScalar)
            connect.Close()
            If judge <= 0 Then
                'オーナー情報が登録されていない場合
                selectownercmd.CommandText = "INSERT INTO Owner (オーナー名,郵便番号,住所,電話番号,Fax番号,Eメール,ホームページ) "
                selectownercmd.CommandText &= "VALUES (?,?,?,?,"
                selectownercmd.CommandText &= "?,?,?)"
                ' OLE DB parameters bind to the ? marks by position, not by name, so the
                ' AddWithValue calls must stay in the same order as the column list.
                selectownercmd.Parameters.AddWithValue("@name", namebox.Text)
                selectownercmd.Parameters.AddWithValue("@post", postbox.Text)
                selectownercmd.Parameters.AddWithValue("@address", addressbox.Text)
                selectownercmd.Parameters.AddWithValue("@phone", phonebox.Text)
                selectownercmd.Parameters.AddWithValue("@fax", faxbox.Text)
                selectownercmd.Parameters.AddWithValue("@mail", mailbox.Text)
                selectownercmd.Parameters.AddWithValue("@url", urlbox.Text)
                connect.Open()
                ' Finally closes the connection even if the insert throws; the exception still
                ' reaches the caller, and the success message is skipped.
                Try
                    selectownercmd.ExecuteNonQuery()
                Finally
                    connect.Close()
                End Try

                MessageBox.Show("オーナー情報を新しく登録しました")
            Else
                'データベースのオーナー情報を更新する
                selectownercmd.CommandText = "UPDATE Owner SET オーナー名 = ?"
                selectownercmd.Parameters.AddWithValue("@name", namebox.Text)
                updatepostcmd.CommandText = "UPDATE Owner SET 郵便番号 = ?"
                updatepostcmd.Parameters.AddWithValue("@post", postbox.Text)
                updateaddresscmd.CommandText = "UPDATE Owner SET 住所 = ?"
                updateaddresscmd.Parameters.AddWithValue("@address", addressbox.Text)
                updatephonecmd.CommandText = "UPDATE Owner SET 電話番号 = ?"
                updatephonecmd.Parameters.AddWithValue("@phone", phonebox.Text)
                updatefaxcmd.CommandText = "UPDATE Owner SET Fax番号 = ?"
                ' A blank optional box is saved as an empty string, not null; the load handler
                ' shows an empty box in both cases.
                updatefaxcmd.Parameters.AddWithValue("@fax", faxbox.Text)
                updatemailcmd.CommandText = "UPDATE Owner SET Eメール = ?"
                updatemailcmd.Parameters.AddWithValue("@mail", mailbox.Text)
                updateurlcmd.CommandText = "UPDATE Owner SET ホームページ = ?"
                updateurlcmd.Parameters.AddWithValue("@url", urlbox.Text)
                connect.Open()
                ' The seven statements run one after another without a transaction, so a failure
                ' partway leaves the earlier columns already written.
                Try
                    selectownercmd.ExecuteNonQuery()
                    updatepostcmd.ExecuteNonQuery()
                    updateaddresscmd.ExecuteNonQuery()
                    updatephonecmd.ExecuteNonQuery()
                    updatefaxcmd.ExecuteNonQuery()
                    updatemailcmd.ExecuteNonQuery()
                    updateurlcmd.ExecuteNonQuery()
                Finally
                    connect.Close()
                End Try
                MessageBox.Show("オーナー情報の設定を修正しました")
            End If
        End If
    End Sub
End Class
