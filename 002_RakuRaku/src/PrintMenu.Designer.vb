<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintMenu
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Kuronekobtn = New System.Windows.Forms.Button
        Me.Pericanbtn = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.SalesListbtn = New System.Windows.Forms.Button
        Me.ExpenseListbtn = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BillingListbtn = New System.Windows.Forms.Button
        Me.NewOrderListbtn = New System.Windows.Forms.Button
        Me.OrderListbtn = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ItemListbtn = New System.Windows.Forms.Button
        Me.CustomerListbtn = New System.Windows.Forms.Button
        Me.SenderListbtn = New System.Windows.Forms.Button
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(269, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "印刷するものを下記のボタンから選んでください"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Pink
        Me.GroupBox5.Controls.Add(Me.Kuronekobtn)
        Me.GroupBox5.Controls.Add(Me.Pericanbtn)
        Me.GroupBox5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(305, 380)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(241, 200)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "送り状印刷"
        '
        'Kuronekobtn
        '
        Me.Kuronekobtn.BackColor = System.Drawing.Color.SeaGreen
        Me.Kuronekobtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kuronekobtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Kuronekobtn.Location = New System.Drawing.Point(41, 37)
        Me.Kuronekobtn.Name = "Kuronekobtn"
        Me.Kuronekobtn.Size = New System.Drawing.Size(162, 61)
        Me.Kuronekobtn.TabIndex = 5
        Me.Kuronekobtn.Text = "クロネコヤマト便伝票"
        Me.Kuronekobtn.UseVisualStyleBackColor = False
        '
        'Pericanbtn
        '
        Me.Pericanbtn.BackColor = System.Drawing.Color.SeaGreen
        Me.Pericanbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pericanbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Pericanbtn.Location = New System.Drawing.Point(41, 121)
        Me.Pericanbtn.Name = "Pericanbtn"
        Me.Pericanbtn.Size = New System.Drawing.Size(162, 61)
        Me.Pericanbtn.TabIndex = 6
        Me.Pericanbtn.Text = "ペリカン便伝票"
        Me.Pericanbtn.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GroupBox3.Controls.Add(Me.SalesListbtn)
        Me.GroupBox3.Controls.Add(Me.ExpenseListbtn)
        Me.GroupBox3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(29, 380)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(241, 200)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "経費関連印刷"
        '
        'SalesListbtn
        '
        Me.SalesListbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SalesListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SalesListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SalesListbtn.Location = New System.Drawing.Point(44, 34)
        Me.SalesListbtn.Name = "SalesListbtn"
        Me.SalesListbtn.Size = New System.Drawing.Size(162, 61)
        Me.SalesListbtn.TabIndex = 3
        Me.SalesListbtn.Text = "年度別売上表印刷"
        Me.SalesListbtn.UseVisualStyleBackColor = False
        '
        'ExpenseListbtn
        '
        Me.ExpenseListbtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ExpenseListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExpenseListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ExpenseListbtn.Location = New System.Drawing.Point(44, 118)
        Me.ExpenseListbtn.Name = "ExpenseListbtn"
        Me.ExpenseListbtn.Size = New System.Drawing.Size(162, 61)
        Me.ExpenseListbtn.TabIndex = 4
        Me.ExpenseListbtn.Text = "年度別支出表印刷"
        Me.ExpenseListbtn.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox2.Controls.Add(Me.BillingListbtn)
        Me.GroupBox2.Controls.Add(Me.NewOrderListbtn)
        Me.GroupBox2.Controls.Add(Me.OrderListbtn)
        Me.GroupBox2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(305, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(241, 290)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "注文・請求書印刷"
        '
        'BillingListbtn
        '
        Me.BillingListbtn.BackColor = System.Drawing.Color.SaddleBrown
        Me.BillingListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BillingListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BillingListbtn.Location = New System.Drawing.Point(42, 197)
        Me.BillingListbtn.Name = "BillingListbtn"
        Me.BillingListbtn.Size = New System.Drawing.Size(162, 61)
        Me.BillingListbtn.TabIndex = 14
        Me.BillingListbtn.Text = "請求書印刷"
        Me.BillingListbtn.UseVisualStyleBackColor = False
        '
        'NewOrderListbtn
        '
        Me.NewOrderListbtn.BackColor = System.Drawing.Color.SaddleBrown
        Me.NewOrderListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NewOrderListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.NewOrderListbtn.Location = New System.Drawing.Point(42, 33)
        Me.NewOrderListbtn.Name = "NewOrderListbtn"
        Me.NewOrderListbtn.Size = New System.Drawing.Size(162, 61)
        Me.NewOrderListbtn.TabIndex = 2
        Me.NewOrderListbtn.Text = "新規注文書印刷"
        Me.NewOrderListbtn.UseVisualStyleBackColor = False
        '
        'OrderListbtn
        '
        Me.OrderListbtn.BackColor = System.Drawing.Color.SaddleBrown
        Me.OrderListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OrderListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.OrderListbtn.Location = New System.Drawing.Point(42, 116)
        Me.OrderListbtn.Name = "OrderListbtn"
        Me.OrderListbtn.Size = New System.Drawing.Size(162, 61)
        Me.OrderListbtn.TabIndex = 8
        Me.OrderListbtn.Text = "注文書印刷"
        Me.OrderListbtn.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Khaki
        Me.GroupBox1.Controls.Add(Me.ItemListbtn)
        Me.GroupBox1.Controls.Add(Me.CustomerListbtn)
        Me.GroupBox1.Controls.Add(Me.SenderListbtn)
        Me.GroupBox1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(29, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 290)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "リスト印刷"
        '
        'ItemListbtn
        '
        Me.ItemListbtn.BackColor = System.Drawing.Color.RoyalBlue
        Me.ItemListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ItemListbtn.Location = New System.Drawing.Point(44, 197)
        Me.ItemListbtn.Name = "ItemListbtn"
        Me.ItemListbtn.Size = New System.Drawing.Size(162, 61)
        Me.ItemListbtn.TabIndex = 2
        Me.ItemListbtn.Text = "商品リスト印刷"
        Me.ItemListbtn.UseVisualStyleBackColor = False
        '
        'CustomerListbtn
        '
        Me.CustomerListbtn.BackColor = System.Drawing.Color.RoyalBlue
        Me.CustomerListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CustomerListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CustomerListbtn.Location = New System.Drawing.Point(44, 33)
        Me.CustomerListbtn.Name = "CustomerListbtn"
        Me.CustomerListbtn.Size = New System.Drawing.Size(162, 61)
        Me.CustomerListbtn.TabIndex = 0
        Me.CustomerListbtn.Text = "顧客リスト印刷"
        Me.CustomerListbtn.UseVisualStyleBackColor = False
        '
        'SenderListbtn
        '
        Me.SenderListbtn.BackColor = System.Drawing.Color.RoyalBlue
        Me.SenderListbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SenderListbtn.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SenderListbtn.Location = New System.Drawing.Point(44, 116)
        Me.SenderListbtn.Name = "SenderListbtn"
        Me.SenderListbtn.Size = New System.Drawing.Size(162, 61)
        Me.SenderListbtn.TabIndex = 1
        Me.SenderListbtn.Text = "送り主リスト印刷"
        Me.SenderListbtn.UseVisualStyleBackColor = False
        '
        'PrintMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(577, 609)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "PrintMenu"
        Me.Text = "印刷選択画面"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Kuronekobtn As System.Windows.Forms.Button
    Friend WithEvents Pericanbtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents SalesListbtn As System.Windows.Forms.Button
    Friend WithEvents ExpenseListbtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BillingListbtn As System.Windows.Forms.Button
    Friend WithEvents NewOrderListbtn As System.Windows.Forms.Button
    Friend WithEvents OrderListbtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ItemListbtn As System.Windows.Forms.Button
    Friend WithEvents CustomerListbtn As System.Windows.Forms.Button
    Friend WithEvents SenderListbtn As System.Windows.Forms.Button
End Class
