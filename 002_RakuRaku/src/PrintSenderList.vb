''' <summary>
''' Fills the Sender table on load, then renders it in the report viewer.
''' </summary>
Public Class PrintSenderList

    Private Sub PrintSenderList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SenderTableAdapter.Fill(Me.RakuRakuDataSet.Sender)

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
