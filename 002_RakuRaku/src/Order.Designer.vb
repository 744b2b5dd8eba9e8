Partial Class Order
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim MainOrderDataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.messageLabel = New System.Windows.Forms.Label
        Me.sendernameLabel = New System.Windows.Forms.Label
        Me.ItemDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet
        Me.SenderDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SenderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SenderOnlyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SenderOnlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ItemCategoryDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ItemCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.orderdeletebtn = New System.Windows.Forms.Button
        Me.suborderDataGridView = New System.Windows.Forms.DataGridView
        Me.日付 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.送り主ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.送り主 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.お届け先ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.お届け先 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.商品カテゴリ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.商品ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.商品名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.数量 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.合計金額 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ordergroup = New System.Windows.Forms.GroupBox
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
        Me.ordersubmitbtn = New System.Windows.Forms.Button
        Me.telesearchgroup = New System.Windows.Forms.GroupBox
        Me.phonesearchbtn = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.phonebox3 = New System.Windows.Forms.TextBox
        Me.phonebox2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.phonebox1 = New System.Windows.Forms.TextBox
        Me.sendergroup = New System.Windows.Forms.GroupBox
        Me.senderbox = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.settingbtn = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.MainOrderDataGridView = New System.Windows.Forms.DataGridView
        Me.MainOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.displayallbtn = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.editbtn = New System.Windows.Forms.Button
        Me.deletebtn = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lastdatebox = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.startdatebox = New System.Windows.Forms.DateTimePicker
        Me.categorysearchbtn = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.sendersearchbox = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.MainOrderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.MainOrderTableAdapter
        Me.TableAdapterManager = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
        Me.ItemCategoryTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemCategoryTableAdapter
        Me.ItemTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ItemTableAdapter
        Me.SenderOnlyTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderOnlyTableAdapter
        Me.SenderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderTableAdapter
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ItemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderOnlyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderOnlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemCategoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.suborderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ordergroup.SuspendLayout()
        CType(Me.ordernum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.telesearchgroup.SuspendLayout()
        Me.sendergroup.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.MainOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1101, 460)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.messageLabel)
        Me.TabPage1.Controls.Add(Me.sendernameLabel)
        Me.TabPage1.Controls.Add(Me.ItemDataGridView)
        Me.TabPage1.Controls.Add(Me.SenderDataGridView)
        Me.TabPage1.Controls.Add(Me.SenderOnlyDataGridView)
        Me.TabPage1.Controls.Add(Me.ItemCategoryDataGridView)
        Me.TabPage1.Controls.Add(Me.orderdeletebtn)
        Me.TabPage1.Controls.Add(Me.suborderDataGridView)
        Me.TabPage1.Controls.Add(Me.ordergroup)
        Me.TabPage1.Controls.Add(Me.ordersubmitbtn)
        Me.TabPage1.Controls.Add(Me.telesearchgroup)
        Me.TabPage1.Controls.Add(Me.sendergroup)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1093, 431)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "注文登録"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'messageLabel
        '
        Me.messageLabel.AutoSize = True
        Me.messageLabel.Location = New System.Drawing.Point(393, 71)
        Me.messageLabel.Name = "messageLabel"
        Me.messageLabel.Size = New System.Drawing.Size(0, 16)
        Me.messageLabel.TabIndex = 22
        '
        'sendernameLabel
        '
        Me.sendernameLabel.AutoSize = True
        Me.sendernameLabel.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sendernameLabel.Location = New System.Drawing.Point(391, 31)
        Me.sendernameLabel.Name = "sendernameLabel"
        Me.sendernameLabel.Size = New System.Drawing.Size(0, 21)
        Me.sendernameLabel.TabIndex = 21
        '
        'ItemDataGridView
        '
        Me.ItemDataGridView.AllowUserToAddRows = False
        Me.ItemDataGridView.AllowUserToDeleteRows = False
        Me.ItemDataGridView.AutoGenerateColumns = False
        Me.ItemDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.ItemDataGridView.DataSource = Me.ItemBindingSource
        Me.ItemDataGridView.Location = New System.Drawing.Point(640, 16)
        Me.ItemDataGridView.Name = "ItemDataGridView"
        Me.ItemDataGridView.ReadOnly = True
        Me.ItemDataGridView.RowTemplate.Height = 21
        Me.ItemDataGridView.Size = New System.Drawing.Size(148, 79)
        Me.ItemDataGridView.TabIndex = 20
        Me.ItemDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "商品ID"
        Me.DataGridViewTextBoxColumn50.HeaderText = "商品ID"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "商品名"
        Me.DataGridViewTextBoxColumn51.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "カテゴリ"
        Me.DataGridViewTextBoxColumn52.HeaderText = "カテゴリ"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "価格"
        Me.DataGridViewTextBoxColumn53.HeaderText = "価格"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "販売時期"
        Me.DataGridViewTextBoxColumn54.HeaderText = "販売時期"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'ItemBindingSource
        '
        Me.ItemBindingSource.DataMember = "Item"
        Me.ItemBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'RakuRakuDataSet
        '
        Me.RakuRakuDataSet.DataSetName = "RakuRakuDataSet"
        Me.RakuRakuDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SenderDataGridView
        '
        Me.SenderDataGridView.AllowUserToAddRows = False
        Me.SenderDataGridView.AllowUserToDeleteRows = False
        Me.SenderDataGridView.AutoGenerateColumns = False
        Me.SenderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SenderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.SenderDataGridView.DataSource = Me.SenderBindingSource
        Me.SenderDataGridView.Location = New System.Drawing.Point(816, 54)
        Me.SenderDataGridView.Name = "SenderDataGridView"
        Me.SenderDataGridView.ReadOnly = True
        Me.SenderDataGridView.RowTemplate.Height = 21
        Me.SenderDataGridView.Size = New System.Drawing.Size(88, 47)
        Me.SenderDataGridView.TabIndex = 20
        Me.SenderDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "送り主ID"
        Me.DataGridViewTextBoxColumn32.HeaderText = "送り主ID"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "送り主"
        Me.DataGridViewTextBoxColumn33.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn34.HeaderText = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "送り主連名"
        Me.DataGridViewTextBoxColumn35.HeaderText = "送り主連名"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn36.HeaderText = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "送り主住所1"
        Me.DataGridViewTextBoxColumn37.HeaderText = "送り主住所1"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "送り主住所2"
        Me.DataGridViewTextBoxColumn38.HeaderText = "送り主住所2"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "送り主電話番号"
        Me.DataGridViewTextBoxColumn39.HeaderText = "送り主電話番号"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn40.HeaderText = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "お届け先ID"
        Me.DataGridViewTextBoxColumn41.HeaderText = "お届け先ID"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "お届け先"
        Me.DataGridViewTextBoxColumn42.HeaderText = "お届け先"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn43.HeaderText = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "お届け先連名"
        Me.DataGridViewTextBoxColumn44.HeaderText = "お届け先連名"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn45.HeaderText = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "お届け先住所1"
        Me.DataGridViewTextBoxColumn46.HeaderText = "お届け先住所1"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "お届け先住所2"
        Me.DataGridViewTextBoxColumn47.HeaderText = "お届け先住所2"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn48.HeaderText = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn49.HeaderText = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'SenderBindingSource
        '
        Me.SenderBindingSource.DataMember = "Sender"
        Me.SenderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'SenderOnlyDataGridView
        '
        Me.SenderOnlyDataGridView.AllowUserToAddRows = False
        Me.SenderOnlyDataGridView.AllowUserToDeleteRows = False
        Me.SenderOnlyDataGridView.AutoGenerateColumns = False
        Me.SenderOnlyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SenderOnlyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.SenderOnlyDataGridView.DataSource = Me.SenderOnlyBindingSource
        Me.SenderOnlyDataGridView.Location = New System.Drawing.Point(824, 15)
        Me.SenderOnlyDataGridView.Name = "SenderOnlyDataGridView"
        Me.SenderOnlyDataGridView.ReadOnly = True
        Me.SenderOnlyDataGridView.RowTemplate.Height = 21
        Me.SenderOnlyDataGridView.Size = New System.Drawing.Size(80, 62)
        Me.SenderOnlyDataGridView.TabIndex = 20
        Me.SenderOnlyDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "送り主ID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "送り主ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "送り主"
        Me.DataGridViewTextBoxColumn29.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn30.HeaderText = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "送り主電話番号"
        Me.DataGridViewTextBoxColumn31.HeaderText = "送り主電話番号"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'SenderOnlyBindingSource
        '
        Me.SenderOnlyBindingSource.DataMember = "SenderOnly"
        Me.SenderOnlyBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ItemCategoryDataGridView
        '
        Me.ItemCategoryDataGridView.AllowUserToAddRows = False
        Me.ItemCategoryDataGridView.AllowUserToDeleteRows = False
        Me.ItemCategoryDataGridView.AutoGenerateColumns = False
        Me.ItemCategoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemCategoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27})
        Me.ItemCategoryDataGridView.DataSource = Me.ItemCategoryBindingSource
        Me.ItemCategoryDataGridView.Location = New System.Drawing.Point(806, 29)
        Me.ItemCategoryDataGridView.Name = "ItemCategoryDataGridView"
        Me.ItemCategoryDataGridView.ReadOnly = True
        Me.ItemCategoryDataGridView.RowTemplate.Height = 21
        Me.ItemCategoryDataGridView.Size = New System.Drawing.Size(79, 48)
        Me.ItemCategoryDataGridView.TabIndex = 20
        Me.ItemCategoryDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "カテゴリ名"
        Me.DataGridViewTextBoxColumn27.HeaderText = "カテゴリ名"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'ItemCategoryBindingSource
        '
        Me.ItemCategoryBindingSource.DataMember = "ItemCategory"
        Me.ItemCategoryBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'orderdeletebtn
        '
        Me.orderdeletebtn.Location = New System.Drawing.Point(910, 57)
        Me.orderdeletebtn.Name = "orderdeletebtn"
        Me.orderdeletebtn.Size = New System.Drawing.Size(157, 38)
        Me.orderdeletebtn.TabIndex = 20
        Me.orderdeletebtn.Text = "削除する"
        Me.orderdeletebtn.UseVisualStyleBackColor = True
        '
        'suborderDataGridView
        '
        Me.suborderDataGridView.AllowUserToAddRows = False
        Me.suborderDataGridView.AllowUserToDeleteRows = False
        Me.suborderDataGridView.AllowUserToResizeColumns = False
        Me.suborderDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle24 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle24.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suborderDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.suborderDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.suborderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.suborderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.日付, Me.送り主ID, Me.送り主, Me.お届け先ID, Me.お届け先, Me.商品カテゴリ, Me.商品ID, Me.商品名, Me.数量, Me.合計金額})
        Me.suborderDataGridView.Location = New System.Drawing.Point(374, 107)
        Me.suborderDataGridView.MultiSelect = False
        Me.suborderDataGridView.Name = "suborderDataGridView"
        Me.suborderDataGridView.ReadOnly = True
        Me.suborderDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.suborderDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.suborderDataGridView.RowTemplate.Height = 21
        Me.suborderDataGridView.Size = New System.Drawing.Size(713, 318)
        Me.suborderDataGridView.TabIndex = 14
        '
        '日付
        '
        Me.日付.HeaderText = "日付"
        Me.日付.Name = "日付"
        Me.日付.ReadOnly = True
        Me.日付.Visible = False
        '
        '送り主ID
        '
        Me.送り主ID.HeaderText = "送り主ID"
        Me.送り主ID.Name = "送り主ID"
        Me.送り主ID.ReadOnly = True
        Me.送り主ID.Visible = False
        '
        '送り主
        '
        Me.送り主.HeaderText = "送り主"
        Me.送り主.Name = "送り主"
        Me.送り主.ReadOnly = True
        Me.送り主.Visible = False
        '
        'お届け先ID
        '
        Me.お届け先ID.HeaderText = "お届け先ID"
        Me.お届け先ID.Name = "お届け先ID"
        Me.お届け先ID.ReadOnly = True
        Me.お届け先ID.Visible = False
        '
        'お届け先
        '
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.お届け先.DefaultCellStyle = DataGridViewCellStyle4
        Me.お届け先.HeaderText = "お届け先"
        Me.お届け先.Name = "お届け先"
        Me.お届け先.ReadOnly = True
        Me.お届け先.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.お届け先.Width = 197
        '
        '商品カテゴリ
        '
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.商品カテゴリ.DefaultCellStyle = DataGridViewCellStyle5
        Me.商品カテゴリ.HeaderText = "商品カテゴリ"
        Me.商品カテゴリ.Name = "商品カテゴリ"
        Me.商品カテゴリ.ReadOnly = True
        Me.商品カテゴリ.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.商品カテゴリ.Width = 110
        '
        '商品ID
        '
        Me.商品ID.HeaderText = "商品ID"
        Me.商品ID.Name = "商品ID"
        Me.商品ID.ReadOnly = True
        Me.商品ID.Visible = False
        '
        '商品名
        '
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.商品名.DefaultCellStyle = DataGridViewCellStyle6
        Me.商品名.HeaderText = "商品名"
        Me.商品名.Name = "商品名"
        Me.商品名.ReadOnly = True
        Me.商品名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.商品名.Width = 200
        '
        '数量
        '
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.数量.DefaultCellStyle = DataGridViewCellStyle7
        Me.数量.HeaderText = "数量"
        Me.数量.Name = "数量"
        Me.数量.ReadOnly = True
        Me.数量.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.数量.Width = 60
        '
        '合計金額
        '
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle8.Format = "C0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.合計金額.DefaultCellStyle = DataGridViewCellStyle8
        Me.合計金額.HeaderText = "合計金額"
        Me.合計金額.Name = "合計金額"
        Me.合計金額.ReadOnly = True
        Me.合計金額.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.合計金額.Width = 85
        '
        'ordergroup
        '
        Me.ordergroup.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ordergroup.Controls.Add(Me.itembox)
        Me.ordergroup.Controls.Add(Me.Label12)
        Me.ordergroup.Controls.Add(Me.Label11)
        Me.ordergroup.Controls.Add(Me.clearbtn)
        Me.ordergroup.Controls.Add(Me.addbtn)
        Me.ordergroup.Controls.Add(Me.pricebox)
        Me.ordergroup.Controls.Add(Me.ordernum)
        Me.ordergroup.Controls.Add(Me.Label13)
        Me.ordergroup.Controls.Add(Me.Label14)
        Me.ordergroup.Controls.Add(Me.itemcategorybox)
        Me.ordergroup.Controls.Add(Me.Label10)
        Me.ordergroup.Controls.Add(Me.destbox)
        Me.ordergroup.Controls.Add(Me.Label5)
        Me.ordergroup.Location = New System.Drawing.Point(12, 190)
        Me.ordergroup.Name = "ordergroup"
        Me.ordergroup.Size = New System.Drawing.Size(356, 235)
        Me.ordergroup.TabIndex = 13
        Me.ordergroup.TabStop = False
        Me.ordergroup.Text = "注文設定"
        '
        'itembox
        '
        Me.itembox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.itembox.FormattingEnabled = True
        Me.itembox.Location = New System.Drawing.Point(105, 81)
        Me.itembox.Name = "itembox"
        Me.itembox.Size = New System.Drawing.Size(243, 21)
        Me.itembox.TabIndex = 16
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(39, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 15)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "商品名："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(196, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 15)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "円"
        '
        'clearbtn
        '
        Me.clearbtn.Location = New System.Drawing.Point(181, 178)
        Me.clearbtn.Name = "clearbtn"
        Me.clearbtn.Size = New System.Drawing.Size(80, 32)
        Me.clearbtn.TabIndex = 13
        Me.clearbtn.Text = "クリア"
        Me.clearbtn.UseVisualStyleBackColor = True
        '
        'addbtn
        '
        Me.addbtn.Location = New System.Drawing.Point(80, 178)
        Me.addbtn.Name = "addbtn"
        Me.addbtn.Size = New System.Drawing.Size(80, 32)
        Me.addbtn.TabIndex = 12
        Me.addbtn.Text = "追加する"
        Me.addbtn.UseVisualStyleBackColor = True
        '
        'pricebox
        '
        Me.pricebox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pricebox.Location = New System.Drawing.Point(105, 134)
        Me.pricebox.Name = "pricebox"
        Me.pricebox.Size = New System.Drawing.Size(91, 20)
        Me.pricebox.TabIndex = 11
        Me.pricebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ordernum
        '
        Me.ordernum.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ordernum.Location = New System.Drawing.Point(105, 108)
        Me.ordernum.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ordernum.Name = "ordernum"
        Me.ordernum.Size = New System.Drawing.Size(70, 20)
        Me.ordernum.TabIndex = 10
        Me.ordernum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(24, 135)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 15)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "合計金額："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(54, 108)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 15)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "数量："
        '
        'itemcategorybox
        '
        Me.itemcategorybox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.itemcategorybox.FormattingEnabled = True
        Me.itemcategorybox.Location = New System.Drawing.Point(105, 54)
        Me.itemcategorybox.Name = "itemcategorybox"
        Me.itemcategorybox.Size = New System.Drawing.Size(197, 21)
        Me.itemcategorybox.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "商品カテゴリ："
        '
        'destbox
        '
        Me.destbox.DropDownWidth = 450
        Me.destbox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.destbox.FormattingEnabled = True
        Me.destbox.Location = New System.Drawing.Point(105, 27)
        Me.destbox.Name = "destbox"
        Me.destbox.Size = New System.Drawing.Size(243, 21)
        Me.destbox.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "お届け先："
        '
        'ordersubmitbtn
        '
        Me.ordersubmitbtn.Location = New System.Drawing.Point(910, 15)
        Me.ordersubmitbtn.Name = "ordersubmitbtn"
        Me.ordersubmitbtn.Size = New System.Drawing.Size(157, 38)
        Me.ordersubmitbtn.TabIndex = 2
        Me.ordersubmitbtn.Text = "注文する"
        Me.ordersubmitbtn.UseVisualStyleBackColor = True
        '
        'telesearchgroup
        '
        Me.telesearchgroup.BackColor = System.Drawing.Color.LightSteelBlue
        Me.telesearchgroup.Controls.Add(Me.phonesearchbtn)
        Me.telesearchgroup.Controls.Add(Me.Label17)
        Me.telesearchgroup.Controls.Add(Me.Label1)
        Me.telesearchgroup.Controls.Add(Me.phonebox3)
        Me.telesearchgroup.Controls.Add(Me.phonebox2)
        Me.telesearchgroup.Controls.Add(Me.Label8)
        Me.telesearchgroup.Controls.Add(Me.phonebox1)
        Me.telesearchgroup.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.telesearchgroup.Location = New System.Drawing.Point(12, 15)
        Me.telesearchgroup.Name = "telesearchgroup"
        Me.telesearchgroup.Size = New System.Drawing.Size(356, 86)
        Me.telesearchgroup.TabIndex = 11
        Me.telesearchgroup.TabStop = False
        Me.telesearchgroup.Text = "送り主検索"
        '
        'phonesearchbtn
        '
        Me.phonesearchbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.phonesearchbtn.Location = New System.Drawing.Point(232, 43)
        Me.phonesearchbtn.Name = "phonesearchbtn"
        Me.phonesearchbtn.Size = New System.Drawing.Size(59, 25)
        Me.phonesearchbtn.TabIndex = 39
        Me.phonesearchbtn.Text = "検索"
        Me.phonesearchbtn.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(127, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "－"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(60, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "－"
        '
        'phonebox3
        '
        Me.phonebox3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.phonebox3.Location = New System.Drawing.Point(147, 46)
        Me.phonebox3.Name = "phonebox3"
        Me.phonebox3.Size = New System.Drawing.Size(68, 20)
        Me.phonebox3.TabIndex = 35
        '
        'phonebox2
        '
        Me.phonebox2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.phonebox2.Location = New System.Drawing.Point(80, 46)
        Me.phonebox2.Name = "phonebox2"
        Me.phonebox2.Size = New System.Drawing.Size(47, 20)
        Me.phonebox2.TabIndex = 34
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("HGSｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(215, 13)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "送り主の電話番号を記入して下さい"
        '
        'phonebox1
        '
        Me.phonebox1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.phonebox1.Location = New System.Drawing.Point(12, 46)
        Me.phonebox1.Name = "phonebox1"
        Me.phonebox1.Size = New System.Drawing.Size(47, 20)
        Me.phonebox1.TabIndex = 33
        '
        'sendergroup
        '
        Me.sendergroup.BackColor = System.Drawing.Color.Khaki
        Me.sendergroup.Controls.Add(Me.senderbox)
        Me.sendergroup.Controls.Add(Me.Label9)
        Me.sendergroup.Controls.Add(Me.settingbtn)
        Me.sendergroup.Controls.Add(Me.Label2)
        Me.sendergroup.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sendergroup.Location = New System.Drawing.Point(12, 107)
        Me.sendergroup.Name = "sendergroup"
        Me.sendergroup.Size = New System.Drawing.Size(356, 74)
        Me.sendergroup.TabIndex = 12
        Me.sendergroup.TabStop = False
        Me.sendergroup.Text = "送り主設定"
        '
        'senderbox
        '
        Me.senderbox.DropDownWidth = 430
        Me.senderbox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.senderbox.FormattingEnabled = True
        Me.senderbox.IntegralHeight = False
        Me.senderbox.ItemHeight = 13
        Me.senderbox.Location = New System.Drawing.Point(63, 35)
        Me.senderbox.Name = "senderbox"
        Me.senderbox.Size = New System.Drawing.Size(226, 21)
        Me.senderbox.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("HG明朝E", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(-57, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "*"
        '
        'settingbtn
        '
        Me.settingbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.settingbtn.Location = New System.Drawing.Point(298, 34)
        Me.settingbtn.Name = "settingbtn"
        Me.settingbtn.Size = New System.Drawing.Size(50, 24)
        Me.settingbtn.TabIndex = 19
        Me.settingbtn.Text = "設定"
        Me.settingbtn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "送り主："
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.MainOrderDataGridView)
        Me.TabPage2.Controls.Add(Me.displayallbtn)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1093, 431)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "注文一覧"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'MainOrderDataGridView
        '
        Me.MainOrderDataGridView.AllowUserToAddRows = False
        Me.MainOrderDataGridView.AllowUserToDeleteRows = False
        Me.MainOrderDataGridView.AllowUserToResizeColumns = False
        Me.MainOrderDataGridView.AllowUserToResizeRows = False
        Me.MainOrderDataGridView.AutoGenerateColumns = False
        MainOrderDataGridViewCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        MainOrderDataGridViewCellStyle.BackColor = System.Drawing.SystemColors.Control
        MainOrderDataGridViewCellStyle.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        MainOrderDataGridViewCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        MainOrderDataGridViewCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        MainOrderDataGridViewCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        MainOrderDataGridViewCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MainOrderDataGridView.ColumnHeadersDefaultCellStyle = MainOrderDataGridViewCellStyle
        Me.MainOrderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.MainOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.MainOrderDataGridView.DataSource = Me.MainOrderBindingSource
        Me.MainOrderDataGridView.Location = New System.Drawing.Point(3, 129)
        Me.MainOrderDataGridView.MultiSelect = False
        Me.MainOrderDataGridView.Name = "MainOrderDataGridView"
        Me.MainOrderDataGridView.ReadOnly = True
        Me.MainOrderDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.MainOrderDataGridView.RowTemplate.Height = 30
        Me.MainOrderDataGridView.RowTemplate.ReadOnly = True
        Me.MainOrderDataGridView.Size = New System.Drawing.Size(1084, 296)
        Me.MainOrderDataGridView.TabIndex = 15
        '
        'MainOrderBindingSource
        '
        Me.MainOrderBindingSource.DataMember = "MainOrder"
        Me.MainOrderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'displayallbtn
        '
        Me.displayallbtn.Location = New System.Drawing.Point(957, 94)
        Me.displayallbtn.Name = "displayallbtn"
        Me.displayallbtn.Size = New System.Drawing.Size(112, 29)
        Me.displayallbtn.TabIndex = 15
        Me.displayallbtn.Text = "すべて表示"
        Me.displayallbtn.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox4.Controls.Add(Me.editbtn)
        Me.GroupBox4.Controls.Add(Me.deletebtn)
        Me.GroupBox4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(15, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(191, 72)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "注文編集・削除"
        '
        'editbtn
        '
        Me.editbtn.Location = New System.Drawing.Point(22, 28)
        Me.editbtn.Name = "editbtn"
        Me.editbtn.Size = New System.Drawing.Size(71, 30)
        Me.editbtn.TabIndex = 16
        Me.editbtn.Text = "編集"
        Me.editbtn.UseVisualStyleBackColor = True
        '
        'deletebtn
        '
        Me.deletebtn.Location = New System.Drawing.Point(101, 28)
        Me.deletebtn.Name = "deletebtn"
        Me.deletebtn.Size = New System.Drawing.Size(71, 30)
        Me.deletebtn.TabIndex = 1
        Me.deletebtn.Text = "削除"
        Me.deletebtn.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.lastdatebox)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.startdatebox)
        Me.GroupBox3.Controls.Add(Me.categorysearchbtn)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.sendersearchbox)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(221, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(855, 72)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "注文抽出"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(424, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "送り主名："
        '
        'lastdatebox
        '
        Me.lastdatebox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lastdatebox.Location = New System.Drawing.Point(278, 43)
        Me.lastdatebox.Name = "lastdatebox"
        Me.lastdatebox.Size = New System.Drawing.Size(118, 20)
        Me.lastdatebox.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(226, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "終了日："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "開始日："
        '
        'startdatebox
        '
        Me.startdatebox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.startdatebox.Location = New System.Drawing.Point(89, 45)
        Me.startdatebox.Name = "startdatebox"
        Me.startdatebox.Size = New System.Drawing.Size(121, 20)
        Me.startdatebox.TabIndex = 8
        '
        'categorysearchbtn
        '
        Me.categorysearchbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.categorysearchbtn.Location = New System.Drawing.Point(770, 39)
        Me.categorysearchbtn.Name = "categorysearchbtn"
        Me.categorysearchbtn.Size = New System.Drawing.Size(78, 24)
        Me.categorysearchbtn.TabIndex = 7
        Me.categorysearchbtn.Text = "検索する"
        Me.categorysearchbtn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(408, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "送り主"
        '
        'sendersearchbox
        '
        Me.sendersearchbox.DropDownWidth = 400
        Me.sendersearchbox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sendersearchbox.FormattingEnabled = True
        Me.sendersearchbox.Location = New System.Drawing.Point(485, 41)
        Me.sendersearchbox.Name = "sendersearchbox"
        Me.sendersearchbox.Size = New System.Drawing.Size(279, 21)
        Me.sendersearchbox.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "注文日"
        '
        'MainOrderTableAdapter
        '
        Me.MainOrderTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomerTableAdapter = Nothing
        Me.TableAdapterManager.ExpenseTableAdapter = Nothing
        Me.TableAdapterManager.ItemCategoryTableAdapter = Me.ItemCategoryTableAdapter
        Me.TableAdapterManager.ItemTableAdapter = Me.ItemTableAdapter
        Me.TableAdapterManager.MainOrderTableAdapter = Me.MainOrderTableAdapter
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
        'SenderOnlyTableAdapter
        '
        Me.SenderOnlyTableAdapter.ClearBeforeFill = True
        '
        'SenderTableAdapter
        '
        Me.SenderTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "注文ID"
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn1.HeaderText = "注文ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 56
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "日付"
        DataGridViewCellStyle43 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle43.Format = "M"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn2.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "送り主ID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "送り主ID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "送り主"
        DataGridViewCellStyle44 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn4.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn5.HeaderText = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "送り主連名"
        Me.DataGridViewTextBoxColumn6.HeaderText = "送り主連名"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn7.HeaderText = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "送り主住所1"
        Me.DataGridViewTextBoxColumn8.HeaderText = "送り主住所1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "送り主住所2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "送り主住所2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "送り主電話番号"
        Me.DataGridViewTextBoxColumn10.HeaderText = "送り主電話番号"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn11.HeaderText = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "お届け先ID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "お届け先ID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "お届け先"
        DataGridViewCellStyle45 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn13.HeaderText = "お届け先"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 150
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn14.HeaderText = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "お届け先連名"
        Me.DataGridViewTextBoxColumn15.HeaderText = "お届け先連名"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn16.HeaderText = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "お届け先住所1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "お届け先住所1"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "お届け先住所2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "お届け先住所2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn19.HeaderText = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn20.HeaderText = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "商品名"
        DataGridViewCellStyle46 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle46
        Me.DataGridViewTextBoxColumn21.HeaderText = "商品名"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn21.Width = 185
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "商品カテゴリ"
        DataGridViewCellStyle47 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn22.HeaderText = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 140
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "数量"
        DataGridViewCellStyle48 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewTextBoxColumn23.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Width = 40
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "小計"
        DataGridViewCellStyle49 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle49.Format = "C0"
        DataGridViewCellStyle49.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle49
        Me.DataGridViewTextBoxColumn24.HeaderText = "小計"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn24.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "消費税"
        DataGridViewCellStyle50 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle50.Format = "C0"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridViewTextBoxColumn25.HeaderText = "消費税"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Width = 60
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "合計"
        DataGridViewCellStyle51 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle51.Format = "C0"
        DataGridViewCellStyle51.NullValue = Nothing
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle51
        Me.DataGridViewTextBoxColumn26.HeaderText = "合計"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(1122, 497)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Order"
        Me.Text = "注文管理"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ItemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderOnlyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderOnlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemCategoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.suborderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ordergroup.ResumeLayout(False)
        Me.ordergroup.PerformLayout()
        CType(Me.ordernum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.telesearchgroup.ResumeLayout(False)
        Me.telesearchgroup.PerformLayout()
        Me.sendergroup.ResumeLayout(False)
        Me.sendergroup.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.MainOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
