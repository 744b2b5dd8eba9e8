''' <summary>
''' On load, fills the Shipping, Owner and TempOrder dataset tables, then refreshes the report
''' viewer to render them.
''' </summary>
Public Class PrintBilling

    Private Sub PrintBilling_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ShippingTableAdapter.Fill(Me.RakuRakuDataSet.Shipping)
        Me.OwnerTableAdapter.Fill(Me.RakuRakuDataSet.Owner)
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
