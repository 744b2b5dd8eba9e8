''' <summary>
''' On load, fills the TempExpense and Owner dataset tables, then refreshes the report viewer to
''' render them.
''' </summary>
Public Class PrintExpenseList

    Private Sub PrintExpenseList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
        Me.OwnerTableAdapter.Fill(Me.RakuRakuDataSet.Owner)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
