' Loads one customer record, chosen by the ID in Customer.idnum, from the Access database into the
' form's text boxes. The stored hyphenated postcode, phone and fax values are split into separate
' boxes. The loaded values are also kept in fields, which the per-box Leave handlers use to
' restore a rejected entry and which the undo button copies back. Each Leave handler narrows
' full-width input, rejects non-digits and commas, and for the postcode boxes fills the first
' address line from a match in KEN_ALL.CSV. The edit button checks the required fields, then
' writes the same values through PrepareCommand to Customer, to both the 送り主 and お届け先 sides of
' Sender, and to SenderOnly, and closes the form.
Imports System.Data.OleDb

Public Class CustomerEdit
    ''' <summary>
    ''' dname through dfax3 hold the values as Load read them, one per text box. They are the
    ''' restore point for every Leave handler's rejection branch and for undobtn_Click, so Load must
    ''' fill them before the user edits anything.
    ''' </summary>
    Dim dname As String
    Dim dfurigana As String
    Dim drenmei As String
    Dim dpost1 As String
    Dim dpost2 As String
    Dim daddress1 As String
    Dim daddress2 As String
    Dim dphone1 As String
    Dim dphone2 As String
    Dim dphone3 As String
    Dim dfax1 As String
    Dim dfax2 As String
    Dim dfax3 As String

    ''' <summary>
    ''' Sets the SQL and rebuilds the parameter list, adding one "?" parameter per value in the
    ''' order passed. OleDb binds "?" placeholders by position, not by name, so the values must
    ''' follow the placeholder order: for "UPDATE Customer SET 名前 = ? WHERE ID = ?" the name comes
    ''' first and the ID second. Clearing the old parameters lets editbtn_Click reuse one command
    ''' object for a different table's statement.
    ''' </summary>
    Private Sub PrepareCommand(ByVal cmd As OleDbCommand, ByVal sql As String, ByVal ParamArray values() As Object)
        cmd.CommandText = sql
        cmd.Parameters.Clear()
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
    End Sub

    ''' <summary>
    ''' Each column is read by its own scalar SELECT on the ID. All eight commands share one
    ''' connection, so they are prepared first and executed only while it is open.
    ''' </summary>
    Private Sub CustomerEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db_con As New OleDbConnection

        db_con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        Dim db_name As New OleDbCommand
        Dim db_furigana As New OleDbCommand
        Dim db_renmei As New OleDbCommand
        Dim db_post As New OleDbCommand
        Dim db_address1 As New OleDbCommand
        Dim db_address2 As New OleDbCommand
        Dim db_phone As New OleDbCommand
        Dim db_fax As New OleDbCommand

        db_name.Connection = db_con
        db_furigana.Connection = db_con
        db_renmei.Connection = db_con
        db_post.Connection = db_con
        db_address1.Connection = db_con
        db_address2.Connection = db_con
        db_phone.Connection = db_con
        db_fax.Connection = db_con

        PrepareCommand(db_name, "SELECT 名前 FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_furigana, "SELECT フリガナ FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_renmei, "SELECT 連名 FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_post, "SELECT 郵便番号 FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_address1, "SELECT 住所1 FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_address2, "SELECT 住所2 FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_phone, "SELECT 電話番号 FROM Customer WHERE ID = ?", Customer.idnum)
        PrepareCommand(db_fax, "SELECT Fax番号 FROM Customer WHERE ID = ?", Customer.idnum)

        ' Every ExecuteScalar below, including the second round that fills the boxes, runs between
        ' this Open and the Close at the end of the handler.
        db_con.Open()

        ' faxnumberarray stays Nothing when the stored fax is empty, and the later branches index
        ' it only when the fax is non-empty.
        Dim faxnumberarray() As String = Nothing
        Dim post As String = db_post.ExecuteScalar
        Dim telephone As String
        Dim faxnumber As String
        telephone = db_phone.ExecuteScalar
        faxnumber = db_fax.ExecuteScalar
        ' The postcode is stored as two hyphen-separated parts and the phone as three, so
        ' "123-4567" splits into {"123","4567"}. A stored value with fewer hyphens makes the index
        ' reads below raise IndexOutOfRangeException.
        Dim postarray() As String = post.Split("-")
        Dim telephonearray() As String = telephone.Split("-")
        ' In VB string comparison, Nothing equals "", so an empty or missing fax skips the split
        ' here and takes the blank branch at both checks below.
        If faxnumber <> vbNullString Then
            faxnumberarray = faxnumber.Split("-")
        End If
        ' These copies are the baseline that the Leave handlers and undobtn_Click restore from.
        dname = db_name.ExecuteScalar
        dfurigana = db_furigana.ExecuteScalar
        drenmei = db_renmei.ExecuteScalar
        dpost1 = postarray(0)
        dpost2 = postarray(1)
        daddress1 = db_address1.ExecuteScalar
        daddress2 = db_address2.ExecuteScalar
        dphone1 = telephonearray(0)
        dphone2 = telephonearray(1)
        dphone3 = telephonearray(2)
        If faxnumber = "" Then
            dfax1 = ""
            dfax2 = ""
            dfax3 = ""
        Else
            dfax1 = faxnumberarray(0)
            dfax2 = faxnumberarray(1)
            dfax3 = faxnumberarray(2)
        End If

        ' The boxes are filled by running the same scalar queries again, so they start with the
        ' same values that were just saved in the fields.
        namebox.Text = db_name.ExecuteScalar
        furiganabox.Text = db_furigana.ExecuteScalar
        renmeibox.Text = db_renmei.ExecuteScalar


        postbox1.Text = postarray(0)
        postbox2.Text = postarray(1)
        addressbox1.Text = db_address1.ExecuteScalar
        addressbox2.Text = db_address2.ExecuteScalar

        phonebox1.Text = telephonearray(0)
        phonebox2.Text = telephonearray(1)
        phonebox3.Text = telephonearray(2)

        If faxnumber = "" Then
            faxbox1.Text = ""
            faxbox2.Text = ""
            faxbox3.Text = ""
        Else
            faxbox1.Text = faxnumberarray(0)
            faxbox2.Text = faxnumberarray(1)
            faxbox3.Text = faxnumberarray(2)
        End If

        db_con.Close()
    End Sub
    ''' <summary>
    ''' Runs only when KEN_ALL.CSV exists; if it is missing, nothing happens, not even the digit
    ''' checks. A valid four-digit entry is joined with postbox1 into a seven-digit key, the file is
    ''' scanned for a row whose third column equals that key, and that row's address columns are
    ''' copied into addressbox1.
    ''' </summary>
    Private Sub postbox2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles postbox2.Leave
        Dim str As String = postbox2.Text
        Dim csvdirectry As Boolean
        csvdirectry = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\KEN_ALL.CSV")
        If csvdirectry = False Then
        Else

            Dim dclass() As String
            Dim shokki As String
            Dim yuubin As String
            ' KEN_ALL.CSV is read as Shift-JIS. The reader is opened before validation and is
            ' closed on each branch below.
            Dim r As New System.IO.StreamReader("C:\RakuRaku農業生活\KEN_ALL.CSV", System.Text.Encoding.GetEncoding("Shift-JIS"))
            Dim s As String


            ' The first line is read before validation so that s holds the current line when the
            ' scan loop begins.
            s = r.ReadLine()

            Dim kensuu As Integer

            ' Narrowing turns full-width digits typed through a Japanese IME into half-width ones,
            ' which IsNumeric and the CSV comparison need. The length comes from the text before
            ' narrowing, and each full-width digit narrows to one character, so "４５６７" still
            ' counts 4.
            postbox2.Text = StrConv(str, VbStrConv.Narrow)
            kensuu = str.Length
            If Not IsNumeric(postbox2.Text) Then
                MessageBox.Show("数字以外を記入しています。数字を記入してください。")
                postbox2.Text = dpost2
                r.Close()
            ElseIf kensuu < 4 Or kensuu > 4 Then
                MessageBox.Show("4桁で記入をお願いします")
                postbox2.Text = dpost2
                r.Close()
            Else
                ' With postbox1 "123" and postbox2 "4567", str becomes "123-4567", and Remove(3,
                ' 1) deletes the hyphen at index 3 to give "1234567". This depends on postbox1
                ' holding exactly three characters, as postbox1_Leave enforces.
                str = postbox1.Text & "-" & postbox2.Text

                shokki = str.Remove(3, 1)

                ' ReadLine returns Nothing at end of file, which ends the loop. The first matching
                ' row wins, and any later rows with the same postcode are ignored. If no row
                ' matches, addressbox1 keeps whatever it held.
                Do Until IsNothing(s)

                    ' The split is on plain commas with no quote handling, so column numbers count
                    ' raw fields. Index 2 is the postcode, compared after its double quotes are
                    ' removed. Indexes 6 to 8 are concatenated and unquoted to form the address.
                    dclass = s.Split(",")

                    yuubin = dclass(2)
                    yuubin = yuubin.Replace("""", "")

                    If shokki = yuubin Then
                        Dim hon As String
                        hon = dclass(6) & dclass(7) & dclass(8)
                        hon = hon.Replace("""", "")
                        addressbox1.Text = hon
                        Exit Do
                    End If
                    s = r.ReadLine() 'ファイルを１行読む
                Loop
                r.Close()
                ' The comma check runs after the lookup and restores the loaded second postcode
                ' part if any comma is present.
                Dim readnot As Char() = {","c}

                Dim ind As Integer = postbox2.Text.IndexOfAny(readnot, 0)


                If ind > -1 Then
                    MessageBox.Show("『,』カンマは使用出来ません。")
                    postbox2.Text = dpost2
                Else
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates the first postcode part as exactly three digits after narrowing, restoring dpost1
    ''' on failure. The CSV lookup runs only when postbox2 already has text. If KEN_ALL.CSV is
    ''' missing, Exit Sub also skips the comma check at the end.
    ''' </summary>
    Private Sub postbox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles postbox1.Leave
        Dim str As String = postbox1.Text
        postbox1.Text = StrConv(str, VbStrConv.Narrow)
        Dim kensuu As Integer
        kensuu = str.Length
        If Not IsNumeric(postbox1.Text) Then
            MessageBox.Show("数字以外を記入しています。数字を記入してください。")
            postbox1.Text = dpost1
        ElseIf kensuu < 3 Or kensuu > 3 Then
            MessageBox.Show("3桁で記入をお願いします")
            postbox1.Text = dpost1
        Else

            ' The seven-digit key needs both parts, so with an empty postbox2 the lookup is
            ' skipped and only the comma check runs.
            If postbox2.Text <> vbNullString Then

                Dim csvdirectry As Boolean
                csvdirectry = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\KEN_ALL.CSV")
                If csvdirectry = False Then
                    Exit Sub
                Else
                    Dim r As New System.IO.StreamReader("C:\RakuRaku農業生活\KEN_ALL.CSV", System.Text.Encoding.GetEncoding("Shift-JIS"))

                    Dim dclass() As String
                    Dim shokki As String
                    Dim yuubin As String
                    Dim s As String
                    s = r.ReadLine()

                    kensuu = str.Length
                    str = postbox1.Text & "-" & postbox2.Text

                    ' Index 3 is the hyphen because postbox1 has just been checked to be three
                    ' characters, for example "1234567" from "123-4567".
                    shokki = str.Remove(3, 1)

                    ' This is the same first-match scan as in postbox2_Leave, using the same
                    ' column layout.
                    Do Until IsNothing(s)

                        dclass = s.Split(",")

                        yuubin = dclass(2)
                        yuubin = yuubin.Replace("""", "")

                        If shokki = yuubin Then
                            Dim hon As String
                            hon = dclass(6) & dclass(7) & dclass(8)
                            hon = hon.Replace("""", "")
                            Me.addressbox1.Text = hon
                            Exit Do
                        End If
                        s = r.ReadLine()
                    Loop
                    r.Close()
                End If
            End If
            ' This check runs whether or not the lookup ran.
            Dim readnot As Char() = {","c}
            Dim ind As Integer = postbox1.Text.IndexOfAny(readnot, 0)
            If ind > -1 Then
                MessageBox.Show("『,』カンマは使用出来ません。")
                postbox1.Text = dpost1
            Else

            End If
        End If

    End Sub
    ''' <summary>
    ''' Converting to katakana and then narrowing leaves the reading as half-width katakana, so
    ''' hiragana input is stored in the same form as katakana input. A comma restores the loaded
    ''' reading.
    ''' </summary>
    Private Sub furiganabox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles furiganabox.Leave
        furiganabox.Text = StrConv(furiganabox.Text, VbStrConv.Katakana)
        furiganabox.Text = StrConv(furiganabox.Text, VbStrConv.Narrow)
        Dim readnot As Char() = {","c}

        Dim ind As Integer = furiganabox.Text.IndexOfAny(readnot, 0)

        If ind > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            furiganabox.Text = dfurigana

        Else

        End If
    End Sub
    ''' <summary>
    ''' Narrowing converts full-width letters, digits and katakana to half-width; kanji have no
    ''' narrow form and are left unchanged.
    ''' </summary>
    Private Sub addressbox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addressbox1.Leave
        addressbox1.Text = StrConv(addressbox1.Text, VbStrConv.Narrow)
        Dim readnot As Char() = {","c}

        Dim ind As Integer = addressbox1.Text.IndexOfAny(readnot, 0)

        If ind > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            addressbox1.Text = daddress1

        Else

        End If
    End Sub
    Private Sub addressbox2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addressbox2.Leave
        addressbox2.Text = StrConv(addressbox2.Text, VbStrConv.Narrow)
        Dim readnot As Char() = {","c}

        Dim ind As Integer = addressbox2.Text.IndexOfAny(readnot, 0)

        If ind > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            addressbox2.Text = daddress2

        Else

        End If
    End Sub
    ''' <summary>
    ''' A non-numeric entry, including an empty box since IsNumeric("") is False, clears the box
    ''' rather than restoring dphone1. Only the comma branch restores the loaded value. phonebox2
    ''' and phonebox3 follow the same rules.
    ''' </summary>
    Private Sub phonebox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phonebox1.Leave
        phonebox1.Text = StrConv(phonebox1.Text, VbStrConv.Narrow)
        If Not IsNumeric(phonebox1.Text) Then
            MessageBox.Show("数字以外を記入しています。数字を記入してください。")
            phonebox1.Text = vbNullString
        Else
            Dim readnot As Char() = {","c}

            Dim ind As Integer = phonebox1.Text.IndexOfAny(readnot, 0)

            If ind > -1 Then
                MessageBox.Show("『,』カンマは使用出来ません。")
                phonebox1.Text = dphone1

            Else

            End If

        End If
    End Sub
    Private Sub phonebox2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phonebox2.Leave
        phonebox2.Text = StrConv(phonebox2.Text, VbStrConv.Narrow)
        If Not IsNumeric(phonebox2.Text) Then
            MessageBox.Show("数字以外を記入しています。数字を記入してください。")
            phonebox2.Text = vbNullString
        Else
            Dim readnot As Char() = {","c}

            Dim ind As Integer = phonebox2.Text.IndexOfAny(readnot, 0)

            If ind > -1 Then
                MessageBox.Show("『,』カンマは使用出来ません。")
                phonebox2.Text = dphone2

            Else

            End If

        End If
    End Sub
    Private Sub phonebox3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phonebox3.Leave
        phonebox3.Text = StrConv(phonebox3.Text, VbStrConv.Narrow)
        If Not IsNumeric(phonebox3.Text) Then
            MessageBox.Show("数字以外を記入しています。数字を記入してください。")
            phonebox3.Text = vbNullString
        Else

            Dim readnot As Char() = {","c}

            Dim ind As Integer = phonebox3.Text.IndexOfAny(readnot, 0)

            If ind > -1 Then
                MessageBox.Show("『,』カンマは使用出来ません。")
                phonebox3.Text = dphone3

            Else

            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty fax box is accepted without checks so that the fax can be left blank. Otherwise a
    ''' non-numeric entry or a comma restores the loaded part. faxbox2 and faxbox3 behave the same
    ''' way.
    ''' </summary>
    Private Sub faxbox1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles faxbox1.Leave
        If faxbox1.Text = vbNullString Then
        Else
            faxbox1.Text = StrConv(faxbox1.Text, VbStrConv.Narrow)
            If Not IsNumeric(faxbox1.Text) Then
                MessageBox.Show("数字以外を記入しています。数字を記入してください。")
                faxbox1.Text = dfax1
            Else

                Dim readnot As Char() = {","c}

                Dim ind As Integer = faxbox1.Text.IndexOfAny(readnot, 0)

                If ind > -1 Then
                    MessageBox.Show("『,』カンマは使用出来ません。")
                    faxbox1.Text = dfax1

                Else

                End If
            End If
        End If
    End Sub
    Private Sub faxbox2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles faxbox2.Leave
        If faxbox2.Text = vbNullString Then
        Else
            faxbox2.Text = StrConv(faxbox2.Text, VbStrConv.Narrow)
            If Not IsNumeric(faxbox2.Text) Then
                MessageBox.Show("数字以外を記入しています。数字を記入してください。")
                faxbox2.Text = dfax2
            Else

                Dim readnot As Char() = {","c}

                Dim ind As Integer = faxbox2.Text.IndexOfAny(readnot, 0)

                If ind > -1 Then
                    MessageBox.Show("『,』カンマは使用出来ません。")
                    faxbox2.Text = dfax2

                Else

                End If
            End If
        End If
    End Sub
    Private Sub faxbox3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles faxbox3.Leave
        If faxbox3.Text = vbNullString Then
        Else
            faxbox3.Text = StrConv(faxbox3.Text, VbStrConv.Narrow)
            If Not IsNumeric(faxbox3.Text) Then
                MessageBox.Show("数字以外を記入しています。数字を記入してください。")
                faxbox3.Text = dfax3
            Else

                Dim readnot As Char() = {","c}

                Dim ind As Integer = faxbox3.Text.IndexOfAny(readnot, 0)

                If ind > -1 Then
                    MessageBox.Show("『,』カンマは使用出来ません。")
                    faxbox3.Text = dfax3

                Else

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The name gets no width conversion, only the comma rejection that restores the loaded name.
    ''' </summary>
    Private Sub namebox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles namebox.Leave
        Dim readnot As Char() = {","c}

        Dim ind As Integer = namebox.Text.IndexOfAny(readnot, 0)

        If ind > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            namebox.Text = dname

        Else

        End If
    End Sub
    ''' <summary>
    ''' The 連名 field is optional when saving, but it is still checked for commas here.
    ''' </summary>
    Private Sub renmeibox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles renmeibox.Leave
        Dim readnot As Char() = {","c}

        Dim ind As Integer = renmeibox.Text.IndexOfAny(readnot, 0)

        If ind > -1 Then
            MessageBox.Show("『,』カンマは使用出来ません。")
            renmeibox.Text = drenmei

        Else

        End If
    End Sub
    ''' <summary>
    ''' The required fields are name, reading, both postcode parts, the first address line and the
    ''' first two phone parts; 連名 and the second address line may be empty. An empty phonebox3 is
    ''' caught by the phone count that follows, which shows a phone-specific message.
    ''' </summary>
    Private Sub editbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editbtn.Click
        If namebox.Text = vbNullString Or furiganabox.Text = vbNullString Or postbox1.Text = vbNullString Or _
            postbox2.Text = vbNullString Or addressbox1.Text = vbNullString Or phonebox1.Text = vbNullString Or _
            phonebox2.Text = vbNullString Or phonebox1.Text = vbNullString Then
            MessageBox.Show("必須項目に記入されておりません。もう一度お確かめ下さい。")
        Else
            ' The count totals the empty phone parts, and any nonzero total blocks the save, so
            ' all three phone parts must be filled.
            Dim nullnum As Integer = 0
            If phonebox1.Text = "" Then
                nullnum = nullnum + 1
            End If
            If phonebox2.Text = "" Then
                nullnum = nullnum + 1
            End If
            If phonebox3.Text = "" Then
                nullnum = nullnum + 1
            End If
            If nullnum > 0 Then
                MessageBox.Show("電話番号に記入されていない欄があります。もう一度お確かめ下さい。")
            Else
                ' The counter is reset for the fax check. Blanks are counted only when at least
                ' one fax part is filled, so the fax must be all empty or all filled: "03", "",
                ' "5678" counts 1 and is rejected.
                nullnum = 0
                If faxbox1.Text = "" And faxbox2.Text = "" And faxbox3.Text = "" Then
                Else
                    If faxbox1.Text = "" Then
                        nullnum = nullnum + 1
                    End If
                    If faxbox2.Text = "" Then
                        nullnum = nullnum + 1
                    End If
                    If faxbox3.Text = "" Then
                        nullnum = nullnum + 1
                    End If
                End If
                If nullnum > 0 Then
                    MessageBox.Show("Fax番号に記入されていない欄があります。もう一度お確かめ下さい。")
                Else
                    ' One command per column is prepared, then each is reused for the later tables
                    ' with new SQL through PrepareCommand.
                    Dim db_con As New OleDbConnection

                    db_con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

                    Dim db_name As New OleDbCommand
                    Dim db_furigana As New OleDbCommand
                    Dim db_renmei As New OleDbCommand
                    Dim db_post As New OleDbCommand
                    Dim db_address1 As New OleDbCommand
                    Dim db_address2 As New OleDbCommand
                    Dim db_phone As New OleDbCommand
                    Dim db_fax As New OleDbCommand

                    db_name.Connection = db_con
                    db_furigana.Connection = db_con
                    db_renmei.Connection = db_con
                    db_post.Connection = db_con
                    db_address1.Connection = db_con
                    db_address2.Connection = db_con
                    db_phone.Connection = db_con
                    db_fax.Connection = db_con

                    PrepareCommand(db_name, "UPDATE Customer SET 名前 = ? WHERE ID = ?", namebox.Text, Customer.idnum)
                    PrepareCommand(db_furigana, "UPDATE Customer SET フリガナ = ? WHERE ID = ?", furiganabox.Text, Customer.idnum)
                    PrepareCommand(db_renmei, "UPDATE Customer SET 連名 = ? WHERE ID = ?", renmeibox.Text, Customer.idnum)
                    ' The parts are rejoined with hyphens into the same format that Load splits,
                    ' for example "123" and "4567" become "123-4567".
                    PrepareCommand(db_post, "UPDATE Customer SET 郵便番号 = ? WHERE ID = ?", postbox1.Text & "-" & postbox2.Text, Customer.idnum)
                    PrepareCommand(db_address1, "UPDATE Customer SET 住所1 = ? WHERE ID = ?", addressbox1.Text, Customer.idnum)
                    PrepareCommand(db_address2, "UPDATE Customer SET 住所2 = ? WHERE ID = ?", addressbox2.Text, Customer.idnum)
                    PrepareCommand(db_phone, "UPDATE Customer SET 電話番号 = ? WHERE ID = ?", phonebox1.Text & "-" & phonebox2.Text & "-" & phonebox3.Text, Customer.idnum)

                    ' Because of the fax check above, an empty faxbox1 means all three parts are
                    ' empty. In that case the column is set to an empty string literal, and only
                    ' the ID is bound, which matches the single placeholder.
                    If faxbox1.Text = "" Then
                        PrepareCommand(db_fax, "UPDATE Customer SET Fax番号 ='' WHERE ID = ?", Customer.idnum)
                    Else
                        PrepareCommand(db_fax, "UPDATE Customer SET Fax番号 = ? WHERE ID = ?", faxbox1.Text & "-" & faxbox2.Text & "-" & faxbox3.Text, Customer.idnum)
                    End If
                    ' No transaction is used, so each UPDATE takes effect as it runs, and an
                    ' exception leaves any earlier updates applied. Finally closes the connection
                    ' either way. The exception then leaves the handler, skipping the success
                    ' message and Close.
                    Try
                    db_con.Open()
                    db_name.ExecuteNonQuery()
                    db_furigana.ExecuteNonQuery()
                    db_renmei.ExecuteNonQuery()
                    db_post.ExecuteNonQuery()
                    db_address1.ExecuteNonQuery()
                    db_address2.ExecuteNonQuery()
                    db_phone.ExecuteNonQuery()
                    db_fax.ExecuteNonQuery()
                    ' The connection is closed and reopened between tables while the same command
                    ' objects are re-prepared for the next table's statements.
                    db_con.Close()

                    ' The Sender rows whose 送り主ID is this customer get the new values in their 送り主
                    ' columns, using the same formats as the Customer update.
                    PrepareCommand(db_name, "UPDATE Sender SET 送り主 = ? WHERE 送り主ID = ?", namebox.Text, Customer.idnum)
                    PrepareCommand(db_furigana, "UPDATE Sender SET 送り主フリガナ = ? WHERE 送り主ID = ?", furiganabox.Text, Customer.idnum)
                    PrepareCommand(db_renmei, "UPDATE Sender SET 送り主連名 = ? WHERE 送り主ID = ?", renmeibox.Text, Customer.idnum)
                    PrepareCommand(db_post, "UPDATE Sender SET 送り主郵便番号 = ? WHERE 送り主ID = ?", postbox1.Text & "-" & postbox2.Text, Customer.idnum)
                    PrepareCommand(db_address1, "UPDATE Sender SET 送り主住所1 = ? WHERE 送り主ID = ?", addressbox1.Text, Customer.idnum)
                    PrepareCommand(db_address2, "UPDATE Sender SET 送り主住所2 = ? WHERE 送り主ID = ?", addressbox2.Text, Customer.idnum)
                    PrepareCommand(db_phone, "UPDATE Sender SET 送り主電話番号 = ? WHERE 送り主ID = ?", phonebox1.Text & "-" & phonebox2.Text & "-" & phonebox3.Text, Customer.idnum)
                    If faxbox1.Text = "" Then
                        PrepareCommand(db_fax, "UPDATE Sender SET 送り主Fax番号 ='' WHERE 送り主ID = ?", Customer.idnum)
                    Else
                        PrepareCommand(db_fax, "UPDATE Sender SET 送り主Fax番号 = ? WHERE 送り主ID = ?", faxbox1.Text & "-" & faxbox2.Text & "-" & faxbox3.Text, Customer.idnum)
                    End If
                    db_con.Open()
                    db_name.ExecuteNonQuery()
                    db_furigana.ExecuteNonQuery()
                    db_renmei.ExecuteNonQuery()
                    db_post.ExecuteNonQuery()
                    db_address1.ExecuteNonQuery()
                    db_address2.ExecuteNonQuery()
                    db_phone.ExecuteNonQuery()
                    db_fax.ExecuteNonQuery()
                    db_con.Close()

                    ' The Sender rows whose お届け先ID is this customer get the new values in their
                    ' お届け先 columns, so one customer can be updated on both sides.
                    PrepareCommand(db_name, "UPDATE Sender SET お届け先 = ? WHERE お届け先ID = ?", namebox.Text, Customer.idnum)
                    PrepareCommand(db_furigana, "UPDATE Sender SET お届け先フリガナ = ? WHERE お届け先ID = ?", furiganabox.Text, Customer.idnum)
                    PrepareCommand(db_renmei, "UPDATE Sender SET お届け先連名 = ? WHERE お届け先ID = ?", renmeibox.Text, Customer.idnum)
                    PrepareCommand(db_post, "UPDATE Sender SET お届け先郵便番号 = ? WHERE お届け先ID = ?", postbox1.Text & "-" & postbox2.Text, Customer.idnum)
                    PrepareCommand(db_address1, "UPDATE Sender SET お届け先住所1 = ? WHERE お届け先ID = ?", addressbox1.Text, Customer.idnum)
                    PrepareCommand(db_address2, "UPDATE Sender SET お届け先住所2 = ? WHERE お届け先ID = ?", addressbox2.Text, Customer.idnum)
                    PrepareCommand(db_phone, "UPDATE Sender SET お届け先電話番号 = ? WHERE お届け先ID = ?", phonebox1.Text & "-" & phonebox2.Text & "-" & phonebox3.Text, Customer.idnum)
                    If faxbox1.Text = "" Then
                        PrepareCommand(db_fax, "UPDATE Sender SET お届け先Fax番号 ='' WHERE お届け先ID = ?", Customer.idnum)
                    Else
                        PrepareCommand(db_fax, "UPDATE Sender SET お届け先Fax番号 = ? WHERE お届け先ID = ?", faxbox1.Text & "-" & faxbox2.Text & "-" & faxbox3.Text, Customer.idnum)
                    End If
                    db_con.Open()
                    db_name.ExecuteNonQuery()
                    db_furigana.ExecuteNonQuery()
                    db_renmei.ExecuteNonQuery()
                    db_post.ExecuteNonQuery()
                    db_address1.ExecuteNonQuery()
                    db_address2.ExecuteNonQuery()
                    db_phone.ExecuteNonQuery()
                    db_fax.ExecuteNonQuery()
                    db_con.Close()

                    ' SenderOnly is updated for name, reading and phone only. The other five
                    ' commands still hold their お届け先 statements but are not executed again.
                    PrepareCommand(db_name, "UPDATE SenderOnly SET 送り主 = ? WHERE 送り主ID = ?", namebox.Text, Customer.idnum)
                    PrepareCommand(db_furigana, "UPDATE SenderOnly SET 送り主フリガナ = ? WHERE 送り主ID = ?", furiganabox.Text, Customer.idnum)
                    PrepareCommand(db_phone, "UPDATE SenderOnly SET 送り主電話番号 = ? WHERE 送り主ID = ?", phonebox1.Text & "-" & phonebox2.Text & "-" & phonebox3.Text, Customer.idnum)
                    db_con.Open()
                    db_name.ExecuteNonQuery()
                    db_furigana.ExecuteNonQuery()
                    db_phone.ExecuteNonQuery()
                    Finally
                        db_con.Close()
                    End Try


                    ' The form closes right after a successful save, so the saved-value fields are
                    ' never refreshed to the new data.
                    MessageBox.Show("編集しました")
                    Me.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the values saved by Load back into all thirteen boxes without touching the database,
    ''' undoing every edit since the form opened.
    ''' </summary>
    Private Sub undobtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles undobtn.Click
        namebox.Text = dname
        furiganabox.Text = dfurigana
        renmeibox.Text = drenmei
        postbox1.Text = dpost1
        postbox2.Text = dpost2
        addressbox1.Text = daddress1
        addressbox2.Text = daddress2
        phonebox1.Text = dphone1
        phonebox2.Text = dphone2
        phonebox3.Text = dphone3
        faxbox1.Text = dfax1
        faxbox2.Text = dfax2
        faxbox3.Text = dfax3
    End Sub
End Class
