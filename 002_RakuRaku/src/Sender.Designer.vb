<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sender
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.namebox = New System.Windows.Forms.TextBox
        Me.numberbox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.all = New System.Windows.Forms.Button
        Me.etc = New System.Windows.Forms.Button
        Me.ワ行 = New System.Windows.Forms.Button
        Me.ラ行 = New System.Windows.Forms.Button
        Me.ヤ行 = New System.Windows.Forms.Button
        Me.マ行 = New System.Windows.Forms.Button
        Me.ハ行 = New System.Windows.Forms.Button
        Me.ナ行 = New System.Windows.Forms.Button
        Me.タ行 = New System.Windows.Forms.Button
        Me.サ行 = New System.Windows.Forms.Button
        Me.カ行 = New System.Windows.Forms.Button
        Me.ア行 = New System.Windows.Forms.Button
        Me.CustomerDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet
        Me.SenderDataGridView = New System.Windows.Forms.DataGridView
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
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SenderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.deletebtn = New System.Windows.Forms.Button
        Me.addbtn = New System.Windows.Forms.Button
        Me.CustomerTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.CustomerTableAdapter
        Me.TableAdapterManager = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
        Me.SenderOnlyTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderOnlyTableAdapter
        Me.SenderTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderTableAdapter
        Me.SenderOnlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SenderOnlyDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2.SuspendLayout()
        CType(Me.CustomerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderOnlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SenderOnlyDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'namebox
        '
        Me.namebox.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.namebox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.namebox.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 20.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.namebox.ForeColor = System.Drawing.Color.Black
        Me.namebox.Location = New System.Drawing.Point(21, 23)
        Me.namebox.Name = "namebox"
        Me.namebox.ReadOnly = True
        Me.namebox.Size = New System.Drawing.Size(732, 27)
        Me.namebox.TabIndex = 180
        '
        'numberbox
        '
        Me.numberbox.BackColor = System.Drawing.Color.Black
        Me.numberbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.numberbox.Enabled = False
        Me.numberbox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numberbox.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.numberbox.Location = New System.Drawing.Point(608, 199)
        Me.numberbox.Name = "numberbox"
        Me.numberbox.Size = New System.Drawing.Size(60, 16)
        Me.numberbox.TabIndex = 179
        Me.numberbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(667, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 15)
        Me.Label5.TabIndex = 178
        Me.Label5.Text = "件です"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(485, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 15)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "お届け先は全部で"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(325, 15)
        Me.Label3.TabIndex = 176
        Me.Label3.Text = " 追加する顧客を選択し『追加』をクリックして下さい"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 19)
        Me.Label2.TabIndex = 175
        Me.Label2.Text = "のお届け先を設定します"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Tan
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.all)
        Me.GroupBox2.Controls.Add(Me.etc)
        Me.GroupBox2.Controls.Add(Me.ワ行)
        Me.GroupBox2.Controls.Add(Me.ラ行)
        Me.GroupBox2.Controls.Add(Me.ヤ行)
        Me.GroupBox2.Controls.Add(Me.マ行)
        Me.GroupBox2.Controls.Add(Me.ハ行)
        Me.GroupBox2.Controls.Add(Me.ナ行)
        Me.GroupBox2.Controls.Add(Me.タ行)
        Me.GroupBox2.Controls.Add(Me.サ行)
        Me.GroupBox2.Controls.Add(Me.カ行)
        Me.GroupBox2.Controls.Add(Me.ア行)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("ＤＦ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(11, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(742, 87)
        Me.GroupBox2.TabIndex = 174
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "フリガナ別表示"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 13)
        Me.Label1.TabIndex = 158
        Me.Label1.Text = "※顧客リストのみフリガナ検索できます"
        '
        'all
        '
        Me.all.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.all.Location = New System.Drawing.Point(665, 48)
        Me.all.Name = "all"
        Me.all.Size = New System.Drawing.Size(74, 29)
        Me.all.TabIndex = 88
        Me.all.Text = "すべて"
        Me.all.UseVisualStyleBackColor = True
        '
        'etc
        '
        Me.etc.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.etc.Location = New System.Drawing.Point(591, 48)
        Me.etc.Name = "etc"
        Me.etc.Size = New System.Drawing.Size(74, 29)
        Me.etc.TabIndex = 87
        Me.etc.Text = "その他"
        Me.etc.UseVisualStyleBackColor = True
        '
        'ワ行
        '
        Me.ワ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ワ行.Location = New System.Drawing.Point(534, 48)
        Me.ワ行.Name = "ワ行"
        Me.ワ行.Size = New System.Drawing.Size(58, 29)
        Me.ワ行.TabIndex = 86
        Me.ワ行.Text = "ワ行"
        Me.ワ行.UseVisualStyleBackColor = True
        '
        'ラ行
        '
        Me.ラ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ラ行.Location = New System.Drawing.Point(475, 48)
        Me.ラ行.Name = "ラ行"
        Me.ラ行.Size = New System.Drawing.Size(58, 29)
        Me.ラ行.TabIndex = 85
        Me.ラ行.Text = "ラ行"
        Me.ラ行.UseVisualStyleBackColor = True
        '
        'ヤ行
        '
        Me.ヤ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ヤ行.Location = New System.Drawing.Point(416, 48)
        Me.ヤ行.Name = "ヤ行"
        Me.ヤ行.Size = New System.Drawing.Size(58, 29)
        Me.ヤ行.TabIndex = 84
        Me.ヤ行.Text = "ヤ行"
        Me.ヤ行.UseVisualStyleBackColor = True
        '
        'マ行
        '
        Me.マ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マ行.Location = New System.Drawing.Point(357, 48)
        Me.マ行.Name = "マ行"
        Me.マ行.Size = New System.Drawing.Size(58, 29)
        Me.マ行.TabIndex = 83
        Me.マ行.Text = "マ行"
        Me.マ行.UseVisualStyleBackColor = True
        '
        'ハ行
        '
        Me.ハ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ハ行.Location = New System.Drawing.Point(298, 48)
        Me.ハ行.Name = "ハ行"
        Me.ハ行.Size = New System.Drawing.Size(58, 29)
        Me.ハ行.TabIndex = 82
        Me.ハ行.Text = "ハ行"
        Me.ハ行.UseVisualStyleBackColor = True
        '
        'ナ行
        '
        Me.ナ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ナ行.Location = New System.Drawing.Point(239, 48)
        Me.ナ行.Name = "ナ行"
        Me.ナ行.Size = New System.Drawing.Size(58, 29)
        Me.ナ行.TabIndex = 81
        Me.ナ行.Text = "ナ行"
        Me.ナ行.UseVisualStyleBackColor = True
        '
        'タ行
        '
        Me.タ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.タ行.Location = New System.Drawing.Point(180, 48)
        Me.タ行.Name = "タ行"
        Me.タ行.Size = New System.Drawing.Size(58, 29)
        Me.タ行.TabIndex = 80
        Me.タ行.Text = "タ行"
        Me.タ行.UseVisualStyleBackColor = True
        '
        'サ行
        '
        Me.サ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.サ行.Location = New System.Drawing.Point(121, 48)
        Me.サ行.Name = "サ行"
        Me.サ行.Size = New System.Drawing.Size(58, 29)
        Me.サ行.TabIndex = 79
        Me.サ行.Text = "サ行"
        Me.サ行.UseVisualStyleBackColor = True
        '
        'カ行
        '
        Me.カ行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.カ行.Location = New System.Drawing.Point(62, 48)
        Me.カ行.Name = "カ行"
        Me.カ行.Size = New System.Drawing.Size(58, 29)
        Me.カ行.TabIndex = 78
        Me.カ行.Text = "カ行"
        Me.カ行.UseVisualStyleBackColor = True
        '
        'ア行
        '
        Me.ア行.Font = New System.Drawing.Font("ＤＦＰ中太丸ゴシック体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ア行.Location = New System.Drawing.Point(2, 48)
        Me.ア行.Name = "ア行"
        Me.ア行.Size = New System.Drawing.Size(58, 29)
        Me.ア行.TabIndex = 77
        Me.ア行.Text = "ア行"
        Me.ア行.UseVisualStyleBackColor = True
        '
        'CustomerDataGridView
        '
        Me.CustomerDataGridView.AllowUserToAddRows = False
        Me.CustomerDataGridView.AllowUserToDeleteRows = False
        Me.CustomerDataGridView.AllowUserToResizeColumns = False
        Me.CustomerDataGridView.AllowUserToResizeRows = False
        Me.CustomerDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomerDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.CustomerDataGridView.DataSource = Me.CustomerBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomerDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CustomerDataGridView.Location = New System.Drawing.Point(11, 219)
        Me.CustomerDataGridView.MultiSelect = False
        Me.CustomerDataGridView.Name = "CustomerDataGridView"
        Me.CustomerDataGridView.ReadOnly = True
        Me.CustomerDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.CustomerDataGridView.RowTemplate.Height = 38
        Me.CustomerDataGridView.Size = New System.Drawing.Size(320, 420)
        Me.CustomerDataGridView.TabIndex = 181
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "名前"
        Me.DataGridViewTextBoxColumn2.HeaderText = "顧客名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 160
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "フリガナ"
        Me.DataGridViewTextBoxColumn3.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "連名"
        Me.DataGridViewTextBoxColumn4.HeaderText = "連名"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "郵便番号"
        Me.DataGridViewTextBoxColumn5.HeaderText = "郵便番号"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "住所1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "住所1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "住所2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "住所2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "電話番号"
        Me.DataGridViewTextBoxColumn8.HeaderText = "電話番号"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Fax番号"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Fax番号"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'CustomerBindingSource
        '
        Me.CustomerBindingSource.DataMember = "Customer"
        Me.CustomerBindingSource.DataSource = Me.RakuRakuDataSet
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
        Me.SenderDataGridView.AllowUserToResizeColumns = False
        Me.SenderDataGridView.AllowUserToResizeRows = False
        Me.SenderDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SenderDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SenderDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SenderDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.SenderDataGridView.DataSource = Me.SenderBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SenderDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.SenderDataGridView.Location = New System.Drawing.Point(434, 219)
        Me.SenderDataGridView.MultiSelect = False
        Me.SenderDataGridView.Name = "SenderDataGridView"
        Me.SenderDataGridView.ReadOnly = True
        Me.SenderDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.SenderDataGridView.RowTemplate.Height = 38
        Me.SenderDataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SenderDataGridView.Size = New System.Drawing.Size(319, 420)
        Me.SenderDataGridView.TabIndex = 181
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "送り主ID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "送り主ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "送り主"
        Me.DataGridViewTextBoxColumn11.HeaderText = "送り主"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn12.HeaderText = "送り主フリガナ"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "送り主連名"
        Me.DataGridViewTextBoxColumn13.HeaderText = "送り主連名"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn14.HeaderText = "送り主郵便番号"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "送り主住所1"
        Me.DataGridViewTextBoxColumn15.HeaderText = "送り主住所1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "送り主住所2"
        Me.DataGridViewTextBoxColumn16.HeaderText = "送り主住所2"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "送り主電話番号"
        Me.DataGridViewTextBoxColumn17.HeaderText = "送り主電話番号"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn18.HeaderText = "送り主Fax番号"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "お届け先ID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "お届け先ID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "お届け先"
        Me.DataGridViewTextBoxColumn20.HeaderText = "お届け先"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn20.Width = 159
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn21.HeaderText = "お届け先フリガナ"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "お届け先連名"
        Me.DataGridViewTextBoxColumn22.HeaderText = "お届け先連名"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn23.HeaderText = "お届け先郵便番号"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "お届け先住所1"
        Me.DataGridViewTextBoxColumn24.HeaderText = "お届け先住所1"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "お届け先住所2"
        Me.DataGridViewTextBoxColumn25.HeaderText = "お届け先住所2"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "お届け先電話番号"
        Me.DataGridViewTextBoxColumn26.HeaderText = "電話番号"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn27.HeaderText = "お届け先Fax番号"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'SenderBindingSource
        '
        Me.SenderBindingSource.DataMember = "Sender"
        Me.SenderBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'deletebtn
        '
        Me.deletebtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.deletebtn.Location = New System.Drawing.Point(342, 442)
        Me.deletebtn.Name = "deletebtn"
        Me.deletebtn.Size = New System.Drawing.Size(83, 40)
        Me.deletebtn.TabIndex = 183
        Me.deletebtn.Text = "削除"
        Me.deletebtn.UseVisualStyleBackColor = True
        '
        'addbtn
        '
        Me.addbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.addbtn.Location = New System.Drawing.Point(342, 360)
        Me.addbtn.Name = "addbtn"
        Me.addbtn.Size = New System.Drawing.Size(83, 40)
        Me.addbtn.TabIndex = 182
        Me.addbtn.Text = "追加>>"
        Me.addbtn.UseVisualStyleBackColor = True
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CustomerTableAdapter = Me.CustomerTableAdapter
        Me.TableAdapterManager.ExpenseTableAdapter = Nothing
        Me.TableAdapterManager.ItemCategoryTableAdapter = Nothing
        Me.TableAdapterManager.ItemTableAdapter = Nothing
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
        'SenderOnlyTableAdapter
        '
        Me.SenderOnlyTableAdapter.ClearBeforeFill = True
        '
        'SenderTableAdapter
        '
        Me.SenderTableAdapter.ClearBeforeFill = True
        '
        'SenderOnlyBindingSource
        '
        Me.SenderOnlyBindingSource.DataMember = "SenderOnly"
        Me.SenderOnlyBindingSource.DataSource = Me.RakuRakuDataSet
        '
        'SenderOnlyDataGridView
        '
        Me.SenderOnlyDataGridView.AllowUserToAddRows = False
        Me.SenderOnlyDataGridView.AllowUserToDeleteRows = False
        Me.SenderOnlyDataGridView.AutoGenerateColumns = False
        Me.SenderOnlyDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SenderOnlyDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.SenderOnlyDataGridView.DataSource = Me.SenderOnlyBindingSource
        Me.SenderOnlyDataGridView.Location = New System.Drawing.Point(287, 12)
        Me.SenderOnlyDataGridView.Name = "SenderOnlyDataGridView"
        Me.SenderOnlyDataGridView.ReadOnly = True
        Me.SenderOnlyDataGridView.RowTemplate.Height = 21
        Me.SenderOnlyDataGridView.Size = New System.Drawing.Size(80, 26)
        Me.SenderOnlyDataGridView.TabIndex = 183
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
        'Sender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(763, 659)
        Me.Controls.Add(Me.SenderOnlyDataGridView)
        Me.Controls.Add(Me.deletebtn)
        Me.Controls.Add(Me.addbtn)
        Me.Controls.Add(Me.SenderDataGridView)
        Me.Controls.Add(Me.CustomerDataGridView)
        Me.Controls.Add(Me.namebox)
        Me.Controls.Add(Me.numberbox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Sender"
        Me.Text = "お届け先設定"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CustomerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderOnlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SenderOnlyDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents namebox As System.Windows.Forms.TextBox
    Friend WithEvents numberbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents all As System.Windows.Forms.Button
    Friend WithEvents etc As System.Windows.Forms.Button
    Friend WithEvents ワ行 As System.Windows.Forms.Button
    Friend WithEvents ラ行 As System.Windows.Forms.Button
    Friend WithEvents ヤ行 As System.Windows.Forms.Button
    Friend WithEvents マ行 As System.Windows.Forms.Button
    Friend WithEvents ハ行 As System.Windows.Forms.Button
    Friend WithEvents ナ行 As System.Windows.Forms.Button
    Friend WithEvents タ行 As System.Windows.Forms.Button
    Friend WithEvents サ行 As System.Windows.Forms.Button
    Friend WithEvents カ行 As System.Windows.Forms.Button
    Friend WithEvents ア行 As System.Windows.Forms.Button
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.CustomerTableAdapter
    Friend WithEvents TableAdapterManager As RakuRaku農業生活.RakuRakuDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SenderOnlyTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderOnlyTableAdapter
    Friend WithEvents SenderOnlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SenderTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.SenderTableAdapter
    Friend WithEvents SenderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SenderDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents deletebtn As System.Windows.Forms.Button
    Friend WithEvents addbtn As System.Windows.Forms.Button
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
    Friend WithEvents SenderOnlyDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
