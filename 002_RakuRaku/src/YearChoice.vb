Option Strict Off
Option Explicit On
Public Class YearChoice
    ''' <summary>
    ''' Shared so other forms can read the chosen year; the combo text is converted to Integer
    ''' implicitly because Option Strict is Off.
    ''' </summary>
    Public Shared yearnum As Integer '印刷に渡す年度番号


    ''' <summary>
    ''' Validates pending edits, commits the binding source, then writes every changed table in the
    ''' dataset back through the manager.
    ''' </summary>
    Private Sub MainOrderBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.MainOrderBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RakuRakuDataSet)

    End Sub

    Private Sub YearChoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '年度をデータベースから持ってきます
        Me.TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)
        ' Each sort load has its own Try, so if one fails its message is shown and the other load
        ' still runs.
        Try
            Me.MainOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.MainOrder)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            Me.ExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.Expense)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' DropDownList limits the choice to years read from YearData, and clearing first keeps the
        ' list free of repeats.
        yearbox.DropDownStyle = ComboBoxStyle.DropDownList
        yearbox.Items.Clear()

        Dim cn As New System.Data.OleDb.OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        Dim cmd2 As New System.Data.OleDb.OleDbCommand
        cmd2.Connection = cn
        cmd2.CommandText = "SELECT 年度 FROM YearData ORDER BY 年度 DESC"
        Dim dr2 As System.Data.OleDb.OleDbDataReader = Nothing
        Try
        cn.Open()
        dr2 = cmd2.ExecuteReader()
        '格納
        While (dr2.Read())
            ' The query selects one column, so each row adds one year, newest first.
            For intColPos As Integer = 0 To dr2.FieldCount - 1
                yearbox.Items.Add(dr2(intColPos))
            Next
        End While
        cn.Close()

        'データベースの一時表を空にする
        cmd2.CommandText = "DELETE * FROM TempOrder"
        cn.Open()
        cmd2.ExecuteNonQuery()
        cn.Close()
        cmd2.CommandText = "DELETE * FROM TempExpense"
        cn.Open()
        cmd2.ExecuteNonQuery()
        cn.Close()
        Finally
            If dr2 IsNot Nothing Then dr2.Close()
            cmd2.Dispose()
            cn.Dispose()
        End Try

    End Sub

    Private Sub submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submit.Click
        ' In VB an empty string equals Nothing, so an empty selection is caught here.
        If (yearbox.Text = Nothing) Then
            MessageBox.Show("年度が指定されておりません。もう一度お確かめ下さい。")
        Else
            ' A printnum of 1 leads to the sales list and 2 to the expense list; any other value
            ' prints nothing but still closes the form.
            If PrintMenu.printnum = 1 Then
                '売上帳候補
                yearnum = Me.yearbox.Text
                PrintProgress.yearint = Me.yearbox.Text
                ' The progress dialog is modal, so the list form opens only after it closes.
                Dim Dform As PrintProgress
                Dform = New PrintProgress()
                Dform.StartPosition = FormStartPosition.CenterScreen
                Dform.ShowDialog()
                Dim secondform As PrintSalesList
                secondform = New PrintSalesList()
                secondform.StartPosition = FormStartPosition.CenterScreen
                secondform.ShowDialog()
            ElseIf PrintMenu.printnum = 2 Then
                '支出帳候補
                PrintProgress.yearint = Me.yearbox.Text
                yearnum = Me.yearbox.Text
                Dim Dform As PrintProgress
                Dform = New PrintProgress()
                Dform.StartPosition = FormStartPosition.CenterScreen
                Dform.ShowDialog()
                Dim secondform As PrintExpenseList
                secondform = New PrintExpenseList()
                secondform.StartPosition = FormStartPosition.CenterScreen
                secondform.ShowDialog()
            End If
            Me.Close()
        End If

    End Sub


End Class
