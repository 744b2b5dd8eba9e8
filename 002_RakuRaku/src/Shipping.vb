' Takes a shipping fee, converts it to half-width digits and validates it when the box loses
' focus. On submit it reads two Tax settings, whether shipping is taxed and the rate, and inserts
' a single fee, tax and total row into Shipping. It then shows the PrintBilling dialog and
' afterwards deletes every Shipping row, so the row exists only while that dialog is open.
Imports System.Data.OleDb

Public Class Shipping

    Private Sub shippingfeebox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shippingfeebox.Leave
        ' Converting to half-width lets full-width digits pass the IsNumeric check below.
        shippingfeebox.Text = StrConv(shippingfeebox.Text, VbStrConv.Narrow)

        Dim kakusan() As Char = {"\"c, ","c, "."c}

        Dim hantei As Integer
        ' IsNumeric alone would let values such as "12.5" through, so these characters are
        ' rejected separately.
        hantei = shippingfeebox.Text.IndexOfAny(kakusan, 0)
        If IsNumeric(shippingfeebox.Text) = False Or hantei > -1 Then
            MessageBox.Show("数字以外の文字が記入されています。もう一度お確かめ下さい。『\』『,』や小数点が含まれています。")
            shippingfeebox.Text = Nothing
        End If
    End Sub

    Private Sub submitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbtn.Click
        Dim kakeru As Double = 1.0

        Dim con As OleDbConnection = New OleDbConnection
        con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"
        Dim cmd As OleDbCommand = con.CreateCommand
        Dim cmd_hantei As OleDbCommand = con.CreateCommand
        Dim cmd_kakeru As OleDbCommand = con.CreateCommand

        cmd_hantei.CommandText = "SELECT 送料 FROM Tax"
        cmd_kakeru.CommandText = "SELECT 消費税 FROM Tax"

        con.Open()

        Dim shippingkansu As Boolean
        shippingkansu = cmd_hantei.ExecuteScalar()
        ' The rate is stored as a percent, so 8 gives a multiplier of 1.08.
        kakeru = kakeru + cmd_kakeru.ExecuteScalar / 100

        con.Close()

        If shippingkansu Then

            Dim shippingsuuryou As Integer
            ' Tax is truncated to a whole number; for example, a fee of 500 at 8% gives Int(40) =
            ' 40 and a total of 540.
            shippingsuuryou = Int(shippingfeebox.Text * (kakeru - 1))

            Dim shippinggoukei As Integer
            shippinggoukei = shippingsuuryou + shippingfeebox.Text

            cmd.CommandText = "INSERT INTO Shipping (送料,送料消費税,送料合計) "
            cmd.CommandText = cmd.CommandText & "VALUES (?,?,?)"
            cmd.Parameters.AddWithValue("@送料", CDbl(shippingfeebox.Text))
            cmd.Parameters.AddWithValue("@送料消費税", shippingsuuryou)
            cmd.Parameters.AddWithValue("@送料合計", shippinggoukei)

            con.Open()

            cmd.ExecuteNonQuery()

            con.Close()
        Else
            ' When shipping is not taxed, the tax is stored as zero and the total equals the fee.
            cmd.CommandText = "INSERT INTO Shipping (送料,送料消費税,送料合計) "
            cmd.CommandText = cmd.CommandText & "VALUES (?,?,?)"
            cmd.Parameters.AddWithValue("@送料", CDbl(shippingfeebox.Text))
            cmd.Parameters.AddWithValue("@送料消費税", 0)
            cmd.Parameters.AddWithValue("@送料合計", CDbl(shippingfeebox.Text))

            con.Open()

            cmd.ExecuteNonQuery()

            con.Close()
        End If

        Dim billing As PrintBilling
        billing = New PrintBilling()
        billing.StartPosition = FormStartPosition.CenterScreen
        billing.ShowDialog()

        ' The command is reused for the DELETE, so the three insert parameters are cleared first.
        cmd.Parameters.Clear()
        cmd.CommandText = "DELETE * FROM Shipping"

        con.Open()

        cmd.ExecuteNonQuery()

        con.Close()

        Me.Close()
    End Sub
End Class
