<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OrderEdit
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
        Me.itembox = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.clearbtn = New System.Windows.Forms.Button
        Me.addbtn = New System.Windows.Forms.Button
        Me.pricebox = New System.Windows.Forms.TextBox
        Me.ordernum = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.itemcategorybox = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.destbox = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet
        Me.SenderOnlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SenderOnlyTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderOnlyTableAdapter
        Me.TableAdapterManager = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
        Me.ItemCategoryTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemCategoryTableAdapter
        Me.ItemTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemTableAdapter
        Me.SenderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderTableAdapter
        Me.ItemCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemCategoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sendername = New System.Windows.Forms.Label
        Me.SenderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SenderDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ordernumLabel = New System.Windows.Forms.Label
        CType(Me.ordernum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderOnlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemCategoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'itembox
        '
        Me.itembox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.itembox.FormattingEnabled = True
        Me.itembox.Location = New System.Drawing.Point(127, 159)
        Me.itembox.Name = "itembox"
        Me.itembox.Size = New System.Drawing.Size(243, 21)
        Me.itembox.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(61, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 15)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "商品名："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(218, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 15)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "円"
        '
        'clearbtn
        '
        Me.clearbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.clearbtn.Location = New System.Drawing.Point(203, 256)
        Me.clearbtn.Name = "clearbtn"
        Me.clearbtn.Size = New System.Drawing.Size(80, 32)
        Me.clearbtn.TabIndex = 26
        Me.clearbtn.Text = "元に戻す"
        Me.clearbtn.UseVisualStyleBackColor = True
        '
        'addbtn
        '
        Me.addbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.addbtn.Location = New System.Drawing.Point(102, 256)
        Me.addbtn.Name = "addbtn"
        Me.addbtn.Size = New System.Drawing.Size(80, 32)
        Me.addbtn.TabIndex = 25
        Me.addbtn.Text = "編集する"
        Me.addbtn.UseVisualStyleBackColor = True
        '
        'pricebox
        '
        Me.pricebox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pricebox.Location = New System.Drawing.Point(127, 212)
        Me.pricebox.Name = "pricebox"
        Me.pricebox.Size = New System.Drawing.Size(91, 20)
        Me.pricebox.TabIndex = 24
        Me.pricebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ordernum
        '
        Me.ordernum.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ordernum.Location = New System.Drawing.Point(127, 186)
        Me.ordernum.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ordernum.Name = "ordernum"
        Me.ordernum.Size = New System.Drawing.Size(70, 20)
        Me.ordernum.TabIndex = 23
        Me.ordernum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(46, 213)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 15)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "合計金額："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(76, 186)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 15)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "数量："
        '
        'itemcategorybox
        '
        Me.itemcategorybox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.itemcategorybox.FormattingEnabled = True
        Me.itemcategorybox.Location = New System.Drawing.Point(127, 132)
        Me.itemcategorybox.Name = "itemcategorybox"
        Me.itemcategorybox.Size = New System.Drawing.Size(197, 21)
        Me.itemcategorybox.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(26, 133)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "商品カテゴリ："
        '
        'destbox
        '
        Me.destbox.DropDownWidth = 450
        Me.destbox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.destbox.FormattingEnabled = True
        Me.destbox.Location = New System.Drawing.Point(127, 105)
        Me.destbox.Name = "destbox"
        Me.destbox.Size = New System.Drawing.Size(243, 21)
        Me.destbox.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(48, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "お届け先："
        '
        'RakuRakuDataSet
        '
        Me.RakuRakuDataSet.DataSetName = "RakuRakuDataSet"
        Me.RakuRakuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SenderOnlyBindingSource
        '
        Me.SenderOnlyBindingSource.DataMember = "SenderOnly"
        Me.SenderOnlyBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'SenderOnlyTableAdapter
        '
        Me.SenderOnlyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomerTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseTableAdapter = Nothing
        Me.TableAdapterManager.ItemCategoryTableAdapter = Me.ItemCategoryTableAdapter
        Me.TableAdapterManager.ItemTableAdapter = Me.ItemTableAdapter
        Me.TableAdapterManager.MainOrderTableAdapter = Nothing
        Me.TableAdapterManager.OwnerTableAdapter = Nothing
        Me.TableAdapterManager.SenderOnlyTableAdapter = Me.SenderOnlyTableAdapter
        Me.TableAdapterManager.SenderTableAdapter = Me.SenderTableAdapter
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.TaxTableAdapter = Nothing
        Me.TableAdapterManager.TempExpenseTableAdapter = Nothing
        Me.TableAdapterManager.TempOrderTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YearDataTableAdapter = Nothing
        '
        'ItemCategoryTableAdapter
        '
        Me.ItemCategoryTableAdapter.ClearBeforeFill = True
        '
        'ItemTableAdapter
        '
        Me.ItemTableAdapter.ClearBeforeFill = True
        '
        'SenderTableAdapter
        '
        Me.SenderTableAdapter.ClearBeforeFill = True
        '
        'ItemCategoryBindingSource
        '
        Me.ItemCategoryBindingSource.DataMember = "ItemCategory"
        Me.ItemCategoryBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ItemCategoryDataGridView
        '
        Me.ItemCategoryDataGridView.AllowUserToAddRows = False
        Me.ItemCategoryDataGridView.AllowUserToDeleteRows = False
        Me.ItemCategoryDataGridView.AutoGenerateColumns = False
        Me.ItemCategoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemCategoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.ItemCategoryDataGridView.DataSource = Me.ItemCategoryBindingSource
        Me.ItemCategoryDataGridView.Location = New System.Drawing.Point(0, 29)
        Me.ItemCategoryDataGridView.Name = "ItemCategoryDataGridView"
        Me.ItemCategoryDataGridView.ReadOnly = True
        Me.ItemCategoryDataGridView.RowTemplate.Height = 21
        Me.ItemCategoryDataGridView.Size = New System.Drawing.Size(62, 22)
        Me.ItemCategoryDataGridView.TabIndex = 30
        Me.ItemCategoryDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "カテゴリ名"
        Me.DataGridViewTextBoxColumn5.HeaderText = "カテゴリ名"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ItemDataGridView
        '
        Me.ItemDataGridView.AllowUserToAddRows = False
        Me.ItemDataGridView.AllowUserToDeleteRows = False
        Me.ItemDataGridView.AutoGenerateColumns = False
        Me.ItemDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.ItemDataGridView.DataSource = Me.ItemBindingSource
        Me.ItemDataGridView.Location = New System.Drawing.Point(0, 82)
        Me.ItemDataGridView.Name = "ItemDataGridView"
        Me.ItemDataGridView.ReadOnly = True
        Me.ItemDataGridView.RowTemplate.Height = 21
        Me.ItemDataGridView.Size = New System.Drawing.Size(67, 21)
        Me.ItemDataGridView.TabIndex = 30
        Me.ItemDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "商品ID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "商品ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "商品名"
        Me.DataGridViewTextBoxColumn7.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "カテゴリ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "カテゴリ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "価格"
        Me.DataGridViewTextBoxColumn9.HeaderText = "価格"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "販売時期"
        Me.DataGridViewTextBoxColumn10.HeaderText = "販売時期"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'sendername
        '
        Me.sendername.AutoSize = True
        Me.sendername.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sendername.Location = New System.Drawing.Point(20, 56)
        Me.sendername.Name = "sendername"
        Me.sendername.Size = New System.Drawing.Size(0, 19)
        Me.sendername.TabIndex = 31
        '
        'SenderBindingSource
        '
        Me.SenderBindingSource.DataMember = "Sender"
        Me.SenderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'SenderDataGridView
        '
        Me.SenderDataGridView.AllowUserToAddRows = False
        Me.SenderDataGridView.AllowUserToDeleteRows = False
        Me.SenderDataGridView.AutoGenerateColumns = False
        Me.SenderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SenderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.SenderDataGridView.DataSource = Me.SenderBindingSource
        Me.SenderDataGridView.Location = New System.Drawing.Point(0, 151)
        Me.SenderDataGridView.Name = "SenderDataGridView"
        Me.SenderDataGridView.ReadOnly = True
        Me.SenderDataGridView.RowTemplate.Height = 21
        Me.SenderDataGridView.Size = New System.Drawing.Size(85, 24)
        Me.SenderDataGridView.TabIndex = 31
        Me.SenderDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "送り主ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "送り主ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "送り主"
        Me.DataGridViewTextBoxColumn2.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn3.HeaderText = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "送り主連名"
        Me.DataGridViewTextBoxColumn4.HeaderText = "送り主連名"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn11.HeaderText = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "送り主住所1"
        Me.DataGridViewTextBoxColumn12.HeaderText = "送り主住所1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "送り主住所2"
        Me.DataGridViewTextBoxColumn13.HeaderText = "送り主住所2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "送り主電話番号"
        Me.DataGridViewTextBoxColumn14.HeaderText = "送り主電話番号"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn15.HeaderText = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "お届け先ID"
        Me.DataGridViewTextBoxColumn16.HeaderText = "お届け先ID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "お届け先"
        Me.DataGridViewTextBoxColumn17.HeaderText = "お届け先"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn18.HeaderText = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "お届け先連名"
        Me.DataGridViewTextBoxColumn19.HeaderText = "お届け先連名"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn20.HeaderText = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "お届け先住所1"
        Me.DataGridViewTextBoxColumn21.HeaderText = "お届け先住所1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "お届け先住所2"
        Me.DataGridViewTextBoxColumn22.HeaderText = "お届け先住所2"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn23.HeaderText = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn24.HeaderText = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'ordernumLabel
        '
        Me.ordernumLabel.AutoSize = True
        Me.ordernumLabel.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ordernumLabel.Location = New System.Drawing.Point(21, 29)
        Me.ordernumLabel.Name = "ordernumLabel"
        Me.ordernumLabel.Size = New System.Drawing.Size(0, 13)
        Me.ordernumLabel.TabIndex = 32
        '
        'OrderEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(408, 315)
        Me.Controls.Add(Me.ordernumLabel)
        Me.Controls.Add(Me.SenderDataGridView)
        Me.Controls.Add(Me.sendername)
        Me.Controls.Add(Me.ItemDataGridView)
        Me.Controls.Add(Me.ItemCategoryDataGridView)
        Me.Controls.Add(Me.itembox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.clearbtn)
        Me.Controls.Add(Me.addbtn)
        Me.Controls.Add(Me.pricebox)
        Me.Controls.Add(Me.ordernum)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.itemcategorybox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.destbox)
        Me.Controls.Add(Me.Label5)
        Me.Name = "OrderEdit"
        Me.Text = "注文編集"
        CType(Me.ordernum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderOnlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemCategoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents itembox As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents clearbtn As System.Windows.Forms.Button
    Friend WithEvents addbtn As System.Windows.Forms.Button
    Friend WithEvents pricebox As System.Windows.Forms.TextBox
    Friend WithEvents ordernum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents itemcategorybox As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents destbox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents SenderOnlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SenderOnlyTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderOnlyTableAdapter
    Friend WithEvents TableAdapterManager As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemCategoryTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemCategoryTableAdapter
    Friend WithEvents ItemCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemTableAdapter
    Friend WithEvents ItemCategoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sendername As System.Windows.Forms.Label
    Friend WithEvents SenderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderTableAdapter
    Friend WithEvents SenderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SenderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ordernumLabel As System.Windows.Forms.Label
End Class
