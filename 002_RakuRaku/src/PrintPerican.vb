''' <summary>
''' On load, fills the TempOrder table, then refreshes the report viewer to render it.
''' </summary>
Public Class PrintPerican

    Private Sub PrintPerican_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
