<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemCategory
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.categorydeletebtn = New System.Windows.Forms.Button
        Me.categoryeditbtn = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.submitbtn = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.categorybox = New System.Windows.Forms.TextBox
        Me.ItemCategoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet
        Me.ItemCategoryTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemCategoryTableAdapter
        Me.TableAdapterManager = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
        Me.GroupBox1.SuspendLayout()
        CType(Me.ItemCategoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'categorydeletebtn
        '
        Me.categorydeletebtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.categorydeletebtn.Location = New System.Drawing.Point(199, 116)
        Me.categorydeletebtn.Name = "categorydeletebtn"
        Me.categorydeletebtn.Size = New System.Drawing.Size(157, 27)
        Me.categorydeletebtn.TabIndex = 10
        Me.categorydeletebtn.Text = "カテゴリの削除"
        Me.categorydeletebtn.UseVisualStyleBackColor = True
        '
        'categoryeditbtn
        '
        Me.categoryeditbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.categoryeditbtn.Location = New System.Drawing.Point(21, 116)
        Me.categoryeditbtn.Name = "categoryeditbtn"
        Me.categoryeditbtn.Size = New System.Drawing.Size(157, 27)
        Me.categoryeditbtn.TabIndex = 9
        Me.categoryeditbtn.Text = "カテゴリの編集"
        Me.categoryeditbtn.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox1.Controls.Add(Me.submitbtn)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.categorybox)
        Me.GroupBox1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(351, 77)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "商品カテゴリ登録"
        '
        'submitbtn
        '
        Me.submitbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.submitbtn.Location = New System.Drawing.Point(275, 32)
        Me.submitbtn.Name = "submitbtn"
        Me.submitbtn.Size = New System.Drawing.Size(64, 25)
        Me.submitbtn.TabIndex = 2
        Me.submitbtn.Text = "登録"
        Me.submitbtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "カテゴリ名："
        '
        'categorybox
        '
        Me.categorybox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.categorybox.Location = New System.Drawing.Point(92, 33)
        Me.categorybox.Name = "categorybox"
        Me.categorybox.Size = New System.Drawing.Size(168, 22)
        Me.categorybox.TabIndex = 0
        '
        'ItemCategoryDataGridView
        '
        Me.ItemCategoryDataGridView.AllowUserToAddRows = False
        Me.ItemCategoryDataGridView.AllowUserToDeleteRows = False
        Me.ItemCategoryDataGridView.AllowUserToResizeColumns = False
        Me.ItemCategoryDataGridView.AllowUserToResizeRows = False
        Me.ItemCategoryDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemCategoryDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.ItemCategoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemCategoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.ItemCategoryDataGridView.DataSource = Me.ItemCategoryBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemCategoryDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.ItemCategoryDataGridView.Location = New System.Drawing.Point(12, 161)
        Me.ItemCategoryDataGridView.MultiSelect = False
        Me.ItemCategoryDataGridView.Name = "ItemCategoryDataGridView"
        Me.ItemCategoryDataGridView.ReadOnly = True
        Me.ItemCategoryDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ItemCategoryDataGridView.RowTemplate.Height = 30
        Me.ItemCategoryDataGridView.Size = New System.Drawing.Size(351, 220)
        Me.ItemCategoryDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "カテゴリ名"
        Me.DataGridViewTextBoxColumn1.HeaderText = "カテゴリ名"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 290
        '
        'ItemCategoryBindingSource
        '
        Me.ItemCategoryBindingSource.DataMember = "ItemCategory"
        Me.ItemCategoryBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'RakuRakuDataSet
        '
        Me.RakuRakuDataSet.DataSetName = "RakuRakuDataSet"
        Me.RakuRakuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemCategoryTableAdapter
        '
        Me.ItemCategoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomerTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseTableAdapter = Nothing
        Me.TableAdapterManager.ItemCategoryTableAdapter = Me.ItemCategoryTableAdapter
        Me.TableAdapterManager.ItemTableAdapter = Nothing
        Me.TableAdapterManager.MainOrderTableAdapter = Nothing
        Me.TableAdapterManager.OwnerTableAdapter = Nothing
        Me.TableAdapterManager.SenderOnlyTableAdapter = Nothing
        Me.TableAdapterManager.SenderTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.TaxTableAdapter = Nothing
        Me.TableAdapterManager.TempExpenseTableAdapter = Nothing
        Me.TableAdapterManager.TempOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YearDataTableAdapter = Nothing
        '
        'ItemCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(376, 401)
        Me.Controls.Add(Me.ItemCategoryDataGridView)
        Me.Controls.Add(Me.categorydeletebtn)
        Me.Controls.Add(Me.categoryeditbtn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ItemCategory"
        Me.Text = "商品カテゴリ管理"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ItemCategoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents categorydeletebtn As System.Windows.Forms.Button
    Friend WithEvents categoryeditbtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents submitbtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents categorybox As System.Windows.Forms.TextBox
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents ItemCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemCategoryTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemCategoryTableAdapter
    Friend WithEvents TableAdapterManager As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemCategoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
