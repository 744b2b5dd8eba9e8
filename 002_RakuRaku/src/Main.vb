' Acts as the main menu form. On load it sorts the order list by date and makes sure the YearData
' table holds the current year. When the largest stored year is older than today's year, it
' records the new year and runs the Progress dialog with the shared yearcheck flag set to 1. Each
' menu button opens its own form as a centered modal dialog, which blocks this form until that
' dialog closes.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class Main

    'メインフォーム

    '自作のデータセットを保持
    Private dset As New DataSet
    'データアダプタ
    Private dadp As OleDbDataAdapter

    '年度確認用
    Public Shared yearcheck As Integer = 0


    ''' <summary>
    ''' Runs on form load: it sorts the orders first, then reuses one connection for the year
    ''' checks, opening and closing it around each separate command.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '注文を日付順に並び替え
        Me.MainOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.MainOrder)

        'データベースに保管されている年度を取り出す
        '年度をintegerで格納
        Dim processyear As Integer = 0
        Dim checknum As Integer = 0
        Dim ocon As New OleDbConnection        'データベース
        ocon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim ocom1 As New OleDbCommand         '年度比較用
        Dim ocom2 As New OleDbCommand         '年度の最初の入力用
        ocom1.Connection = ocon
        ocom2.Connection = ocon
        ocom1.CommandText = "SELECT MAX(年度) FROM YearData"    '句は一番大きい年度のみ取得
        ocom2.CommandText = "SELECT COUNT(*) FROM YearData"      '年度のテーブルの個数
        ocon.Open()
        ' ExecuteScalar returns the COUNT as an object, which is converted to Integer when it is
        ' assigned here.
        checknum = ocom2.ExecuteScalar
        ocon.Close()
        '年度テーブルがカラだったら
        If checknum = Nothing Then
            ' Comparing an Integer with Nothing tests for 0, so an empty YearData table gets the
            ' current year. The MAX query below then returns that same year and the rollover
            ' branch is skipped.
            ocom2.CommandText = "INSERT INTO YearData (年度) VALUES (" & Year(Today) & ")"     '今年の年度を登録
            ocon.Open()
            ocom2.ExecuteNonQuery()
            ocon.Close()
        End If
        'データベースを開く
        ocon.Open()
        ' If the newest stored year is one behind today's year, the branch below runs. Because
        ' that branch inserts today's year, the next load finds the two years equal and does not
        ' repeat the rollover.
        processyear = ocom1.ExecuteScalar
        'データベースを閉じる
        ocon.Close()
        '新しい年度に入ったら処理
        If processyear < Year(Today) Then
            MessageBox.Show("新年度になりましたので、昨年のデータをまとめます。" & vbCrLf & "これは、膨大な量のデータになる前に年度別に分割し、処理速度を一定に保つためです。")

            'テーブルに年度に追加
            ocom2.CommandText = "INSERT INTO YearData (年度) VALUES (" & Year(Today) & ")"     '今年の年度を登録
            ocon.Open()
            ocom2.ExecuteNonQuery()
            ocon.Close()

            ' The flag is 1 only around the modal ShowDialog call and is set back to 0 once the
            ' dialog returns.
            yearcheck = 1   '0でPROスタート、１は同期処理
            '新しい年度への同期処理スタート
            Dim nextyear As New Progress
            nextyear.StartPosition = FormStartPosition.CenterScreen
            nextyear.ShowDialog()
            '同期終わり
            yearcheck = 0   '0でPROスタート、１は同期処理
        End If
    End Sub


    '各メインボタンから、それぞれのメニューへ
    Private Sub customerbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customerbtn.Click
        ' Each button follows the same pattern: create a fresh form, center it, and show it
        ' modally.
        Dim customer As New Customer
        customer.StartPosition = FormStartPosition.CenterScreen
        customer.ShowDialog()
    End Sub

    Private Sub itembtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itembtn.Click
        Dim item As New Item
        item.StartPosition = FormStartPosition.CenterScreen
        item.ShowDialog()
    End Sub

    Private Sub orderbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orderbtn.Click
        Dim Order As New Order
        Order.StartPosition = FormStartPosition.CenterScreen
        Order.ShowDialog()
    End Sub

    Private Sub expensebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles expensebtn.Click
        Dim expense As New Expense
        expense.StartPosition = FormStartPosition.CenterScreen
        expense.ShowDialog()
    End Sub


    Private Sub databtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles databtn.Click
        Dim lookdata As New LookData
        lookdata.StartPosition = FormStartPosition.CenterScreen
        lookdata.ShowDialog()
    End Sub

    Private Sub printbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles printbtn.Click
        Dim printmenu As New PrintMenu
        printmenu.StartPosition = FormStartPosition.CenterScreen
        printmenu.ShowDialog()
    End Sub

    Private Sub MainOrderBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits any pending control edit, EndEdit pushes it into the bound row, and
        ' UpdateAll then writes every changed table of the dataset back to the database.
        Me.Validate()
        Me.MainOrderBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)

    End Sub

    Private Sub settingbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingbtn.Click
        Dim setting As New Setting
        setting.StartPosition = FormStartPosition.CenterScreen
        setting.ShowDialog()
    End Sub
End Class
