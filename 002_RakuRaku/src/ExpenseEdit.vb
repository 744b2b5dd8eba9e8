' Loads one Expense row, chosen by Expense.exid, into four edit controls when the form opens,
' checks each text box as it loses focus, and writes the four columns back with separate UPDATE
' statements. Load keeps the loaded values twice: in this form's fields for the undo button, and
' in Expense.expdata, infodata and detdata, which the Leave handlers use to revert rejected input.
' Load must therefore run before any Leave handler or undo can give the loaded values. Each
' database step opens its own connection to a fixed Jet file and closes it in Finally.
Imports System.Data.OleDb
Public Class ExpenseEdit
    ''' <summary>
    ''' Loaded values for the row, restored as a set by undobtn_Click.
    ''' </summary>
    Dim calex As Date
    Dim infoex As String
    Dim exex As Integer
    Dim detailex As String

    Private Sub ExpenseEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '元の数値を表示させる
        Dim objConnection As New OleDbConnection
        With objConnection
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        End With
        Dim calendercmd As OleDbCommand = objConnection.CreateCommand
        Dim infocmd As OleDbCommand = objConnection.CreateCommand
        Dim expensecmd As OleDbCommand = objConnection.CreateCommand
        Dim detailcmd As OleDbCommand = objConnection.CreateCommand

        ' OleDb binds "?" placeholders by position, so the parameter name is ignored and only the
        ' order of Add calls matters.
        calendercmd.CommandText = "SELECT 日付 FROM Expense WHERE 支出ID = ?"
        calendercmd.Parameters.AddWithValue("?", Expense.exid)
        infocmd.CommandText = "SELECT 内訳 FROM Expense WHERE 支出ID = ?"
        infocmd.Parameters.AddWithValue("?", Expense.exid)
        expensecmd.CommandText = "SELECT 支出 FROM Expense WHERE 支出ID = ?"
        expensecmd.Parameters.AddWithValue("?", Expense.exid)
        detailcmd.CommandText = "SELECT 備考 FROM Expense WHERE 支出ID = ?"
        detailcmd.Parameters.AddWithValue("?", Expense.exid)

        Try
        objConnection.Open()

        Me.calenderbox.Value = calendercmd.ExecuteScalar
        Me.infobox.Text = infocmd.ExecuteScalar
        Me.expensebox.Text = expensecmd.ExecuteScalar
        ' Convert.ToString turns a DBNull remark into an empty string; the other three columns are
        ' assigned directly.
        Me.detailbox.Text = Convert.ToString(detailcmd.ExecuteScalar)

        ' The same four queries run a second time on the open connection to fill the undo fields.
        calex = calendercmd.ExecuteScalar
        infoex = infocmd.ExecuteScalar
        exex = expensecmd.ExecuteScalar
        detailex = Convert.ToString(detailcmd.ExecuteScalar)
        ' Shared copies that the Leave handlers fall back to when input is rejected.
        Expense.expdata = exex
        Expense.infodata = infoex
        Expense.detdata = detailex

        Finally
        objConnection.Close()
        End Try
    End Sub

    Private Sub expensebox_Leave(sender As Object, e As EventArgs) Handles expensebox.Leave
        ' Narrow converts full-width characters to half-width, so digits typed in full width reach
        ' IsNumeric as plain digits.
        Me.expensebox.Text = StrConv(expensebox.Text, VbStrConv.Narrow)

        ' IsNumeric accepts separators and decimals, e.g. "1,200" or "12.5", so these characters
        ' are rejected explicitly.
        Dim numCheck() As Char = {"\", ",", "."}

        Dim pos = expensebox.Text.IndexOfAny(numCheck, 0)

        If IsNumeric(expensebox.Text) = False Or pos > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。")

            ' A rejected amount reverts to the value loaded here, kept in Expense.expdata.
            expensebox.Text = Expense.expdata

        ElseIf CDbl(expensebox.Text) > Int32.MaxValue OrElse CDbl(expensebox.Text) < Int32.MinValue Then
            MessageBox.Show(Int32.MaxValue & "までの数値（金額)までしか記入することは出来ません。")
            expensebox.Text = Expense.expdata
        End If
    End Sub

    Private Sub infobox_Leave(sender As Object, e As EventArgs) Handles infobox.Leave
        ' Only commas and the ideographic comma are refused; any other text is kept.
        Dim numCheck() As Char = {",", "、"}
        Dim pos = infobox.Text.IndexOfAny(numCheck, 0)

        If pos > -1 Then
            MessageBox.Show("『,』カンマや『、』点は使用出来ません。")

            infobox.Text = Expense.infodata

        Else

        End If
    End Sub

    Private Sub detailbox_Leave(sender As Object, e As EventArgs) Handles detailbox.Leave
        ' Remarks may be empty; only commas are refused.
        Dim numCheck() As Char = {","}
        Dim pos = detailbox.Text.IndexOfAny(numCheck, 0)

        If pos > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")

            detailbox.Text = Expense.detdata

        Else

        End If
    End Sub

    ''' <summary>
    ''' Restores from the fields filled at load, undoing edits that have not been saved.
    ''' </summary>
    Private Sub undobtn_Click(sender As Object, e As EventArgs) Handles undobtn.Click
        Me.calenderbox.Value = calex
        Me.infobox.Text = infoex
        Me.expensebox.Text = exex
        Me.detailbox.Text = detailex
    End Sub

    Private Sub editbutton_Click(sender As Object, e As EventArgs) Handles editbutton.Click
        '元の数を検索してEDIT文を使って書き換える

        If Year(calenderbox.Value) < Year(Today) Or Year(calenderbox.Value) > Year(Today) Then
            ' Reached for any date outside the current calendar year, whether earlier or later.
            MessageBox.Show("登録する年度が" & Year(Today) & "年に設定されておりません。")
        Else

            ' Comparing a string with Nothing also matches an empty string, so blank boxes count
            ' as missing; the remark is optional.
            If calenderbox.Text = Nothing Or infobox.Text = Nothing Or expensebox.Text = Nothing Then
                MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
            Else

                Dim objConnection As New OleDbConnection
                With objConnection
                    .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
                End With
                Dim calendercmd As OleDbCommand = objConnection.CreateCommand
                Dim infocmd As OleDbCommand = objConnection.CreateCommand
                Dim expensecmd As OleDbCommand = objConnection.CreateCommand
                Dim detailcmd As OleDbCommand = objConnection.CreateCommand

                ' Each column is written by its own statement, run in sequence on one connection.
                calendercmd.CommandText = "UPDATE Expense SET 日付 = ? WHERE 支出ID = ?"
                ' The new value is added before the ID so it binds to the first placeholder; the
                ' date type is set explicitly.
                calendercmd.Parameters.Add("?", OleDbType.Date).Value = Me.calenderbox.Value
                calendercmd.Parameters.AddWithValue("?", Expense.exid)
                infocmd.CommandText = "UPDATE Expense SET 内訳 = ? WHERE 支出ID = ?"
                infocmd.Parameters.AddWithValue("?", Me.infobox.Text)
                infocmd.Parameters.AddWithValue("?", Expense.exid)
                expensecmd.CommandText = "UPDATE Expense SET 支出 = ? WHERE 支出ID = ?"
                expensecmd.Parameters.AddWithValue("?", Me.expensebox.Text)
                expensecmd.Parameters.AddWithValue("?", Expense.exid)
                detailcmd.CommandText = "UPDATE Expense SET 備考 = ? WHERE 支出ID = ?"
                detailcmd.Parameters.AddWithValue("?", Me.detailbox.Text)
                detailcmd.Parameters.AddWithValue("?", Expense.exid)

                Try
                objConnection.Open()
                calendercmd.ExecuteNonQuery()
                infocmd.ExecuteNonQuery()
                expensecmd.ExecuteNonQuery()
                detailcmd.ExecuteNonQuery()

                Finally
                objConnection.Close()
                End Try

                ' If any update throws, Finally still closes the connection, but this message and
                ' the form close are skipped.
                MessageBox.Show("編集しました")

                Me.Close()

            End If
        End If
    End Sub
End Class
