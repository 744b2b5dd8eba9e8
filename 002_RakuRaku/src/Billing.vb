''' <summary>
''' Lists the years stored in YearData, lets the user choose one, then passes it on to the billing
''' steps. On submit the chosen year goes into the shared yearnum and PrintProgress.yearint before
''' any dialog opens, because the forms that follow read those shared fields rather than a
''' parameter. PrintProgress and then Shipping run as modal dialogs one after the other, and this
''' form closes once both are done.
''' </summary>
Public Class Billing
    Public Shared yearnum As Integer '請求書に渡す年度番号

    Private Sub Billing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        yearlist(yearbox)
        ' As YearChoice_Load does: PrintProgress leaves the temp tables as they are for a year without orders.
        PrintProgress.emptytemp()
    End Sub

    ''' <summary>年度をデータベースから持ってきます。Slip uses it too.</summary>
    Friend Shared Sub yearlist(ByVal yearbox As ComboBox)
        Dim cn As New System.Data.OleDb.OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim cmd2 As New System.Data.OleDb.OleDbCommand
        cmd2.Connection = cn
        cmd2.CommandText = "SELECT 年度 FROM YearData ORDER BY 年度 DESC"
        cn.Open()
        Dim dr2 As System.Data.OleDb.OleDbDataReader = cmd2.ExecuteReader()
        While (dr2.Read())
            yearbox.Items.Add(dr2(0))
        End While
        cn.Close()
    End Sub

    Private Sub submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submit.Click
        ' In VB, comparing Text to Nothing also matches an empty string, so a blank box stops
        ' here.
        If (yearbox.Text = Nothing) Then
            MessageBox.Show("年度が指定されておりません。もう一度お確かめ下さい。")
        Else
            yearnum = Me.yearbox.Text
            PrintProgress.yearint = Me.yearbox.Text
            Dim Dform As New PrintProgress()
            Dform.StartPosition = FormStartPosition.CenterScreen
            Dform.ShowDialog()
            '送料を記入し、請求書を印刷します
            Dim secondform As New Shipping()
            secondform.StartPosition = FormStartPosition.CenterScreen
            secondform.ShowDialog()
            Me.Close()
        End If
    End Sub
End Class
