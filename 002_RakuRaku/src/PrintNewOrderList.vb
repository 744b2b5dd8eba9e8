''' <summary>
''' On load, fills the Owner table before refreshing the report viewer to render it.
''' </summary>
Public Class PrintNewOrderList
    Private Sub PrintNewOrderList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OwnerTableAdapter.Fill(Me.RakuRakuDataSet.Owner)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
