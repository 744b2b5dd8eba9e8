''' <summary>
''' On load, fills the Customer dataset table, then refreshes the report viewer to render it.
''' </summary>
Public Class PrintCustomer

    Private Sub PrintCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerTableAdapter.Fill(Me.RakuRakuDataSet.Customer)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
