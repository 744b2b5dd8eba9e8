''' <summary>
''' Fills the Sender and Owner tables on load, then refreshes the report viewer to show them.
''' </summary>
Public Class PrintOrderList

    Private Sub PrintOrderList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SenderTableAdapter.Fill(Me.RakuRakuDataSet.Sender)
        Me.OwnerTableAdapter.Fill(Me.RakuRakuDataSet.Owner)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
