''' <summary>
''' Fills the Owner and TempOrder tables on load, then shows the report.
''' </summary>
Public Class PrintSalesList

    Private Sub PrintSalesList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '顧客氏名とかを表示させたいので、ownerテーブルのデータセットも埋める。
        Me.OwnerTableAdapter.Fill(Me.RakuRakuDataSet.Owner)

        Me.TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)

        ' Refreshing last lets the report render both filled tables.
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
