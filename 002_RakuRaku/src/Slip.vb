''' <summary>
''' Collects a year and starts slip printing: loading fills yearbox via Billing.yearlist and calls
''' PrintProgress.emptytemp. Submitting with an empty box only shows a message; otherwise the year
''' is stored first in the shared yearnum and in PrintProgress.yearint, then PrintProgress opens
''' modally, then PrintPerican may follow, and the form closes.
''' </summary>
Public Class Slip
    Public Shared yearnum As Integer '伝票に渡す年度番号

    Private Sub Slip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Billing.yearlist(yearbox)
        PrintProgress.emptytemp()
    End Sub

    Private Sub submit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submit.Click
        If (yearbox.Text = Nothing) Then
            MessageBox.Show("年度が指定されておりません。もう一度お確かめ下さい。")
        Else
            yearnum = Me.yearbox.Text
            PrintProgress.yearint = Me.yearbox.Text
            Dim Dform As New PrintProgress()
            Dform.StartPosition = FormStartPosition.CenterScreen
            Dform.ShowDialog()
            ' Only the Pelican slip has a print form; printnum 4 (Kuroneko) prints nothing.
            If PrintMenu.printnum = 5 Then
                Dim secondform As New PrintPerican()
                secondform.StartPosition = FormStartPosition.CenterScreen
                secondform.ShowDialog()
            End If
            Me.Close()
        End If
    End Sub
End Class
