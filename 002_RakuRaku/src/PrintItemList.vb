''' <summary>
''' On load, fills the Item table from the database, then refreshes the report viewer.
''' </summary>
Public Class PrintItemList

    Private Sub PrintItemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ItemTableAdapter.Fill(Me.RakuRakuDataSet.Item)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
