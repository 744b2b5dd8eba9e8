Imports Xunit
Imports RakuRaku農業生活

''' <summary>The customer screen as Main's 顧客管理 opens it, with CustomerEdit and Sender behind it.</summary>
Public Class CustomerTests
    Inherits DatabaseTest

    ''' <summary>Fills the entry boxes as a user types them and leaves each box, then clicks 登録.</summary>
    Private Shared Sub Register(ByVal f As Customer, ByVal name As String, ByVal furigana As String, Optional ByVal phone3 As String = "3333")
        ' Values pair with the boxes below by index; the empty strings leave 連名 and the fax parts
        ' blank.
        Dim values = {name, furigana, "", "100", "0001", "東京都千代田区千代田", "1-1", "03", "1111", phone3, "", "", ""}
        Dim boxes = {f.namebox, f.furiganabox, f.renmeibox, f.postbox1, f.postbox2, f.addressbox1, f.addressbox2, f.phonebox1, f.phonebox2, f.phonebox3, f.faxbox1, f.faxbox2, f.faxbox3}
        For i = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
            ' Each box is left right after it is set, as a user tabbing through would do, before
            ' 登録 is clicked.
            Dialogs.Leave(boxes(i))
        Next
        f.submitbtn.PerformClick()
    End Sub

    Private Shared Function Names(ByVal grid As DataGridView) As String()
        ' Column 1 holds the customer's name.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub RegisterListsTheCustomerInTheStoredFormsAndTheTrialStopsAtThree()
        Dim f = Dialogs.Open(New Customer())
        Register(f, "山田太郎", "やまだたろう")
        Assert.Equal({"山田太郎"}, Names(f.CustomerDataGridView))
        ' Typed hiragana is stored as half-width katakana; the postal code and phone parts are
        ' joined with hyphens, and the blank fax stays empty.
        Assert.Equal("ﾔﾏﾀﾞﾀﾛｳ", Db.Scalar("SELECT フリガナ FROM Customer"))
        Assert.Equal("100-0001|03-1111-3333|", Db.Scalar("SELECT 郵便番号 || '|' || 電話番号 || '|' || Fax番号 FROM Customer"))
        Register(f, "佐藤花子", "ｻﾄｳﾊﾅｺ")
        Register(f, "鈴木一郎", "ｽｽﾞｷｲﾁﾛｳ")
        Register(f, "田中次郎", "ﾀﾅｶｼﾞﾛｳ")
        ' The fourth registration is refused with a message on the limit of three.
        Assert.Contains("３人まで", d.Messages.Last())
        Assert.Equal(3L, Db.Scalar("SELECT COUNT(*) FROM Customer"))
    End Sub

    <Fact>
    Public Sub MissingFieldsAreRefusedAndTheEmptyListSaysSo()
        Dim f = Dialogs.Open(New Customer())
        Register(f, "", "ﾔﾏﾀﾞ")
        Assert.Equal("必須項目に記入されておりません。もう一度お確かめ下さい。", d.Messages.Last())
        ' A blank phone part is refused with its own message.
        Register(f, "山田太郎", "ﾔﾏﾀﾞ", phone3:="")
        Assert.StartsWith("電話番号に記入されていない欄", d.Messages.Last())
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Customer"))
        ' With no customers, edit, delete and sender each just report the empty list.
        For Each b In {f.editbtn, f.deletebtn, f.senderbtn}
            b.PerformClick()
            Assert.Equal("顧客リストに顧客がありません。", d.Messages.Last())
        Next
    End Sub

    ''' <summary>Customer 1 sends to customer 2.</summary>
    Private Shared Sub TwoCustomersOneRecipient()
        ' On the fresh database these rows get IDs 1 and 2, which the rows below use: 山田太郎 sends
        ' to 佐藤花子.
        Db.Exec("INSERT INTO Customer (名前,フリガナ,連名,郵便番号,住所1,住所2,電話番号,Fax番号) VALUES ('山田太郎','ﾔﾏﾀﾞﾀﾛｳ','','100-0001','東京都','','03-1-1',''), ('佐藤花子','ｻﾄｳﾊﾅｺ','','100-0001','東京都','','03-2-2','')")
        Db.Exec("INSERT INTO Sender VALUES (1,'山田太郎','ﾔﾏﾀﾞﾀﾛｳ','','100-0001','東京都','','03-1-1','',2,'佐藤花子','ｻﾄｳﾊﾅｺ','','100-0001','東京都','','03-2-2','')")
        Db.Exec("INSERT INTO SenderOnly VALUES (1,'山田太郎','ﾔﾏﾀﾞﾀﾛｳ','03-1-1')")
    End Sub

    <Fact>
    Public Sub EditChangesTheCustomerAndTheCopiesInSenderAndSenderOnly()
        TwoCustomersOneRecipient()
        ' Puts the postal-code CSV where the program reads it, for the address lookup asserted
        ' below.
        IO.File.Copy(IO.Path.Combine(Db.Media, "DriveCopy", "KEN_ALL.CSV"), "C:\RakuRaku農業生活\KEN_ALL.CSV")
        Dim f = Dialogs.Open(New Customer())
        Dim address As String = Nothing
        ' Row 1 is 山田太郎, ID 1: the grid lists 佐藤花子 first, as the delete test also relies on.
        f.CustomerDataGridView.CurrentCell = f.CustomerDataGridView.Rows(1).Cells(1)
        ' Registered before editbtn is clicked, this drives the CustomerEdit dialog that the click
        ' opens.
        d.Answer(New Action(Of Form)(
            Sub(form)
                Dim edit = CType(form, CustomerEdit)
                edit.postbox1.Text = "060" : edit.postbox2.Text = "0000"
                Dialogs.Leave(edit.postbox2)
                ' Captured after leaving postbox2: the address looked up for 060-0000.
                address = edit.addressbox1.Text
                edit.namebox.Text = "山田一郎"
                edit.editbtn.PerformClick()
            End Sub))
        f.editbtn.PerformClick()
        Assert.Equal("北海道札幌市中央区以下に掲載がない場合", address)
        Assert.Equal("山田一郎", Db.Scalar("SELECT 名前 FROM Customer WHERE ID = 1"))
        ' The new name and postal code also reach the copy in Sender.
        Assert.Equal("山田一郎|060-0000", Db.Scalar("SELECT 送り主 || '|' || 送り主郵便番号 FROM Sender"))
        Assert.Equal("山田一郎", Db.Scalar("SELECT 送り主 FROM SenderOnly"))
        Assert.Contains("山田一郎", Names(f.CustomerDataGridView))
    End Sub

    <Fact>
    Public Sub SenderAddsRecipientsOnceAndRemovingTheLastDropsSenderOnly()
        TwoCustomersOneRecipient()
        ' Makes customer 2, 佐藤花子, the sender whose recipients the Sender form edits.
        Customer.idnum = 2
        Dim s = Dialogs.Open(New Sender())
        ' The カ行 button lists no one, since neither furigana starts in that row; ヤ行 finds ﾔﾏﾀﾞﾀﾛｳ.
        s.カ行.PerformClick()
        Assert.Empty(Names(s.CustomerDataGridView))
        s.ヤ行.PerformClick()
        Assert.Equal({"山田太郎"}, Names(s.CustomerDataGridView))
        s.addbtn.PerformClick()
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM SenderOnly WHERE 送り主ID = 2"))
        ' Adding the same recipient again is refused and leaves one Sender row.
        s.addbtn.PerformClick()
        Assert.StartsWith("その方は既に", d.Messages.Last())
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM Sender WHERE 送り主ID = 2"))
        s.deletebtn.PerformClick()
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM SenderOnly WHERE 送り主ID = 2"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCustomerAndTheirSenderRows()
        TwoCustomersOneRecipient()
        ' The reverse pair: 佐藤花子 also sends to 山田太郎.
        Db.Exec("INSERT INTO Sender VALUES (2,'佐藤花子','ｻﾄｳﾊﾅｺ','','100-0001','東京都','','03-2-2','',1,'山田太郎','ﾔﾏﾀﾞﾀﾛｳ','','100-0001','東京都','','03-1-1','')")
        Db.Exec("INSERT INTO SenderOnly VALUES (2,'佐藤花子','ｻﾄｳﾊﾅｺ','03-2-2')")
        Dim f = Dialogs.Open(New Customer())
        ' Row 0 is 佐藤花子, and the confirmation is answered Yes; both Sender rows name her, one as
        ' sender and one as recipient, so none remain.
        f.CustomerDataGridView.CurrentCell = f.CustomerDataGridView.Rows(0).Cells(1)
        d.Answer(DialogResult.Yes)
        f.deletebtn.PerformClick()
        Assert.Equal({"山田太郎"}, Names(f.CustomerDataGridView))
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM Sender"))
        ' 佐藤花子's own row, and 山田太郎's, whose only recipient she was.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM SenderOnly"))
    End Sub
End Class
