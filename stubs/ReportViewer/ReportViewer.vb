' Stands in for Microsoft Report Viewer 9.0 (Microsoft.Reporting.WinForms), which no package registry
' serves; compiled into the program on builds that are not on Windows. It carries only what the Print
' forms call. RefreshReport reads the report definition (.rdlc, RDL 2005) embedded in the program under
' ReportEmbeddedResource and, for each DataSet it declares, lists the rows of the ReportDataSource of
' that name in a grid named as the DataSet, with the declared fields as columns. It lays out nothing
' else and does not print.
Imports <xmlns="http://schemas.microsoft.com/sqlserver/reporting/2005/01/reportdefinition">

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits Panel

        Public ReadOnly Property LocalReport As New LocalReport()
        ' The toolbar's settings; the stand-in has no toolbar.
        Public ShowBackButton, ShowContextMenu, ShowCredentialPrompts, ShowDocumentMapButton, ShowExportButton, ShowFindControls, ShowParameterPrompts, ShowProgress, ShowPromptAreaButton, ShowRefreshButton, ShowStopButton, ShowZoomControl As Boolean

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            Dim resource = LocalReport.ReportEmbeddedResource
            Dim stream = GetType(ReportViewer).Assembly.GetManifestResourceStream(If(resource, ""))
            If stream Is Nothing Then
                ShowError("The report definition for report '" & resource & "' has not been specified")
                Return
            End If
            Dim rdl As XDocument
            Using stream
                rdl = XDocument.Load(stream)
            End Using
            For Each dataSet In rdl...<DataSet>
                Dim source = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSet.@Name)
                If source Is Nothing Then
                    ShowError("A data source instance has not been supplied for the data source '" & dataSet.@Name & "'.")
                    Return
                End If
                Dim fields = dataSet...<DataField>.Select(Function(f) f.Value).ToList()
                Dim grid As New DataGridView With {.Name = dataSet.@Name, .Dock = DockStyle.Top, .ReadOnly = True, .AllowUserToAddRows = False}
                For Each field In fields
                    grid.Columns.Add(field, field)
                Next
                Dim rows = If(TypeOf source.Value Is ComponentModel.IListSource, CType(source.Value, ComponentModel.IListSource).GetList(), CType(source.Value, IList))
                For Each row As DataRowView In rows
                    grid.Rows.Add(fields.Select(Function(f) row(f)).ToArray())
                Next
                Controls.Add(grid)
                grid.BringToFront()
            Next
        End Sub

        Private Sub ShowError(ByVal message As String)
            Controls.Clear()
            Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "An error occurred during local report processing." & vbCrLf & message})
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

End Namespace
