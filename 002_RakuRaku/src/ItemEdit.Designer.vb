<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemEdit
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.undobtn = New System.Windows.Forms.Button
        Me.editbtn = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.salesperiod2 = New System.Windows.Forms.ComboBox
        Me.salesperiod3 = New System.Windows.Forms.ComboBox
        Me.salesperiod1 = New System.Windows.Forms.ComboBox
        Me.pricebox = New System.Windows.Forms.TextBox
        Me.categorybox = New System.Windows.Forms.ComboBox
        Me.itembox = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.undobtn)
        Me.GroupBox1.Controls.Add(Me.editbtn)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.salesperiod2)
        Me.GroupBox1.Controls.Add(Me.salesperiod3)
        Me.GroupBox1.Controls.Add(Me.salesperiod1)
        Me.GroupBox1.Controls.Add(Me.pricebox)
        Me.GroupBox1.Controls.Add(Me.categorybox)
        Me.GroupBox1.Controls.Add(Me.itembox)
        Me.GroupBox1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(434, 236)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "商品編集"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(20, 202)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(270, 13)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "のマークが付いている項目は記入必須項目です"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(8, 202)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "*"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(389, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "＊"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(261, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "＊"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(298, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "＊"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(375, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "＊"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(238, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "円"
        '
        'undobtn
        '
        Me.undobtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.undobtn.Location = New System.Drawing.Point(227, 157)
        Me.undobtn.Name = "undobtn"
        Me.undobtn.Size = New System.Drawing.Size(115, 30)
        Me.undobtn.TabIndex = 13
        Me.undobtn.Text = "元に戻す"
        Me.undobtn.UseVisualStyleBackColor = True
        '
        'editbtn
        '
        Me.editbtn.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.editbtn.Location = New System.Drawing.Point(87, 157)
        Me.editbtn.Name = "editbtn"
        Me.editbtn.Size = New System.Drawing.Size(115, 30)
        Me.editbtn.TabIndex = 12
        Me.editbtn.Text = "商品の編集"
        Me.editbtn.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(268, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "頃から"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(190, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "の"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "販売時期："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(60, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "価格："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "商品カテゴリ："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "商品名："
        '
        'salesperiod2
        '
        Me.salesperiod2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.salesperiod2.FormattingEnabled = True
        Me.salesperiod2.Items.AddRange(New Object() {"上旬", "中旬", "下旬"})
        Me.salesperiod2.Location = New System.Drawing.Point(210, 113)
        Me.salesperiod2.Name = "salesperiod2"
        Me.salesperiod2.Size = New System.Drawing.Size(58, 23)
        Me.salesperiod2.TabIndex = 5
        '
        'salesperiod3
        '
        Me.salesperiod3.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.salesperiod3.FormattingEnabled = True
        Me.salesperiod3.Items.AddRange(New Object() {"1週間", "2週間", "3週間", "4週間", "5週間", "6週間", "7週間", "8週間", "9週間", "10週間", "11週間", "12週間", "4ヶ月間", "5ヶ月間", "半年間", "7ヶ月間", "8ヶ月間", "9ヶ月間", "10ヶ月間", "11ヶ月間"})
        Me.salesperiod3.Location = New System.Drawing.Point(311, 114)
        Me.salesperiod3.Name = "salesperiod3"
        Me.salesperiod3.Size = New System.Drawing.Size(78, 23)
        Me.salesperiod3.TabIndex = 4
        '
        'salesperiod1
        '
        Me.salesperiod1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.salesperiod1.FormattingEnabled = True
        Me.salesperiod1.Items.AddRange(New Object() {"一年中", "1月", "2月", "3月", "4月", "5月", "6月", "7月", "8月", "9月", "10月", "11月", "12月"})
        Me.salesperiod1.Location = New System.Drawing.Point(114, 113)
        Me.salesperiod1.Name = "salesperiod1"
        Me.salesperiod1.Size = New System.Drawing.Size(76, 23)
        Me.salesperiod1.TabIndex = 3
        '
        'pricebox
        '
        Me.pricebox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pricebox.Location = New System.Drawing.Point(114, 86)
        Me.pricebox.Name = "pricebox"
        Me.pricebox.Size = New System.Drawing.Size(124, 22)
        Me.pricebox.TabIndex = 2
        '
        'categorybox
        '
        Me.categorybox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.categorybox.FormattingEnabled = True
        Me.categorybox.Location = New System.Drawing.Point(114, 59)
        Me.categorybox.Name = "categorybox"
        Me.categorybox.Size = New System.Drawing.Size(183, 23)
        Me.categorybox.TabIndex = 1
        '
        'itembox
        '
        Me.itembox.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.itembox.Location = New System.Drawing.Point(114, 33)
        Me.itembox.Name = "itembox"
        Me.itembox.Size = New System.Drawing.Size(261, 22)
        Me.itembox.TabIndex = 0
        '
        'ItemEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 259)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ItemEdit"
        Me.Text = "ItemEdit"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents undobtn As System.Windows.Forms.Button
    Friend WithEvents editbtn As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents salesperiod2 As System.Windows.Forms.ComboBox
    Friend WithEvents salesperiod3 As System.Windows.Forms.ComboBox
    Friend WithEvents salesperiod1 As System.Windows.Forms.ComboBox
    Friend WithEvents pricebox As System.Windows.Forms.TextBox
    Friend WithEvents categorybox As System.Windows.Forms.ComboBox
    Friend WithEvents itembox As System.Windows.Forms.TextBox
End Class
