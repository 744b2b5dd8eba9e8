<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Customer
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.namebox = New System.Windows.Forms.TextBox()
        Me.furiganabox = New System.Windows.Forms.TextBox()
        Me.renmeibox = New System.Windows.Forms.TextBox()
        Me.postbox1 = New System.Windows.Forms.TextBox()
        Me.postbox2 = New System.Windows.Forms.TextBox()
        Me.addressbox1 = New System.Windows.Forms.TextBox()
        Me.addressbox2 = New System.Windows.Forms.TextBox()
        Me.phonebox1 = New System.Windows.Forms.TextBox()
        Me.phonebox2 = New System.Windows.Forms.TextBox()
        Me.phonebox3 = New System.Windows.Forms.TextBox()
        Me.faxbox1 = New System.Windows.Forms.TextBox()
        Me.faxbox2 = New System.Windows.Forms.TextBox()
        Me.faxbox3 = New System.Windows.Forms.TextBox()
        Me.submitbtn = New System.Windows.Forms.Button()
        Me.editbtn = New System.Windows.Forms.Button()
        Me.deletebtn = New System.Windows.Forms.Button()
        Me.senderbtn = New System.Windows.Forms.Button()
        Me.CustomerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RakuRakuDataSet = New RakuRaku農業生活.RakuRakuDataSet()
        Me.CustomerTableAdapter = New RakuRaku農業生活.RakuRakuDataSetTableAdapters.CustomerTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CustomerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.namebox)
        Me.GroupBox1.Controls.Add(Me.furiganabox)
        Me.GroupBox1.Controls.Add(Me.renmeibox)
        Me.GroupBox1.Controls.Add(Me.postbox1)
        Me.GroupBox1.Controls.Add(Me.postbox2)
        Me.GroupBox1.Controls.Add(Me.addressbox1)
        Me.GroupBox1.Controls.Add(Me.addressbox2)
        Me.GroupBox1.Controls.Add(Me.phonebox1)
        Me.GroupBox1.Controls.Add(Me.phonebox2)
        Me.GroupBox1.Controls.Add(Me.phonebox3)
        Me.GroupBox1.Controls.Add(Me.faxbox1)
        Me.GroupBox1.Controls.Add(Me.faxbox2)
        Me.GroupBox1.Controls.Add(Me.faxbox3)
        Me.GroupBox1.Controls.Add(Me.submitbtn)
        Me.GroupBox1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(430, 325)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "顧客登録"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "名前"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "フリガナ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "連名"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "郵便番号"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "住所1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "住所2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "電話番号"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 240)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Fax番号"
        '
        'namebox
        '
        Me.namebox.Location = New System.Drawing.Point(100, 27)
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(300, 23)
        Me.namebox.TabIndex = 1
        '
        'furiganabox
        '
        Me.furiganabox.Location = New System.Drawing.Point(100, 57)
        Me.furiganabox.Name = "furiganabox"
        Me.furiganabox.Size = New System.Drawing.Size(300, 23)
        Me.furiganabox.TabIndex = 2
        '
        'renmeibox
        '
        Me.renmeibox.Location = New System.Drawing.Point(100, 87)
        Me.renmeibox.Name = "renmeibox"
        Me.renmeibox.Size = New System.Drawing.Size(300, 23)
        Me.renmeibox.TabIndex = 3
        '
        'postbox1
        '
        Me.postbox1.Location = New System.Drawing.Point(100, 117)
        Me.postbox1.Name = "postbox1"
        Me.postbox1.Size = New System.Drawing.Size(50, 23)
        Me.postbox1.TabIndex = 4
        '
        'postbox2
        '
        Me.postbox2.Location = New System.Drawing.Point(160, 117)
        Me.postbox2.Name = "postbox2"
        Me.postbox2.Size = New System.Drawing.Size(60, 23)
        Me.postbox2.TabIndex = 5
        '
        'addressbox1
        '
        Me.addressbox1.Location = New System.Drawing.Point(100, 147)
        Me.addressbox1.Name = "addressbox1"
        Me.addressbox1.Size = New System.Drawing.Size(300, 23)
        Me.addressbox1.TabIndex = 6
        '
        'addressbox2
        '
        Me.addressbox2.Location = New System.Drawing.Point(100, 177)
        Me.addressbox2.Name = "addressbox2"
        Me.addressbox2.Size = New System.Drawing.Size(300, 23)
        Me.addressbox2.TabIndex = 7
        '
        'phonebox1
        '
        Me.phonebox1.Location = New System.Drawing.Point(100, 207)
        Me.phonebox1.Name = "phonebox1"
        Me.phonebox1.Size = New System.Drawing.Size(60, 23)
        Me.phonebox1.TabIndex = 8
        '
        'phonebox2
        '
        Me.phonebox2.Location = New System.Drawing.Point(170, 207)
        Me.phonebox2.Name = "phonebox2"
        Me.phonebox2.Size = New System.Drawing.Size(60, 23)
        Me.phonebox2.TabIndex = 9
        '
        'phonebox3
        '
        Me.phonebox3.Location = New System.Drawing.Point(240, 207)
        Me.phonebox3.Name = "phonebox3"
        Me.phonebox3.Size = New System.Drawing.Size(60, 23)
        Me.phonebox3.TabIndex = 10
        '
        'faxbox1
        '
        Me.faxbox1.Location = New System.Drawing.Point(100, 237)
        Me.faxbox1.Name = "faxbox1"
        Me.faxbox1.Size = New System.Drawing.Size(60, 23)
        Me.faxbox1.TabIndex = 11
        '
        'faxbox2
        '
        Me.faxbox2.Location = New System.Drawing.Point(170, 237)
        Me.faxbox2.Name = "faxbox2"
        Me.faxbox2.Size = New System.Drawing.Size(60, 23)
        Me.faxbox2.TabIndex = 12
        '
        'faxbox3
        '
        Me.faxbox3.Location = New System.Drawing.Point(240, 237)
        Me.faxbox3.Name = "faxbox3"
        Me.faxbox3.Size = New System.Drawing.Size(60, 23)
        Me.faxbox3.TabIndex = 13
        '
        'submitbtn
        '
        Me.submitbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.submitbtn.Location = New System.Drawing.Point(100, 280)
        Me.submitbtn.Name = "submitbtn"
        Me.submitbtn.Size = New System.Drawing.Size(200, 30)
        Me.submitbtn.TabIndex = 14
        Me.submitbtn.Text = "顧客の登録"
        Me.submitbtn.UseVisualStyleBackColor = True
        '
        'editbtn
        '
        Me.editbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.editbtn.Location = New System.Drawing.Point(460, 20)
        Me.editbtn.Name = "editbtn"
        Me.editbtn.Size = New System.Drawing.Size(200, 30)
        Me.editbtn.TabIndex = 15
        Me.editbtn.Text = "顧客の編集"
        Me.editbtn.UseVisualStyleBackColor = True
        '
        'deletebtn
        '
        Me.deletebtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.deletebtn.Location = New System.Drawing.Point(460, 60)
        Me.deletebtn.Name = "deletebtn"
        Me.deletebtn.Size = New System.Drawing.Size(200, 30)
        Me.deletebtn.TabIndex = 16
        Me.deletebtn.Text = "顧客の削除"
        Me.deletebtn.UseVisualStyleBackColor = True
        '
        'senderbtn
        '
        Me.senderbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.senderbtn.Location = New System.Drawing.Point(460, 100)
        Me.senderbtn.Name = "senderbtn"
        Me.senderbtn.Size = New System.Drawing.Size(200, 30)
        Me.senderbtn.TabIndex = 17
        Me.senderbtn.Text = "お届け先設定"
        Me.senderbtn.UseVisualStyleBackColor = True
        '
        'CustomerDataGridView
        '
        Me.CustomerDataGridView.AllowUserToAddRows = False
        Me.CustomerDataGridView.AllowUserToDeleteRows = False
        Me.CustomerDataGridView.AutoGenerateColumns = False
        Me.CustomerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.CustomerDataGridView.DataSource = Me.CustomerBindingSource
        Me.CustomerDataGridView.Location = New System.Drawing.Point(12, 350)
        Me.CustomerDataGridView.MultiSelect = False
        Me.CustomerDataGridView.Name = "CustomerDataGridView"
        Me.CustomerDataGridView.ReadOnly = True
        Me.CustomerDataGridView.RowTemplate.Height = 21
        Me.CustomerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerDataGridView.Size = New System.Drawing.Size(650, 250)
        Me.CustomerDataGridView.TabIndex = 18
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
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "フリガナ"
        Me.DataGridViewTextBoxColumn3.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "連名"
        Me.DataGridViewTextBoxColumn4.HeaderText = "連名"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "郵便番号"
        Me.DataGridViewTextBoxColumn5.HeaderText = "郵便番号"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "住所1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "住所1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "住所2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "住所2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "電話番号"
        Me.DataGridViewTextBoxColumn8.HeaderText = "電話番号"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Fax番号"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Fax番号"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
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
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'Customer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(680, 615)
        Me.Controls.Add(Me.editbtn)
        Me.Controls.Add(Me.deletebtn)
        Me.Controls.Add(Me.senderbtn)
        Me.Controls.Add(Me.CustomerDataGridView)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.Name = "Customer"
        Me.Text = "顧客管理"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CustomerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RakuRakuDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents namebox As System.Windows.Forms.TextBox
    Friend WithEvents furiganabox As System.Windows.Forms.TextBox
    Friend WithEvents renmeibox As System.Windows.Forms.TextBox
    Friend WithEvents postbox1 As System.Windows.Forms.TextBox
    Friend WithEvents postbox2 As System.Windows.Forms.TextBox
    Friend WithEvents addressbox1 As System.Windows.Forms.TextBox
    Friend WithEvents addressbox2 As System.Windows.Forms.TextBox
    Friend WithEvents phonebox1 As System.Windows.Forms.TextBox
    Friend WithEvents phonebox2 As System.Windows.Forms.TextBox
    Friend WithEvents phonebox3 As System.Windows.Forms.TextBox
    Friend WithEvents faxbox1 As System.Windows.Forms.TextBox
    Friend WithEvents faxbox2 As System.Windows.Forms.TextBox
    Friend WithEvents faxbox3 As System.Windows.Forms.TextBox
    Friend WithEvents submitbtn As System.Windows.Forms.Button
    Friend WithEvents editbtn As System.Windows.Forms.Button
    Friend WithEvents deletebtn As System.Windows.Forms.Button
    Friend WithEvents senderbtn As System.Windows.Forms.Button
    Friend WithEvents CustomerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RakuRakuDataSet As RakuRaku農業生活.RakuRakuDataSet
    Friend WithEvents CustomerTableAdapter As RakuRaku農業生活.RakuRakuDataSetTableAdapters.CustomerTableAdapter
End Class
