Imports System.Reflection
Imports Xunit
Imports RakuRaku農業生活

''' <summary>設定 (Setting), opened as Main's 設定 button opens it.</summary>
Public Class SettingTests
    Inherits DatabaseTest

    <Fact>
    Public Sub TaxSettingsAreReadBackByTheOrderScreen()
        Dim f = Dialogs.Open(New Setting())
        ' Sales tax is turned off, shipping tax on, and the rate set to 10 before saving.
        f.salestaxcheckbox.Checked = False
        f.shippingtaxcheckbox.Checked = True
        f.taxbox.Value = 10
        f.taxsettingbtn.PerformClick()
        Assert.Equal({"消費税の設定を修正しました"}, d.Messages)
        Dim order = Dialogs.Open(New Order())
        ' tax and taxrate are private fields of Order and are read through reflection; a 10
        ' percent setting appears as the rate 0.1.
        Dim field = Function(name As String) GetType(Order).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(order)
        Assert.Equal(False, field("tax"))
        Assert.Equal(0.1, field("taxrate"))
        ' A new Setting form shows the saved values, so they are read back from storage and not
        ' kept on the first form.
        Dim again = Dialogs.Open(New Setting())
        Assert.True(again.shippingtaxcheckbox.Checked)
        Assert.Equal(10D, again.taxbox.Value)
    End Sub

    <Fact>
    Public Sub OwnerIsInsertedFirstThenUpdated()
        Dim f = Dialogs.Open(New Setting())
        ' The owner fields sit on the second tab.
        f.TabControl1.SelectedTab = f.TabPage2
        f.namebox.Text = "山田農園"
        f.postbox.Text = "100-0001"
        f.addressbox.Text = "東京都千代田区"
        f.phonebox.Text = "03-0000-0000"
        ' With no Owner row, the first press inserts one; the second press updates it, so the
        ' count stays at 1 and the new name is shown on reopening.
        f.settingbtn.PerformClick()
        f.namebox.Text = "山田ファーム"
        f.settingbtn.PerformClick()
        Assert.Equal({"オーナー情報を新しく登録しました", "オーナー情報の設定を修正しました"}, d.Messages)
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM Owner"))
        Assert.Equal("山田ファーム", Dialogs.Open(New Setting()).namebox.Text)
    End Sub
End Class
