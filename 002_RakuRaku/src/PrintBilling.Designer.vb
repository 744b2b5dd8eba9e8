<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintBilling
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.TempOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShippingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.TempOrderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempOrderTableAdapter
        Me.OwnerTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.OwnerTableAdapter
        Me.ShippingTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ShippingTableAdapter
        CType(Me.TempOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TempOrderBindingSource
        '
        Me.TempOrderBindingSource.DataMember = "TempOrder"
        Me.TempOrderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'RakuRakuDataSet
        '
        Me.RakuRakuDataSet.DataSetName = "RakuRakuDataSet"
        Me.RakuRakuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OwnerBindingSource
        '
        Me.OwnerBindingSource.DataMember = "Owner"
        Me.OwnerBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ShippingBindingSource
        '
        Me.ShippingBindingSource.DataMember = "Shipping"
        Me.ShippingBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "RakuRakuDataSet_TempOrder"
        ReportDataSource1.Value = Me.TempOrderBindingSource
        ReportDataSource2.Name = "RakuRakuDataSet_Owner"
        ReportDataSource2.Value = Me.OwnerBindingSource
        ReportDataSource3.Name = "RakuRakuDataSet_Shipping"
        ReportDataSource3.Value = Me.ShippingBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RakuRaku農業生活.ReportBilling.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowContextMenu = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowExportButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.ShowZoomControl = False
        Me.ReportViewer1.Size = New System.Drawing.Size(922, 695)
        Me.ReportViewer1.TabIndex = 0
        '
        'TempOrderTableAdapter
        '
        Me.TempOrderTableAdapter.ClearBeforeFill = True
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
        '
        'ShippingTableAdapter
        '
        Me.ShippingTableAdapter.ClearBeforeFill = True
        '
        'PrintBilling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 695)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "PrintBilling"
        Me.Text = "請求書印刷画面"
        CType(Me.TempOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShippingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TempOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents TempOrderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempOrderTableAdapter
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.OwnerTableAdapter
    Friend WithEvents ShippingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShippingTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.ShippingTableAdapter
End Class
