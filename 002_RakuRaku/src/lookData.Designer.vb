<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LookData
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.OrderDataGrid = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ExpenseDataGrid = New System.Windows.Forms.DataGridView()
        Me.日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.内訳 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支出 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.submit = New System.Windows.Forms.Button()
        Me.graphbtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.yearbox = New System.Windows.Forms.ComboBox()
        Me.TempOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet()
        Me.TempOrderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempOrderTableAdapter()
        Me.TableAdapterManager = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager()
        Me.ExpenseTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ExpenseTableAdapter()
        Me.MainOrderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.MainOrderTableAdapter()
        Me.TempOrderDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MainOrderDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.送り主 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.お届け先 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.商品名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.数量 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.合計 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.OrderDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ExpenseDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(5, 100)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(747, 488)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.OrderDataGrid)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(739, 462)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "売上"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'OrderDataGrid
        '
        Me.OrderDataGrid.AllowUserToAddRows = False
        Me.OrderDataGrid.AllowUserToDeleteRows = False
        Me.OrderDataGrid.AllowUserToResizeColumns = False
        Me.OrderDataGrid.AllowUserToResizeRows = False
        Me.OrderDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OrderDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.日付, Me.送り主, Me.お届け先, Me.商品名, Me.数量, Me.合計})
        Me.OrderDataGrid.Location = New System.Drawing.Point(6, 6)
        Me.OrderDataGrid.MultiSelect = False
        Me.OrderDataGrid.Name = "OrderDataGrid"
        Me.OrderDataGrid.ReadOnly = True
        Me.OrderDataGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.OrderDataGrid.RowTemplate.Height = 21
        Me.OrderDataGrid.Size = New System.Drawing.Size(727, 450)
        Me.OrderDataGrid.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.ExpenseDataGrid)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(739, 462)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "支出"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ExpenseDataGrid
        '
        Me.ExpenseDataGrid.AllowUserToAddRows = False
        Me.ExpenseDataGrid.AllowUserToDeleteRows = False
        Me.ExpenseDataGrid.AllowUserToResizeColumns = False
        Me.ExpenseDataGrid.AllowUserToResizeRows = False
        Me.ExpenseDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExpenseDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.日, Me.内訳, Me.支出, Me.備考})
        Me.ExpenseDataGrid.Location = New System.Drawing.Point(6, 6)
        Me.ExpenseDataGrid.MultiSelect = False
        Me.ExpenseDataGrid.Name = "ExpenseDataGrid"
        Me.ExpenseDataGrid.ReadOnly = True
        Me.ExpenseDataGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ExpenseDataGrid.RowTemplate.Height = 21
        Me.ExpenseDataGrid.Size = New System.Drawing.Size(727, 450)
        Me.ExpenseDataGrid.TabIndex = 0
        '
        '日
        '
        Me.日.HeaderText = "日付"
        Me.日.Name = "日"
        Me.日.ReadOnly = True
        Me.日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '内訳
        '
        Me.内訳.HeaderText = "内訳"
        Me.内訳.Name = "内訳"
        Me.内訳.ReadOnly = True
        Me.内訳.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.内訳.Width = 200
        '
        '支出
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = """\""#,###"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.支出.DefaultCellStyle = DataGridViewCellStyle10
        Me.支出.HeaderText = "支出"
        Me.支出.Name = "支出"
        Me.支出.ReadOnly = True
        Me.支出.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '備考
        '
        Me.備考.HeaderText = "備考"
        Me.備考.Name = "備考"
        Me.備考.ReadOnly = True
        Me.備考.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.備考.Width = 250
        '
        'submit
        '
        Me.submit.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.submit.Location = New System.Drawing.Point(180, 58)
        Me.submit.Name = "submit"
        Me.submit.Size = New System.Drawing.Size(51, 26)
        Me.submit.TabIndex = 8
        Me.submit.Text = "決定"
        Me.submit.UseVisualStyleBackColor = True
        '
        'graphbtn
        '
        Me.graphbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.graphbtn.Location = New System.Drawing.Point(568, 61)
        Me.graphbtn.Name = "graphbtn"
        Me.graphbtn.Size = New System.Drawing.Size(164, 33)
        Me.graphbtn.TabIndex = 7
        Me.graphbtn.Text = "グラフを表示する"
        Me.graphbtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "閲覧したい年度を下記からお選び下さい"
        '
        'yearbox
        '
        Me.yearbox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yearbox.FormattingEnabled = True
        Me.yearbox.Location = New System.Drawing.Point(38, 61)
        Me.yearbox.Name = "yearbox"
        Me.yearbox.Size = New System.Drawing.Size(136, 21)
        Me.yearbox.TabIndex = 5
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
        'TempOrderTableAdapter
        '
        Me.TempOrderTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomerTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseTableAdapter = Me.ExpenseTableAdapter
        Me.TableAdapterManager.ItemCategoryTableAdapter = Nothing
        Me.TableAdapterManager.ItemTableAdapter = Nothing
        Me.TableAdapterManager.MainOrderTableAdapter = Me.MainOrderTableAdapter
        Me.TableAdapterManager.OwnerTableAdapter = Nothing
        Me.TableAdapterManager.SenderOnlyTableAdapter = Nothing
        Me.TableAdapterManager.SenderTableAdapter = Nothing
        Me.TableAdapterManager.ShippingTableAdapter = Nothing
        Me.TableAdapterManager.TaxTableAdapter = Nothing
        Me.TableAdapterManager.TempExpenseTableAdapter = Nothing
        Me.TableAdapterManager.TempOrderTableAdapter = Me.TempOrderTableAdapter
        Me.TableAdapterManager.UpdateOrder = RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YearDataTableAdapter = Nothing
        '
        'ExpenseTableAdapter
        '
        Me.ExpenseTableAdapter.ClearBeforeFill = True
        '
        'MainOrderTableAdapter
        '
        Me.MainOrderTableAdapter.ClearBeforeFill = True
        '
        'TempOrderDataGridView
        '
        Me.TempOrderDataGridView.AllowUserToAddRows = False
        Me.TempOrderDataGridView.AllowUserToDeleteRows = False
        Me.TempOrderDataGridView.AutoGenerateColumns = False
        Me.TempOrderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TempOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.TempOrderDataGridView.DataSource = Me.TempOrderBindingSource
        Me.TempOrderDataGridView.Location = New System.Drawing.Point(226, 2)
        Me.TempOrderDataGridView.Name = "TempOrderDataGridView"
        Me.TempOrderDataGridView.ReadOnly = True
        Me.TempOrderDataGridView.RowTemplate.Height = 21
        Me.TempOrderDataGridView.Size = New System.Drawing.Size(148, 56)
        Me.TempOrderDataGridView.TabIndex = 8
        Me.TempOrderDataGridView.Visible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "チェック"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "チェック"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "注文ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "注文ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn2.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "送り主ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "送り主ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "送り主"
        Me.DataGridViewTextBoxColumn4.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn5.HeaderText = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "送り主連名"
        Me.DataGridViewTextBoxColumn6.HeaderText = "送り主連名"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "送り主郵便番号1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "送り主郵便番号1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "送り主郵便番号2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "送り主郵便番号2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "送り主住所"
        Me.DataGridViewTextBoxColumn9.HeaderText = "送り主住所"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "送り主電話番号1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "送り主電話番号1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "送り主電話番号2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "送り主電話番号2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "送り主電話番号3"
        Me.DataGridViewTextBoxColumn12.HeaderText = "送り主電話番号3"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn13.HeaderText = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "お届け先ID"
        Me.DataGridViewTextBoxColumn14.HeaderText = "お届け先ID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "お届け先"
        Me.DataGridViewTextBoxColumn15.HeaderText = "お届け先"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn16.HeaderText = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "お届け先連名"
        Me.DataGridViewTextBoxColumn17.HeaderText = "お届け先連名"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "お届け先郵便番号1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "お届け先郵便番号1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "お届け先郵便番号2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "お届け先郵便番号2"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "お届け先住所"
        Me.DataGridViewTextBoxColumn20.HeaderText = "お届け先住所"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "お届け先電話番号1"
        Me.DataGridViewTextBoxColumn21.HeaderText = "お届け先電話番号1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "お届け先電話番号2"
        Me.DataGridViewTextBoxColumn22.HeaderText = "お届け先電話番号2"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "お届け先電話番号3"
        Me.DataGridViewTextBoxColumn23.HeaderText = "お届け先電話番号3"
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
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "商品名"
        Me.DataGridViewTextBoxColumn25.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn26.HeaderText = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "数量"
        Me.DataGridViewTextBoxColumn27.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "小計"
        Me.DataGridViewTextBoxColumn28.HeaderText = "小計"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "消費税"
        Me.DataGridViewTextBoxColumn29.HeaderText = "消費税"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "合計"
        Me.DataGridViewTextBoxColumn30.HeaderText = "合計"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'MainOrderBindingSource
        '
        Me.MainOrderBindingSource.DataMember = "MainOrder"
        Me.MainOrderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'MainOrderDataGridView
        '
        Me.MainOrderDataGridView.AllowUserToAddRows = False
        Me.MainOrderDataGridView.AllowUserToDeleteRows = False
        Me.MainOrderDataGridView.AutoGenerateColumns = False
        Me.MainOrderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.MainOrderDataGridView.DataSource = Me.MainOrderBindingSource
        Me.MainOrderDataGridView.Location = New System.Drawing.Point(380, 2)
        Me.MainOrderDataGridView.Name = "MainOrderDataGridView"
        Me.MainOrderDataGridView.ReadOnly = True
        Me.MainOrderDataGridView.RowTemplate.Height = 21
        Me.MainOrderDataGridView.Size = New System.Drawing.Size(136, 56)
        Me.MainOrderDataGridView.TabIndex = 8
        Me.MainOrderDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn32.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "送り主"
        Me.DataGridViewTextBoxColumn34.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "お届け先"
        Me.DataGridViewTextBoxColumn43.HeaderText = "お届け先"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "商品名"
        Me.DataGridViewTextBoxColumn51.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "数量"
        Me.DataGridViewTextBoxColumn53.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "合計"
        Me.DataGridViewTextBoxColumn54.HeaderText = "合計"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'ExpenseBindingSource
        '
        Me.ExpenseBindingSource.DataMember = "Expense"
        Me.ExpenseBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ExpenseDataGridView
        '
        Me.ExpenseDataGridView.AllowUserToAddRows = False
        Me.ExpenseDataGridView.AllowUserToDeleteRows = False
        Me.ExpenseDataGridView.AutoGenerateColumns = False
        Me.ExpenseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExpenseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.ExpenseDataGridView.DataSource = Me.ExpenseBindingSource
        Me.ExpenseDataGridView.Location = New System.Drawing.Point(522, 2)
        Me.ExpenseDataGridView.Name = "ExpenseDataGridView"
        Me.ExpenseDataGridView.ReadOnly = True
        Me.ExpenseDataGridView.RowTemplate.Height = 21
        Me.ExpenseDataGridView.Size = New System.Drawing.Size(151, 58)
        Me.ExpenseDataGridView.TabIndex = 8
        Me.ExpenseDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn31.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "内訳"
        Me.DataGridViewTextBoxColumn33.HeaderText = "内訳"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "支出"
        Me.DataGridViewTextBoxColumn35.HeaderText = "支出"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "備考"
        Me.DataGridViewTextBoxColumn36.HeaderText = "備考"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "支出ID"
        Me.DataGridViewTextBoxColumn37.HeaderText = "支出ID"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        '日付
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.日付.DefaultCellStyle = DataGridViewCellStyle7
        Me.日付.HeaderText = "日付"
        Me.日付.Name = "日付"
        Me.日付.ReadOnly = True
        Me.日付.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.日付.Width = 90
        '
        '送り主
        '
        Me.送り主.HeaderText = "送り主"
        Me.送り主.Name = "送り主"
        Me.送り主.ReadOnly = True
        Me.送り主.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.送り主.Width = 145
        '
        'お届け先
        '
        Me.お届け先.HeaderText = "お届け先"
        Me.お届け先.Name = "お届け先"
        Me.お届け先.ReadOnly = True
        Me.お届け先.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.お届け先.Width = 145
        '
        '商品名
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.商品名.DefaultCellStyle = DataGridViewCellStyle8
        Me.商品名.HeaderText = "商品名"
        Me.商品名.Name = "商品名"
        Me.商品名.ReadOnly = True
        Me.商品名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.商品名.Width = 138
        '
        '数量
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.数量.DefaultCellStyle = DataGridViewCellStyle9
        Me.数量.HeaderText = "数量"
        Me.数量.Name = "数量"
        Me.数量.ReadOnly = True
        Me.数量.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.数量.Width = 56
        '
        '合計
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.合計.DefaultCellStyle = DataGridViewCellStyle11
        Me.合計.HeaderText = "合計"
        Me.合計.Name = "合計"
        Me.合計.ReadOnly = True
        Me.合計.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.合計.Width = 90
        '
        'LookData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(772, 608)
        Me.Controls.Add(Me.ExpenseDataGridView)
        Me.Controls.Add(Me.MainOrderDataGridView)
        Me.Controls.Add(Me.TempOrderDataGridView)
        Me.Controls.Add(Me.submit)
        Me.Controls.Add(Me.graphbtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.yearbox)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "LookData"
        Me.Text = "データ表示画面"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.OrderDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ExpenseDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents OrderDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ExpenseDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents 日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 内訳 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支出 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 備考 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents submit As System.Windows.Forms.Button
    Friend WithEvents graphbtn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents yearbox As System.Windows.Forms.ComboBox
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents TempOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempOrderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempOrderTableAdapter
    Friend WithEvents TableAdapterManager As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TempOrderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainOrderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.MainOrderTableAdapter
    Friend WithEvents MainOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainOrderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.ExpenseTableAdapter
    Friend WithEvents ExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpenseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日付 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 送り主 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents お届け先 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 商品名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 数量 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 合計 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
