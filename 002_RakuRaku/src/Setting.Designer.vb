<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setting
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.taxsettingbtn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.taxbox = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.shippingtaxcheckbox = New System.Windows.Forms.CheckBox()
        Me.salestaxcheckbox = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.urlbox = New System.Windows.Forms.TextBox()
        Me.ownerinfoLabel = New System.Windows.Forms.Label()
        Me.settingbtn = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.mailbox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.faxbox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.phonebox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.addressbox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.postbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.namebox = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.taxbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(13, 26)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(374, 371)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.taxsettingbtn)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.taxbox)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.shippingtaxcheckbox)
        Me.TabPage1.Controls.Add(Me.salestaxcheckbox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(366, 345)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "消費税設定"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'taxsettingbtn
        '
        Me.taxsettingbtn.Location = New System.Drawing.Point(132, 194)
        Me.taxsettingbtn.Name = "taxsettingbtn"
        Me.taxsettingbtn.Size = New System.Drawing.Size(92, 34)
        Me.taxsettingbtn.TabIndex = 13
        Me.taxsettingbtn.Text = "設定する"
        Me.taxsettingbtn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(183, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "％"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "消費税率："
        '
        'taxbox
        '
        Me.taxbox.Location = New System.Drawing.Point(132, 130)
        Me.taxbox.Name = "taxbox"
        Me.taxbox.ReadOnly = True
        Me.taxbox.Size = New System.Drawing.Size(51, 20)
        Me.taxbox.TabIndex = 3
        Me.taxbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "現在の消費税設定"
        '
        'shippingtaxcheckbox
        '
        Me.shippingtaxcheckbox.AutoSize = True
        Me.shippingtaxcheckbox.Location = New System.Drawing.Point(49, 88)
        Me.shippingtaxcheckbox.Name = "shippingtaxcheckbox"
        Me.shippingtaxcheckbox.Size = New System.Drawing.Size(164, 17)
        Me.shippingtaxcheckbox.TabIndex = 1
        Me.shippingtaxcheckbox.Text = "送料に消費税を設定する"
        Me.shippingtaxcheckbox.UseVisualStyleBackColor = True
        '
        'salestaxcheckbox
        '
        Me.salestaxcheckbox.AutoSize = True
        Me.salestaxcheckbox.Location = New System.Drawing.Point(49, 62)
        Me.salestaxcheckbox.Name = "salestaxcheckbox"
        Me.salestaxcheckbox.Size = New System.Drawing.Size(190, 17)
        Me.salestaxcheckbox.TabIndex = 0
        Me.salestaxcheckbox.Text = "商品価格に消費税を設定する"
        Me.salestaxcheckbox.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.urlbox)
        Me.TabPage2.Controls.Add(Me.ownerinfoLabel)
        Me.TabPage2.Controls.Add(Me.settingbtn)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.mailbox)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.faxbox)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.phonebox)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.addressbox)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.postbox)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.namebox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(366, 345)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "オーナー設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(260, 167)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(336, 111)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 13)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(336, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(225, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 257)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "ホームページ："
        '
        'urlbox
        '
        Me.urlbox.Location = New System.Drawing.Point(112, 254)
        Me.urlbox.Name = "urlbox"
        Me.urlbox.Size = New System.Drawing.Size(224, 20)
        Me.urlbox.TabIndex = 14
        '
        'ownerinfoLabel
        '
        Me.ownerinfoLabel.AutoSize = True
        Me.ownerinfoLabel.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ownerinfoLabel.Location = New System.Drawing.Point(26, 19)
        Me.ownerinfoLabel.Name = "ownerinfoLabel"
        Me.ownerinfoLabel.Size = New System.Drawing.Size(149, 16)
        Me.ownerinfoLabel.TabIndex = 13
        Me.ownerinfoLabel.Text = "現在のオーナー情報"
        '
        'settingbtn
        '
        Me.settingbtn.Location = New System.Drawing.Point(136, 292)
        Me.settingbtn.Name = "settingbtn"
        Me.settingbtn.Size = New System.Drawing.Size(92, 34)
        Me.settingbtn.TabIndex = 12
        Me.settingbtn.Text = "設定する"
        Me.settingbtn.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(49, 228)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Eメール："
        '
        'mailbox
        '
        Me.mailbox.Location = New System.Drawing.Point(112, 225)
        Me.mailbox.Name = "mailbox"
        Me.mailbox.Size = New System.Drawing.Size(224, 20)
        Me.mailbox.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(45, 199)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Fax番号："
        '
        'faxbox
        '
        Me.faxbox.Location = New System.Drawing.Point(112, 196)
        Me.faxbox.Name = "faxbox"
        Me.faxbox.Size = New System.Drawing.Size(133, 20)
        Me.faxbox.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "電話番号："
        '
        'phonebox
        '
        Me.phonebox.Location = New System.Drawing.Point(112, 167)
        Me.phonebox.Name = "phonebox"
        Me.phonebox.Size = New System.Drawing.Size(133, 20)
        Me.phonebox.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(66, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "住所："
        '
        'addressbox
        '
        Me.addressbox.Location = New System.Drawing.Point(112, 111)
        Me.addressbox.Multiline = True
        Me.addressbox.Name = "addressbox"
        Me.addressbox.Size = New System.Drawing.Size(224, 50)
        Me.addressbox.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "郵便番号："
        '
        'postbox
        '
        Me.postbox.Location = New System.Drawing.Point(112, 82)
        Me.postbox.Name = "postbox"
        Me.postbox.Size = New System.Drawing.Size(107, 20)
        Me.postbox.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "オーナー名："
        '
        'namebox
        '
        Me.namebox.Location = New System.Drawing.Point(112, 53)
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(224, 20)
        Me.namebox.TabIndex = 0
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(402, 416)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Setting"
        Me.Text = "設定画面"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.taxbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents taxsettingbtn As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents taxbox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents urlbox As System.Windows.Forms.TextBox
    Friend WithEvents ownerinfoLabel As System.Windows.Forms.Label
    Friend WithEvents settingbtn As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents mailbox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents faxbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents phonebox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents addressbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents postbox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents namebox As System.Windows.Forms.TextBox
    Friend WithEvents shippingtaxcheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents salestaxcheckbox As System.Windows.Forms.CheckBox
End Class
