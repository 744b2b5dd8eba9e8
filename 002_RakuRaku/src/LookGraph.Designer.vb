<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LookGraph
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
        Me.graphLabelBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.thirdbox = New System.Windows.Forms.TextBox()
        Me.halfbox = New System.Windows.Forms.TextBox()
        Me.sevenbox = New System.Windows.Forms.TextBox()
        Me.maxbox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GraphBox = New System.Windows.Forms.PictureBox()
        Me.selectdatagroup = New System.Windows.Forms.GroupBox()
        Me.submitbtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.displaybox = New System.Windows.Forms.ComboBox()
        Me.yearbox = New System.Windows.Forms.ComboBox()
        Me.TempOrderDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet()
        Me.noname = New System.Windows.Forms.Label()
        Me.expenseLabel = New System.Windows.Forms.Label()
        Me.salesLabel = New System.Windows.Forms.Label()
        Me.profit = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MainOrderDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempExpenseDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TempExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TempOrderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempOrderTableAdapter()
        Me.TableAdapterManager = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager()
        Me.ExpenseTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.ExpenseTableAdapter()
        Me.MainOrderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.MainOrderTableAdapter()
        Me.TempExpenseTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempExpenseTableAdapter()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        CType(Me.GraphBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.selectdatagroup.SuspendLayout()
        CType(Me.TempOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainOrderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempExpenseDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'graphLabelBox
        '
        Me.graphLabelBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.graphLabelBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.graphLabelBox.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.graphLabelBox.Location = New System.Drawing.Point(216, 107)
        Me.graphLabelBox.Name = "graphLabelBox"
        Me.graphLabelBox.ReadOnly = True
        Me.graphLabelBox.Size = New System.Drawing.Size(600, 21)
        Me.graphLabelBox.TabIndex = 42
        Me.graphLabelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(186, 630)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 21)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "0"
        '
        'thirdbox
        '
        Me.thirdbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.thirdbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.thirdbox.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.thirdbox.Location = New System.Drawing.Point(26, 502)
        Me.thirdbox.Name = "thirdbox"
        Me.thirdbox.ReadOnly = True
        Me.thirdbox.Size = New System.Drawing.Size(177, 21)
        Me.thirdbox.TabIndex = 40
        Me.thirdbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'halfbox
        '
        Me.halfbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.halfbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.halfbox.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.halfbox.Location = New System.Drawing.Point(26, 377)
        Me.halfbox.Name = "halfbox"
        Me.halfbox.ReadOnly = True
        Me.halfbox.Size = New System.Drawing.Size(177, 21)
        Me.halfbox.TabIndex = 39
        Me.halfbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'sevenbox
        '
        Me.sevenbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.sevenbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sevenbox.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sevenbox.Location = New System.Drawing.Point(26, 251)
        Me.sevenbox.Name = "sevenbox"
        Me.sevenbox.ReadOnly = True
        Me.sevenbox.Size = New System.Drawing.Size(177, 21)
        Me.sevenbox.TabIndex = 38
        Me.sevenbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'maxbox
        '
        Me.maxbox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.maxbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.maxbox.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.maxbox.Location = New System.Drawing.Point(26, 136)
        Me.maxbox.Name = "maxbox"
        Me.maxbox.ReadOnly = True
        Me.maxbox.Size = New System.Drawing.Size(177, 21)
        Me.maxbox.TabIndex = 37
        Me.maxbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(761, 654)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 19)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "12月"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(709, 654)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 19)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "11月"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(658, 654)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 19)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "10月"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(615, 654)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 19)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "9月"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(565, 654)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 19)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "8月"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(515, 654)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 19)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "7月"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(466, 654)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 19)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "6月"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(415, 654)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 19)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "5月"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(364, 654)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 19)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "4月"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(315, 654)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 19)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "3月"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(265, 654)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 19)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "2月"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＤＦＧ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(212, 654)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 19)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "1月"
        '
        'GraphBox
        '
        Me.GraphBox.BackColor = System.Drawing.SystemColors.HighlightText
        Me.GraphBox.Location = New System.Drawing.Point(216, 145)
        Me.GraphBox.Name = "GraphBox"
        Me.GraphBox.Size = New System.Drawing.Size(600, 500)
        Me.GraphBox.TabIndex = 24
        Me.GraphBox.TabStop = False
        '
        'selectdatagroup
        '
        Me.selectdatagroup.BackColor = System.Drawing.Color.Khaki
        Me.selectdatagroup.Controls.Add(Me.submitbtn)
        Me.selectdatagroup.Controls.Add(Me.Label3)
        Me.selectdatagroup.Controls.Add(Me.Label2)
        Me.selectdatagroup.Controls.Add(Me.displaybox)
        Me.selectdatagroup.Controls.Add(Me.yearbox)
        Me.selectdatagroup.Controls.Add(Me.TempOrderDataGridView)
        Me.selectdatagroup.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selectdatagroup.Location = New System.Drawing.Point(283, 16)
        Me.selectdatagroup.Name = "selectdatagroup"
        Me.selectdatagroup.Size = New System.Drawing.Size(538, 69)
        Me.selectdatagroup.TabIndex = 43
        Me.selectdatagroup.TabStop = False
        Me.selectdatagroup.Text = "表示したいグラフを設定してください"
        '
        'submitbtn
        '
        Me.submitbtn.Location = New System.Drawing.Point(461, 33)
        Me.submitbtn.Name = "submitbtn"
        Me.submitbtn.Size = New System.Drawing.Size(57, 23)
        Me.submitbtn.TabIndex = 4
        Me.submitbtn.Text = "決定"
        Me.submitbtn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(213, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "種類："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "年度："
        '
        'displaybox
        '
        Me.displaybox.FormattingEnabled = True
        Me.displaybox.Location = New System.Drawing.Point(259, 35)
        Me.displaybox.Name = "displaybox"
        Me.displaybox.Size = New System.Drawing.Size(196, 21)
        Me.displaybox.TabIndex = 1
        '
        'yearbox
        '
        Me.yearbox.FormattingEnabled = True
        Me.yearbox.Location = New System.Drawing.Point(59, 35)
        Me.yearbox.Name = "yearbox"
        Me.yearbox.Size = New System.Drawing.Size(121, 21)
        Me.yearbox.TabIndex = 0
        '
        'TempOrderDataGridView
        '
        Me.TempOrderDataGridView.AllowUserToAddRows = False
        Me.TempOrderDataGridView.AllowUserToDeleteRows = False
        Me.TempOrderDataGridView.AutoGenerateColumns = False
        Me.TempOrderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TempOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn28})
        Me.TempOrderDataGridView.DataSource = Me.TempOrderBindingSource
        Me.TempOrderDataGridView.Location = New System.Drawing.Point(95, -13)
        Me.TempOrderDataGridView.Name = "TempOrderDataGridView"
        Me.TempOrderDataGridView.ReadOnly = True
        Me.TempOrderDataGridView.RowTemplate.Height = 21
        Me.TempOrderDataGridView.Size = New System.Drawing.Size(112, 69)
        Me.TempOrderDataGridView.TabIndex = 50
        Me.TempOrderDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn2.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn26.HeaderText = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "小計"
        Me.DataGridViewTextBoxColumn28.HeaderText = "小計"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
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
        'noname
        '
        Me.noname.AutoSize = True
        Me.noname.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.noname.Location = New System.Drawing.Point(92, 64)
        Me.noname.Name = "noname"
        Me.noname.Size = New System.Drawing.Size(0, 21)
        Me.noname.TabIndex = 44
        '
        'expenseLabel
        '
        Me.expenseLabel.AutoSize = True
        Me.expenseLabel.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.expenseLabel.Location = New System.Drawing.Point(106, 56)
        Me.expenseLabel.Name = "expenseLabel"
        Me.expenseLabel.Size = New System.Drawing.Size(0, 21)
        Me.expenseLabel.TabIndex = 45
        '
        'salesLabel
        '
        Me.salesLabel.AutoSize = True
        Me.salesLabel.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.salesLabel.Location = New System.Drawing.Point(106, 27)
        Me.salesLabel.Name = "salesLabel"
        Me.salesLabel.Size = New System.Drawing.Size(0, 21)
        Me.salesLabel.TabIndex = 46
        '
        'profit
        '
        Me.profit.AutoSize = True
        Me.profit.BackColor = System.Drawing.Color.Transparent
        Me.profit.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.profit.Location = New System.Drawing.Point(107, 88)
        Me.profit.Name = "profit"
        Me.profit.Size = New System.Drawing.Size(0, 21)
        Me.profit.TabIndex = 47
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(64, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 22)
        Me.PictureBox2.TabIndex = 49
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(64, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(36, 22)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'MainOrderDataGridView
        '
        Me.MainOrderDataGridView.AllowUserToAddRows = False
        Me.MainOrderDataGridView.AllowUserToDeleteRows = False
        Me.MainOrderDataGridView.AutoGenerateColumns = False
        Me.MainOrderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainOrderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn54})
        Me.MainOrderDataGridView.DataSource = Me.MainOrderBindingSource
        Me.MainOrderDataGridView.Location = New System.Drawing.Point(393, 78)
        Me.MainOrderDataGridView.Name = "MainOrderDataGridView"
        Me.MainOrderDataGridView.ReadOnly = True
        Me.MainOrderDataGridView.RowTemplate.Height = 21
        Me.MainOrderDataGridView.Size = New System.Drawing.Size(112, 61)
        Me.MainOrderDataGridView.TabIndex = 5
        Me.MainOrderDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn32.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn52.HeaderText = "商品カテゴリ"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "小計"
        Me.DataGridViewTextBoxColumn54.HeaderText = "小計"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'MainOrderBindingSource
        '
        Me.MainOrderBindingSource.DataMember = "MainOrder"
        Me.MainOrderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'ExpenseDataGridView
        '
        Me.ExpenseDataGridView.AllowUserToAddRows = False
        Me.ExpenseDataGridView.AllowUserToDeleteRows = False
        Me.ExpenseDataGridView.AutoGenerateColumns = False
        Me.ExpenseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExpenseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4})
        Me.ExpenseDataGridView.DataSource = Me.ExpenseBindingSource
        Me.ExpenseDataGridView.Location = New System.Drawing.Point(12, 278)
        Me.ExpenseDataGridView.Name = "ExpenseDataGridView"
        Me.ExpenseDataGridView.ReadOnly = True
        Me.ExpenseDataGridView.RowTemplate.Height = 21
        Me.ExpenseDataGridView.Size = New System.Drawing.Size(164, 66)
        Me.ExpenseDataGridView.TabIndex = 50
        Me.ExpenseDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn1.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "支出"
        Me.DataGridViewTextBoxColumn4.HeaderText = "支出"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'ExpenseBindingSource
        '
        Me.ExpenseBindingSource.DataMember = "Expense"
        Me.ExpenseBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'TempExpenseDataGridView
        '
        Me.TempExpenseDataGridView.AllowUserToAddRows = False
        Me.TempExpenseDataGridView.AllowUserToDeleteRows = False
        Me.TempExpenseDataGridView.AutoGenerateColumns = False
        Me.TempExpenseDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TempExpenseDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6})
        Me.TempExpenseDataGridView.DataSource = Me.TempExpenseBindingSource
        Me.TempExpenseDataGridView.Location = New System.Drawing.Point(12, 226)
        Me.TempExpenseDataGridView.Name = "TempExpenseDataGridView"
        Me.TempExpenseDataGridView.ReadOnly = True
        Me.TempExpenseDataGridView.RowTemplate.Height = 21
        Me.TempExpenseDataGridView.Size = New System.Drawing.Size(164, 46)
        Me.TempExpenseDataGridView.TabIndex = 50
        Me.TempExpenseDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "日付"
        Me.DataGridViewTextBoxColumn3.HeaderText = "日付"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "支出"
        Me.DataGridViewTextBoxColumn6.HeaderText = "支出"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TempExpenseBindingSource
        '
        Me.TempExpenseBindingSource.DataMember = "TempExpense"
        Me.TempExpenseBindingSource.DataSource = Me.RakuRakuDataSet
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
        Me.TableAdapterManager.TempExpenseTableAdapter = Me.TempExpenseTableAdapter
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
        'TempExpenseTableAdapter
        '
        Me.TempExpenseTableAdapter.ClearBeforeFill = True
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.BackColor = System.Drawing.Color.Transparent
        Me.L2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L2.Location = New System.Drawing.Point(6, 57)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(0, 19)
        Me.L2.TabIndex = 52
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L1.Location = New System.Drawing.Point(6, 32)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(0, 19)
        Me.L1.TabIndex = 51
        '
        'LookGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(835, 704)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.TempExpenseDataGridView)
        Me.Controls.Add(Me.ExpenseDataGridView)
        Me.Controls.Add(Me.MainOrderDataGridView)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.profit)
        Me.Controls.Add(Me.salesLabel)
        Me.Controls.Add(Me.expenseLabel)
        Me.Controls.Add(Me.noname)
        Me.Controls.Add(Me.selectdatagroup)
        Me.Controls.Add(Me.graphLabelBox)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.thirdbox)
        Me.Controls.Add(Me.halfbox)
        Me.Controls.Add(Me.sevenbox)
        Me.Controls.Add(Me.maxbox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GraphBox)
        Me.Name = "LookGraph"
        Me.Text = "グラフ表示画面"
        CType(Me.GraphBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.selectdatagroup.ResumeLayout(False)
        Me.selectdatagroup.PerformLayout()
        CType(Me.TempOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainOrderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempExpenseDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents graphLabelBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents thirdbox As System.Windows.Forms.TextBox
    Friend WithEvents halfbox As System.Windows.Forms.TextBox
    Friend WithEvents sevenbox As System.Windows.Forms.TextBox
    Friend WithEvents maxbox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GraphBox As System.Windows.Forms.PictureBox
    Friend WithEvents selectdatagroup As System.Windows.Forms.GroupBox
    Friend WithEvents submitbtn As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents displaybox As System.Windows.Forms.ComboBox
    Friend WithEvents yearbox As System.Windows.Forms.ComboBox
    Friend WithEvents noname As System.Windows.Forms.Label
    Friend WithEvents expenseLabel As System.Windows.Forms.Label
    Friend WithEvents salesLabel As System.Windows.Forms.Label
    Friend WithEvents profit As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents TempOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempOrderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempOrderTableAdapter
    Friend WithEvents TableAdapterManager As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TempOrderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MainOrderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.MainOrderTableAdapter
    Friend WithEvents MainOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainOrderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpenseTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.ExpenseTableAdapter
    Friend WithEvents ExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempExpenseTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TempExpenseTableAdapter
    Friend WithEvents ExpenseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TempExpenseDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
End Class
