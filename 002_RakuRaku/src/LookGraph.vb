' Draws a twelve-month bar chart straight onto a 600 by 500 pixel picture box, either of a year's
' sales against its expenses or of one product category's sales, for a year picked on the form. On
' load the form fills its year and chart-type lists from an Access database through OleDb, then
' empties the TempOrder and TempExpense tables. The submit handler takes one of two sources. For
' the current year it reads the MainOrder and Expense grids directly. For any other year it counts
' the lines of that year's CSV files, runs a modal Progress dialog when the year differs from the
' last one loaded, and reads the TempOrder and TempExpense grids. In every branch each month's
' total is scaled against a yearly total, so a bar's height is that month's share of 500 pixels.
Imports System.IO
Imports System.Data.OleDb

Public Class LookGraph

    ''' <summary>
    ''' Running line count over the chosen year's Order and Expense CSV files. The submit handler
    ''' only ever adds to it, one per line read, and nothing in this class sets it back to zero, so
    ''' repeated past-year requests keep adding to the same number. It is Shared, so every LookGraph
    ''' instance sees the same count.
    ''' </summary>
    Public Shared itemnum As Integer
    ''' <summary>
    ''' Year of the latest past-year request, converted from the year box text. It is compared with
    ''' yearint to decide whether the temp tables must be reloaded. It is Shared, so it outlives the
    ''' form instance.
    ''' </summary>
    Public Shared yearnum As Integer
    ''' <summary>
    ''' True when the chosen year's Order CSV file exists, even if the file is empty. The handler
    ''' stops early only when this and expensecheck are both False.
    ''' </summary>
    Public Shared ordercheck As Boolean
    ''' <summary>
    ''' True when the chosen year's Expense CSV file exists. It is set on each past-year request,
    ''' just before the check that both files are missing.
    ''' </summary>
    Public Shared expensecheck As Boolean

    ''' <summary>
    ''' Year whose rows were last loaded into the temp tables by this form instance. It starts at 0,
    ''' which no listed year can match, so the first past-year request always loads. Asking again
    ''' for that same year skips both the reload and the Progress dialog.
    ''' </summary>
    Dim yearint As Integer = 0


    ''' <summary>
    ''' Runs in a set order: it fills the four dataset tables, builds the year and chart-type lists
    ''' from the database, then deletes every TempOrder and TempExpense row and refills those two
    ''' tables. A new form therefore starts with empty temp tables, which matches yearint's starting
    ''' value of 0.
    ''' </summary>
    Private Sub LookGraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' データアダプタを使ってデータセットの作成
        TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
        ExpenseTableAdapter.Fill(Me.RakuRakuDataSet.Expense)
        MainOrderTableAdapter.Fill(Me.RakuRakuDataSet.MainOrder)
        TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)

        ' Both lists are cleared before refilling, so the whole-year entry added next is always
        ' the first chart type, ahead of every category name read below.
        yearbox.Items.Clear()
        displaybox.Items.Clear()

        displaybox.Items.Add("年間売上・年間支出")

        ' One connection serves both commands. It is opened and closed around each step: the two
        ' reads, then each delete on its own.
        Dim accessCn As New OleDbConnection
        Dim accessCm As OleDbCommand
        Dim accessCm2 As OleDbCommand
        Dim accessDr As OleDbDataReader

        ''''''''''''''''''''''''''''''''''''''''''''''''
        accessCn.ConnectionString = _
               "Provider=Microsoft.Jet.OLEDB.4.0;" & _
               "Data Source=C:\RakuRaku農業生活\RakuRaku.mdb"

        accessCm = New OleDbCommand
        accessCm2 = New OleDbCommand

        accessCm.Connection = accessCn
        accessCm2.Connection = accessCn

        'カテゴリー名を入れる
        accessCm.CommandText = "SELECT 年度 FROM YearData ORDER BY 年度 DESC"
        accessCm2.CommandText = "SELECT カテゴリ名 FROM ItemCategory ORDER BY カテゴリ名"


        accessCn.Open()


        ' Each YearData row adds one item per column. With the single 年度 column that is one year
        ' per row, and the DESC order puts the newest year first in the list.
        accessDr = accessCm.ExecuteReader()


        While accessDr.Read()

            For i As Integer = 0 To accessDr.FieldCount - 1
                yearbox.Items.Add(accessDr.Item(i))
            Next i
        End While

        ' The category names follow the whole-year entry in name order. In the click handler, any
        ' chart type other than the whole-year entry and the separator text becomes a filter on
        ' 商品カテゴリ equal to that name.
        accessDr = accessCm2.ExecuteReader()

        While accessDr.Read()


            For i As Integer = 0 To accessDr.FieldCount - 1
                displaybox.Items.Add(accessDr.Item(i))
            Next i


        End While

        ' The connection is closed before the deletes reopen it. After that, each delete runs on a
        ' connection opened just for it.
        accessCn.Close()

        ' Both temp tables are wiped in the database itself, not only in the dataset. Past-year
        ' data is then absent until a later request loads it again.
        accessCm.CommandText = "DELETE * FROM TempOrder"
        accessCn.Open()

        accessCm.ExecuteNonQuery()
        accessCn.Close()
        accessCm.CommandText = "DELETE * FROM TempExpense"
        accessCn.Open()

        accessCm.ExecuteNonQuery()
        accessCn.Close()
        ' Refilling after the deletes brings the dataset copies of TempExpense and TempOrder in
        ' line with the now-empty database tables. Without this step, the rows filled at the top
        ' of Load would stay in the dataset.
        TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
        TempOrderTableAdapter.Fill(Me.RakuRakuDataSet.TempOrder)
        ' DropDownList blocks typed text. The year box can then only be empty or hold a year read
        ' from YearData, and the chart type can only be one of the listed entries.
        yearbox.DropDownStyle = ComboBoxStyle.DropDownList
        displaybox.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub




    ''' <summary>
    ''' Draws the grid first, then validates the two choices and picks a data source by year. The
    ''' current year reads the MainOrder and Expense grids, and other years load the temp tables
    ''' first. Everything is drawn through a Graphics from CreateGraphics, so a later Refresh paints
    ''' the control over it. For that reason Refresh is called before drawing, and again before the
    ''' bars of a past year are drawn.
    ''' </summary>
    Private Sub submitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles submitbtn.Click

        ' Repainting the box removes the bars of the previous run. The colour swatches and total
        ' labels are reset as well, so a choice that fails validation shows no totals left from
        ' before.
        GraphBox.Refresh()
        PictureBox1.BackColor = Color.LightSteelBlue
        PictureBox2.BackColor = Color.LightSteelBlue
        salesLabel.Text = ""
        expenseLabel.Text = ""
        noname.Text = ""
        profit.Text = ""

        ' Filters left by an earlier category chart are lifted here, so that whole-year sums start
        ' from every row rather than from the last category.
        TempOrderBindingSource.RemoveFilter()
        MainOrderBindingSource.RemoveFilter()

        Dim g As Graphics = GraphBox.CreateGraphics()
        GraphBox.Refresh()
        'PictureBoxの表示エリアを白で塗りつぶす

        'ラインの色とか太さとか決めるよん　あと色別もする。
        Dim linebrush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, 500), Color.DarkBlue, Color.Cyan)
        ' Each gradient runs from y=0 to y=500 in picture coordinates, not along the bar. A bar's
        ' colour at a given height is therefore the same whatever its length, and a short bar near
        ' the bottom shows only the light end of its gradient.
        Dim linebrush2 As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, 500), Color.Brown, Color.Crimson)
        Dim linebrush3 As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, 500), Color.DarkGreen, Color.GreenYellow)
        Dim linebrush4 As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, 500), Color.DarkOrange, Color.Orange)

        '売上の色
        Dim linepen As New Pen(linebrush, 20)
        '支出の色
        Dim linepen2 As New Pen(linebrush2, 20)
        ' Category bars are 40 pixels wide and fill a 50-pixel month column from its left edge
        ' plus 5 to plus 45. The 20-wide sales and expense bars split that same span into two
        ' halves side by side.
        Dim linepen3 As New Pen(linebrush3, 40)
        Dim borderpen As New Pen(Color.Silver, 1)   '一番大きい額の線
        Dim borderpen2 As New Pen(Color.DarkSalmon)   '半分の線
        ' The Finally block below disposes every pen, brush and the Graphics. It runs on each exit
        ' from this Try, including the Exit Sub paths.
        Try

        ' The grid is drawn before validation, so it appears even when a message box then rejects
        ' the choice. Horizontal lines every 50 pixels each mark a tenth of the scale, and the
        ' DarkSalmon line at y=250 marks half. Vertical lines every 50 pixels divide the width
        ' into twelve month columns.
        g.DrawLine(borderpen, 0, 0, 600, 0)
        g.DrawLine(borderpen, 0, 50, 600, 50)
        g.DrawLine(borderpen, 0, 100, 600, 100)
        g.DrawLine(borderpen, 0, 150, 600, 150)
        g.DrawLine(borderpen, 0, 200, 600, 200)
        g.DrawLine(borderpen2, 0, 250, 600, 250)
        g.DrawLine(borderpen, 0, 300, 600, 300)
        g.DrawLine(borderpen, 0, 350, 600, 350)
        g.DrawLine(borderpen, 0, 400, 600, 400)
        g.DrawLine(borderpen, 0, 450, 600, 450)
        g.DrawLine(borderpen, 0, 499, 600, 499)
        g.DrawLine(borderpen, 0, 500, 0, 0)
        g.DrawLine(borderpen, 50, 500, 50, 0)
        g.DrawLine(borderpen, 100, 500, 100, 0)
        g.DrawLine(borderpen, 150, 500, 150, 0)
        g.DrawLine(borderpen, 200, 500, 200, 0)
        g.DrawLine(borderpen, 250, 500, 250, 0)
        g.DrawLine(borderpen, 300, 500, 300, 0)
        g.DrawLine(borderpen, 350, 500, 350, 0)
        g.DrawLine(borderpen, 400, 500, 400, 0)
        g.DrawLine(borderpen, 450, 500, 450, 0)
        g.DrawLine(borderpen, 500, 500, 500, 0)
        g.DrawLine(borderpen, 550, 500, 550, 0)
        g.DrawLine(borderpen, 599, 500, 599, 0)

        ' One accumulator per month. Sales are summed into them first, turned into bar tops and
        ' drawn. Then they are zeroed and reused for expenses.
        Dim salesM1, salesM2, salesM3, salesM4, salesM5, salesM6, salesM7, salesM8, salesM9, salesM10, salesM11, salesM12 As Integer

        salesM1 = 0
        salesM2 = 0
        salesM3 = 0
        salesM4 = 0
        salesM5 = 0
        salesM6 = 0
        salesM7 = 0
        salesM8 = 0
        salesM9 = 0
        salesM10 = 0
        salesM11 = 0
        salesM12 = 0

        ' An unselected box has empty Text, which VB treats as equal to Nothing for strings.
        ' Either list left unselected stops here, after the grid is already drawn.
        If yearbox.Text = Nothing Or displaybox.Text = Nothing Then
            MessageBox.Show("年度やグラフの種類が指定されておりません。もう一度お確かめ下さい")
        ElseIf displaybox.Text = "--------- 商品別売上 ---------" Then
            MessageBox.Show("グラフの種類に『 -- 商品別売上 -- 』が選択されています。閲覧する商品のカテゴリを選択してください。")
        Else
            graphLabelBox.Text = yearbox.Text & "年度 の " & displaybox.Text & "グラフ"

            ' The year text is compared numerically with the current calendar year. A match charts
            ' straight from the MainOrder and Expense grids, and any other year goes through the
            ' CSV check and the temp tables below.
            If yearbox.Text = Year(Today) Then
                '今年の場合一時テーブルから値を抜き取る形にしよう。
                TempOrderBindingSource.RemoveFilter()
                TempExpenseTableAdapter.Fill(Me.RakuRakuDataSet.TempExpense)
                TempOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.TempOrder)
                Dim sumsales As Integer = 0
                Dim sumexpense As Integer = 0


                '一番高い金額を表示用にとっておく
                '一番最初の額を表すボックスに使うか。



                If displaybox.Text = "年間売上・年間支出" Then
                    PictureBox1.BackColor = Color.MidnightBlue  '売上は中線を暗い青色
                    PictureBox2.BackColor = Color.Crimson  '支出は中線を深紅色

                    ' Cell 2 of each MainOrder grid row is taken as the amount and cell 0 as the
                    ' date. These are column positions in the grid, so changing the grid's column
                    ' order changes what is summed.
                    For mainrow As Integer = 0 To MainOrderDataGridView.Rows.Count - 1

                        sumsales += MainOrderDataGridView.Rows(mainrow).Cells(2).Value

                    Next mainrow

                    ' Under "#,###" a zero total formats as an empty string, so the label shows
                    ' only the backslash prefix. A negative value keeps its minus sign.
                    salesLabel.Text = "\" & sumsales.ToString("#,###")

                    For exprow As Integer = 0 To ExpenseDataGridView.Rows.Count - 1
                        ' Expense rows hold the amount in cell 1 and the date in cell 0, one
                        ' column to the left of the order layout.
                        sumexpense += ExpenseDataGridView.Rows(exprow).Cells(1).Value
                    Next exprow
                    expenseLabel.Text = "\" & sumexpense.ToString("#,###")
                    noname.Text = "　　　　　"
                    ' The profit is shown in red when expenses exceed sales. When it is exactly
                    ' zero, "#,###" prints nothing after the prefix.
                    profit.Text = "\" & (sumsales - sumexpense).ToString("#,###")
                    If sumsales - sumexpense < 0 Then
                        profit.ForeColor = Color.Red
                    Else
                        profit.ForeColor = Color.Black
                    End If
                    L1.Text = "売上："
                    L2.Text = "支出："
                    noname.Text = "　　　　　　　"
                    ' The larger of the two yearly totals becomes a shared scale, so sales and
                    ' expense bars are measured against the same 500 pixels. For example, sales of
                    ' 300,000 and expenses of 400,000 give a scale of 400,000. From here on
                    ' sumsales holds that scale, no longer the sales total that was shown above.
                    If sumsales < sumexpense Then
                        sumsales = sumexpense
                    End If
                    ' The MainOrder table is passed to the adapter's sortbydate query before the
                    ' monthly pass reads the grid row by row.
                    MainOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.MainOrder)
                    ' Each row goes to one month by the date in cell 0, and its cell 2 amount is
                    ' added to that month. A cell that CDate cannot read throws, and with no Catch
                    ' here the exception leaves the handler after Finally runs.
                    For counter As Integer = 0 To MainOrderDataGridView.Rows.Count - 1
                        '  売上の月ごとに表示

                        If Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 1 Then
                            salesM1 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 2 Then
                            salesM2 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 3 Then
                            salesM3 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 4 Then
                            salesM4 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 5 Then
                            salesM5 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 6 Then
                            salesM6 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 7 Then
                            salesM7 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 8 Then
                            salesM8 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 9 Then
                            salesM9 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 10 Then
                            salesM10 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 11 Then
                            salesM11 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(counter).Cells(0).Value)) = 12 Then
                            salesM12 += MainOrderDataGridView.Rows(counter).Cells(2).Value
                        End If

                    Next counter

                    ' The four axis labels read the scale at the top and at 70, 50 and 30 percent.
                    ' These fall on the grid lines at y=150, 250 and 350. A scale of 200,000 gives
                    ' 200,000, 140,000, 100,000 and 60,000, with Int dropping any fraction.
                    maxbox.Text = "\" & sumsales.ToString("#,###")
                    sevenbox.Text = "\" & Int(sumsales * 0.7).ToString("#,###")

                    halfbox.Text = "\" & Int(sumsales * 0.5).ToString("#,###")

                    thirdbox.Text = "\" & Int(sumsales * 0.3).ToString("#,###")

                    '一番大きい値 = salesnum となった
                    'あとは各数値を   salesnumを500としたときの比例式で計算する。
                    '     全体の数：500       = ひひたいｋかずち：　?
                    ' 0の場合は特別に500とする。


                    '     全体の数：500       = ひひたいｋかずち：　?
                    '    なので
                    '    500 / 全体の数　* ヒヒタイカズチ     = ?
                    If salesM1 = 0 Then
                        salesM1 = 500
                    Else
                        salesM1 = CInt(500 - Int(salesM1 / sumsales * 500))
                    End If
                    If salesM2 = 0 Then
                        salesM2 = 500
                    Else
                        salesM2 = CInt(500 - Int(salesM2 / sumsales * 500))
                    End If
                    If salesM3 = 0 Then
                        salesM3 = 500
                    Else
                        salesM3 = CInt(500 - Int(salesM3 / sumsales * 500))
                    End If
                    If salesM4 = 0 Then
                        salesM4 = 500
                    Else
                        salesM4 = CInt(500 - Int(salesM4 / sumsales * 500))
                    End If
                    If salesM5 = 0 Then
                        salesM5 = 500
                    Else
                        salesM5 = CInt(500 - Int(salesM5 / sumsales * 500))
                    End If
                    If salesM6 = 0 Then
                        salesM6 = 500
                    Else
                        salesM6 = CInt(500 - Int(salesM6 / sumsales * 500))
                    End If
                    If salesM7 = 0 Then
                        salesM7 = 500
                    Else
                        salesM7 = CInt(500 - Int(salesM7 / sumsales * 500))
                    End If
                    If salesM8 = 0 Then
                        salesM8 = 500
                    Else
                        salesM8 = CInt(500 - Int(salesM8 / sumsales * 500))
                    End If
                    If salesM9 = 0 Then
                        salesM9 = 500
                    Else
                        salesM9 = CInt(500 - Int(salesM9 / sumsales * 500))
                    End If
                    If salesM10 = 0 Then
                        salesM10 = 500
                    Else
                        salesM10 = CInt(500 - Int(salesM10 / sumsales * 500))
                    End If
                    If salesM11 = 0 Then
                        salesM11 = 500
                    Else
                        salesM11 = CInt(500 - Int(salesM11 / sumsales * 500))
                    End If
                    If salesM12 = 0 Then
                        salesM12 = 500
                    Else
                        salesM12 = CInt(500 - Int(salesM12 / sumsales * 500))
                    End If
                    '線の数値が出るよ
                    ' 月にして下におろします。 12-最初の数値 　　８月が買ったら４になる
                    g.DrawLine(linepen, 15, 500, 15, salesM1)
                    g.DrawLine(linepen, 65, 500, 65, salesM2)
                    g.DrawLine(linepen, 115, 500, 115, salesM3)
                    g.DrawLine(linepen, 165, 500, 165, salesM4)
                    g.DrawLine(linepen, 215, 500, 215, salesM5)
                    g.DrawLine(linepen, 265, 500, 265, salesM6)
                    g.DrawLine(linepen, 315, 500, 315, salesM7)
                    g.DrawLine(linepen, 365, 500, 365, salesM8)
                    g.DrawLine(linepen, 415, 500, 415, salesM9)
                    g.DrawLine(linepen, 465, 500, 465, salesM10)
                    g.DrawLine(linepen, 515, 500, 515, salesM11)
                    g.DrawLine(linepen, 565, 500, 565, salesM12)

                    'たんいたすう
                    salesM1 = 0
                    salesM2 = 0
                    salesM3 = 0
                    salesM4 = 0
                    salesM5 = 0
                    salesM6 = 0
                    salesM7 = 0
                    salesM8 = 0
                    salesM9 = 0
                    salesM10 = 0
                    salesM11 = 0
                    salesM12 = 0

                    ' Expenses are bucketed by the date in cell 0, just as the sales above were.
                    For expenserow As Integer = 0 To ExpenseDataGridView.Rows.Count - 1
                        If Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 1 Then
                            salesM1 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value                 '  支出の月ごとに計算
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 2 Then
                            salesM2 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 3 Then
                            salesM3 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 4 Then
                            salesM4 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 5 Then
                            salesM5 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 6 Then
                            salesM6 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 7 Then
                            salesM7 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 8 Then
                            salesM8 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 9 Then
                            salesM9 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 10 Then
                            salesM10 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 11 Then
                            salesM11 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        ElseIf Month(CDate(ExpenseDataGridView.Rows(expenserow).Cells(0).Value)) = 12 Then
                            salesM12 += ExpenseDataGridView.Rows(expenserow).Cells(1).Value
                        End If
                    Next expenserow
                    '数値
                    If salesM1 = 0 Then
                        salesM1 = 500
                    Else
                        salesM1 = CInt(500 - Int(salesM1 / sumsales * 500))
                    End If
                    If salesM2 = 0 Then
                        salesM2 = 500
                    Else
                        salesM2 = CInt(500 - Int(salesM2 / sumsales * 500))
                    End If
                    If salesM3 = 0 Then
                        salesM3 = 500
                    Else
                        salesM3 = CInt(500 - Int(salesM3 / sumsales * 500))
                    End If
                    If salesM4 = 0 Then
                        salesM4 = 500
                    Else
                        salesM4 = CInt(500 - Int(salesM4 / sumsales * 500))
                    End If
                    If salesM5 = 0 Then
                        salesM5 = 500
                    Else
                        salesM5 = CInt(500 - Int(salesM5 / sumsales * 500))
                    End If
                    If salesM6 = 0 Then
                        salesM6 = 500
                    Else
                        salesM6 = CInt(500 - Int(salesM6 / sumsales * 500))
                    End If
                    If salesM7 = 0 Then
                        salesM7 = 500
                    Else
                        salesM7 = CInt(500 - Int(salesM7 / sumsales * 500))
                    End If
                    If salesM8 = 0 Then
                        salesM8 = 500
                    Else
                        salesM8 = CInt(500 - Int(salesM8 / sumsales * 500))
                    End If
                    If salesM9 = 0 Then
                        salesM9 = 500
                    Else
                        salesM9 = CInt(500 - Int(salesM9 / sumsales * 500))
                    End If
                    If salesM10 = 0 Then
                        salesM10 = 500
                    Else
                        salesM10 = CInt(500 - Int(salesM10 / sumsales * 500))
                    End If
                    If salesM11 = 0 Then
                        salesM11 = 500
                    Else
                        salesM11 = CInt(500 - Int(salesM11 / sumsales * 500))
                    End If
                    If salesM12 = 0 Then
                        salesM12 = 500
                    Else
                        salesM12 = CInt(500 - Int(salesM12 / sumsales * 500))
                    End If
                    ' Expense bars are centred at 35 plus 50 per month, covering the right half of
                    ' each column. January spans x=25 to 45, right beside the sales bar.
                    g.DrawLine(linepen2, 35, 500, 35, salesM1)
                    g.DrawLine(linepen2, 85, 500, 85, salesM2)
                    g.DrawLine(linepen2, 135, 500, 135, salesM3)
                    g.DrawLine(linepen2, 185, 500, 185, salesM4)
                    g.DrawLine(linepen2, 235, 500, 235, salesM5)
                    g.DrawLine(linepen2, 285, 500, 285, salesM6)
                    g.DrawLine(linepen2, 335, 500, 335, salesM7)
                    g.DrawLine(linepen2, 385, 500, 385, salesM8)
                    g.DrawLine(linepen2, 435, 500, 435, salesM9)
                    g.DrawLine(linepen2, 485, 500, 485, salesM10)
                    g.DrawLine(linepen2, 535, 500, 535, salesM11)
                    g.DrawLine(linepen2, 585, 500, 585, salesM12)

                Else

                    ' Single quotes in the name are doubled, so the filter expression stays one
                    ' string literal: a name ab'c becomes 'ab''c'. The filter applies through the
                    ' binding source, so the loop below sees only matching rows. RemoveFilter at
                    ' the start of the next click lifts it.
                    MainOrderBindingSource.Filter = "商品カテゴリ = '" & displaybox.Text.Replace("'", "''") & "'"
                    For mainrow As Integer = 0 To MainOrderDataGridView.Rows.Count - 1


                        ' The category total and the monthly buckets are built in one pass, since
                        ' no second series needs a shared scale.
                        sumsales += MainOrderDataGridView.Rows(mainrow).Cells(2).Value


                        If Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 1 Then
                            salesM1 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 2 Then
                            salesM2 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 3 Then
                            salesM3 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 4 Then
                            salesM4 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 5 Then
                            salesM5 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 6 Then
                            salesM6 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 7 Then
                            salesM7 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 8 Then
                            salesM8 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 9 Then
                            salesM9 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 10 Then
                            salesM10 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 11 Then
                            salesM11 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        ElseIf Month(CDate(MainOrderDataGridView.Rows(mainrow).Cells(0).Value)) = 12 Then
                            salesM12 += MainOrderDataGridView.Rows(mainrow).Cells(2).Value
                        End If

                    Next mainrow

                    ' Only the lower swatch and label pair is used. PictureBox2 turns SeaGreen,
                    ' matching the green bars.
                    PictureBox2.BackColor = Color.SeaGreen

                    salesLabel.Text = ""
                    ' expenseLabel carries the category's sales total under the 売上 caption set on
                    ' L2. The upper pair and the profit are blanked.
                    expenseLabel.Text = "\" & sumsales.ToString("#,###")
                    profit.Text = ""
                    L1.Text = ""
                    L2.Text = "売上："

                    ' The scale here is the category's own yearly sales, so the axis labels read
                    ' fractions of that total.
                    maxbox.Text = "\" & sumsales.ToString("#,###")
                    sevenbox.Text = "\" & Int(sumsales * 0.7).ToString("#,###")

                    halfbox.Text = "\" & Int(sumsales * 0.5).ToString("#,###")

                    thirdbox.Text = "\" & Int(sumsales * 0.3).ToString("#,###")

                    '一番大きい値 = salesnum となった
                    'あとは各数値を   salesnumを500としたときの比例式で計算する。
                    '     全体の数：500       = ひひたいｋかずち：　?
                    ' 0の場合は特別に500とする。


                    '     全体の数：500       = ひひたいｋかずち：　?
                    '    なので
                    '    500 / 全体の数　* ヒヒタイカズチ     = ?
                    If salesM1 = 0 Then
                        salesM1 = 500
                    Else
                        salesM1 = CInt(500 - Int(salesM1 / sumsales * 500))
                    End If
                    If salesM2 = 0 Then
                        salesM2 = 500
                    Else
                        salesM2 = CInt(500 - Int(salesM2 / sumsales * 500))
                    End If
                    If salesM3 = 0 Then
                        salesM3 = 500
                    Else
                        salesM3 = CInt(500 - Int(salesM3 / sumsales * 500))
                    End If
                    If salesM4 = 0 Then
                        salesM4 = 500
                    Else
                        salesM4 = CInt(500 - Int(salesM4 / sumsales * 500))
                    End If
                    If salesM5 = 0 Then
                        salesM5 = 500
                    Else
                        salesM5 = CInt(500 - Int(salesM5 / sumsales * 500))
                    End If
                    If salesM6 = 0 Then
                        salesM6 = 500
                    Else
                        salesM6 = CInt(500 - Int(salesM6 / sumsales * 500))
                    End If
                    If salesM7 = 0 Then
                        salesM7 = 500
                    Else
                        salesM7 = CInt(500 - Int(salesM7 / sumsales * 500))
                    End If
                    If salesM8 = 0 Then
                        salesM8 = 500
                    Else
                        salesM8 = CInt(500 - Int(salesM8 / sumsales * 500))
                    End If
                    If salesM9 = 0 Then
                        salesM9 = 500
                    Else
                        salesM9 = CInt(500 - Int(salesM9 / sumsales * 500))
                    End If
                    If salesM10 = 0 Then
                        salesM10 = 500
                    Else
                        salesM10 = CInt(500 - Int(salesM10 / sumsales * 500))
                    End If
                    If salesM11 = 0 Then
                        salesM11 = 500
                    Else
                        salesM11 = CInt(500 - Int(salesM11 / sumsales * 500))
                    End If
                    If salesM12 = 0 Then
                        salesM12 = 500
                    Else
                        salesM12 = CInt(500 - Int(salesM12 / sumsales * 500))
                    End If
                    '線の数値が出るよ
                    ' 月にして下におろします。 12-最初の数値 　　８月が買ったら４になる
                    g.DrawLine(linepen3, 25, 500, 25, salesM1)
                    g.DrawLine(linepen3, 75, 500, 75, salesM2)
                    g.DrawLine(linepen3, 125, 500, 125, salesM3)
                    g.DrawLine(linepen3, 175, 500, 175, salesM4)
                    g.DrawLine(linepen3, 225, 500, 225, salesM5)
                    g.DrawLine(linepen3, 275, 500, 275, salesM6)
                    g.DrawLine(linepen3, 325, 500, 325, salesM7)
                    g.DrawLine(linepen3, 375, 500, 375, salesM8)
                    g.DrawLine(linepen3, 425, 500, 425, salesM9)
                    g.DrawLine(linepen3, 475, 500, 475, salesM10)
                    g.DrawLine(linepen3, 525, 500, 525, salesM11)
                    g.DrawLine(linepen3, 575, 500, 575, salesM12)
                End If

            Else
                '過去に戻るなら
                Dim sumsales2 As Integer
                Dim sumexpense2 As Integer
                'サム額。
                TempOrderBindingSource.RemoveFilter()
                TempOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.TempOrder)
                ' A failure reading TempExpense is shown as a message, and the handler goes on.
                Try
                    TempExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.TempExpense)
                Catch er As Exception
                    MessageBox.Show(er.Message)
                End Try


                ' Both file names are built from the year text, as <year>Order.csv and
                ' <year>Expense.csv in the program folder. The check below stops with a message when
                ' neither file exists.
                Dim checkordercsv As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" & yearbox.Text & "Order.csv")
                Dim checkexpensecsv As Boolean = My.Computer.FileSystem.FileExists("C:\RakuRaku農業生活\" & yearbox.Text & "Expense.csv")
                '注文と支出それぞれファイルが存在しているか確認

                Dim sr As StreamReader

                ' The past-year sums start at zero on every click. Only itemnum carries over
                ' between clicks.
                sumsales2 = 0
                sumexpense2 = 0





                'ここの意味は、一度でも実行されている場合は
                '新しく読み込むことは無いということを表す
                    '既に一致している場合は変更なし
                    If checkordercsv = True Then
                        ' Only line counts are taken from the file; the text of each line is
                        ' dropped. Each line of either file adds one to the shared itemnum.
                        sr = New StreamReader("C:\RakuRaku農業生活\" & yearbox.Text & "Order.csv")
                        While Not sr.EndOfStream
                            Dim currentline As String = sr.ReadLine()
                            itemnum = itemnum + 1

                        End While
                        ' ordercheck is True whenever the file exists, so an empty file still
                        ' counts as present.
                        ordercheck = True
                        sr.Close()
                    Else
                        ordercheck = False
                    End If

                    If checkexpensecsv = True Then                   '既に一致

                        ' The expense file is counted into the same itemnum, after the order
                        ' lines.
                        sr = New StreamReader("C:\RakuRaku農業生活\" & yearbox.Text & "Expense.csv")

                        While Not sr.EndOfStream
                            Dim currentline As String = sr.ReadLine()
                            itemnum = itemnum + 1
                        End While
                        expensecheck = True
                        sr.Close()
                    Else
                        expensecheck = False
                    End If
                    'あと年。
                    yearnum = yearbox.Text


                    ' With both files missing the handler ends here, and the message shows the
                    ' year. Exit Sub inside the Try still runs the Finally disposal, and the grid
                    ' drawn earlier stays on screen.
                    If ordercheck = False And expensecheck = False Then
                        MessageBox.Show(yearnum & "年に登録された注文や支出はありませんでした。")
                        Exit Sub
                    End If
                    ' When the same year as the last load is asked again, the temp tables are used
                    ' as they are and no Progress dialog appears.
                    If yearint = yearnum Then
                    Else
                        ' The temp tables are emptied first, as Load does, so that the new year's
                        ' rows replace those of a year loaded before instead of adding to them.
                        PrintProgress.emptytemp()
                        ' ShowDialog blocks until the Progress form closes. yearint is recorded,
                        ' and the temp tables read again, only after that form has finished.
                        Dim progressForm As Progress = New Progress
                        progressForm.StartPosition = FormStartPosition.CenterScreen
                        progressForm.ShowDialog()
                        yearint = yearnum
                        ' The temp tables are read again after the Progress form, so the grids
                        ' below see the rows for the new year.
                        TempOrderTableAdapter.sortbydate(Me.RakuRakuDataSet.TempOrder)
                        Try
                            TempExpenseTableAdapter.sortbydate(Me.RakuRakuDataSet.TempExpense)
                        Catch er As Exception
                            MessageBox.Show(er.Message)
                        End Try
                    End If
                    ' This Refresh paints the box over everything drawn so far, including the grid
                    ' from the top of the handler. That is why the whole grid is drawn again here
                    ' before any bar.
                    GraphBox.Refresh()
                    g.DrawLine(borderpen, 0, 0, 600, 0)
                    g.DrawLine(borderpen, 0, 50, 600, 50)
                    g.DrawLine(borderpen, 0, 100, 600, 100)
                    g.DrawLine(borderpen, 0, 150, 600, 150)
                    g.DrawLine(borderpen, 0, 200, 600, 200)
                    g.DrawLine(borderpen2, 0, 250, 600, 250)
                    g.DrawLine(borderpen, 0, 300, 600, 300)
                    g.DrawLine(borderpen, 0, 350, 600, 350)
                    g.DrawLine(borderpen, 0, 400, 600, 400)
                    g.DrawLine(borderpen, 0, 450, 600, 450)
                    g.DrawLine(borderpen, 0, 499, 600, 499)
                    g.DrawLine(borderpen, 0, 500, 0, 0)
                    g.DrawLine(borderpen, 50, 500, 50, 0)
                    g.DrawLine(borderpen, 100, 500, 100, 0)
                    g.DrawLine(borderpen, 150, 500, 150, 0)
                    g.DrawLine(borderpen, 200, 500, 200, 0)
                    g.DrawLine(borderpen, 250, 500, 250, 0)
                    g.DrawLine(borderpen, 300, 500, 300, 0)
                    g.DrawLine(borderpen, 350, 500, 350, 0)
                    g.DrawLine(borderpen, 400, 500, 400, 0)
                    g.DrawLine(borderpen, 450, 500, 450, 0)
                    g.DrawLine(borderpen, 500, 500, 500, 0)
                    g.DrawLine(borderpen, 550, 500, 550, 0)
                    g.DrawLine(borderpen, 599, 500, 599, 0)

                    ' The temp tables use the same cell layout as the current-year grids: order
                    ' amount in cell 2 with the date in cell 0, and expense amount in cell 1.
                    If displaybox.Text = "年間売上・年間支出" Then
                        '売上の金額の最大値を出す
                        For tmpo As Integer = 0 To TempOrderDataGridView.Rows.Count - 1
                            sumsales2 += TempOrderDataGridView.Rows(tmpo).Cells(2).Value
                        Next tmpo
                        salesLabel.Text = "\" & sumsales2.ToString("#,###")

                        '支出の金額の最大値を出す
                        For tmpe As Integer = 0 To TempExpenseDataGridView.Rows.Count - 1
                            sumexpense2 += TempExpenseDataGridView.Rows(tmpe).Cells(1).Value
                        Next tmpe
                        expenseLabel.Text = "\" & sumexpense2.ToString("#,###")
                        noname.Text = "　　　　　"
                        profit.Text = "\" & (sumsales2 - sumexpense2).ToString("#,###")
                        If sumsales2 - sumexpense2 < 0 Then
                            profit.ForeColor = Color.Red
                        Else
                            profit.ForeColor = Color.Black
                        End If
                        PictureBox1.BackColor = Color.MidnightBlue  '売上は中線を暗い青色
                        PictureBox2.BackColor = Color.Crimson  '支出は中線を深紅色
                        L1.Text = "売上："
                        L2.Text = "支出："
                        noname.Text = "　　　　　　　"
                        ' As in the current-year chart, the larger total becomes a shared scale
                        ' for both series. sumsales2 no longer holds the sales total after this.
                        If sumsales2 < sumexpense2 Then
                            sumsales2 = sumexpense2
                        End If
                        ' Orders are bucketed by the month of their cell 0 date. The year in that
                        ' date is not checked, so every row in TempOrder counts.
                        For counter As Integer = 0 To TempOrderDataGridView.Rows.Count - 1
                            '  売上の月ごとに表示

                            If Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 1 Then
                                salesM1 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 2 Then
                                salesM2 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 3 Then
                                salesM3 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 4 Then
                                salesM4 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 5 Then
                                salesM5 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 6 Then
                                salesM6 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 7 Then
                                salesM7 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 8 Then
                                salesM8 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 9 Then
                                salesM9 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 10 Then
                                salesM10 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 11 Then
                                salesM11 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 12 Then
                                salesM12 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            End If

                        Next counter
                        ' The axis labels sit at the top line and at 70, 50 and 30 percent of the
                        ' shared scale.
                        maxbox.Text = "\" & sumsales2.ToString("#,###")
                        sevenbox.Text = "\" & Int(sumsales2 * 0.7).ToString("#,###")

                        halfbox.Text = "\" & Int(sumsales2 * 0.5).ToString("#,###")

                        thirdbox.Text = "\" & Int(sumsales2 * 0.3).ToString("#,###")

                        '一番大きい値 = salesnum となった
                        'あとは各数値を   salesnumを500としたときの比例式で計算する。
                        '     全体の数：500       = ひひたいｋかずち：　?
                        ' 0の場合は特別に500とする。


                        '     全体の数：500       = ひひたいｋかずち：　?
                        '    なので
                        '    500 / 全体の数　* ヒヒタイカズチ     = ?
                        If salesM1 = 0 Then
                            salesM1 = 500
                        Else
                            salesM1 = CInt(500 - Int(salesM1 / sumsales2 * 500))
                        End If
                        If salesM2 = 0 Then
                            salesM2 = 500
                        Else
                            salesM2 = CInt(500 - Int(salesM2 / sumsales2 * 500))
                        End If
                        If salesM3 = 0 Then
                            salesM3 = 500
                        Else
                            salesM3 = CInt(500 - Int(salesM3 / sumsales2 * 500))
                        End If
                        If salesM4 = 0 Then
                            salesM4 = 500
                        Else
                            salesM4 = CInt(500 - Int(salesM4 / sumsales2 * 500))
                        End If
                        If salesM5 = 0 Then
                            salesM5 = 500
                        Else
                            salesM5 = CInt(500 - Int(salesM5 / sumsales2 * 500))
                        End If
                        If salesM6 = 0 Then
                            salesM6 = 500
                        Else
                            salesM6 = CInt(500 - Int(salesM6 / sumsales2 * 500))
                        End If
                        If salesM7 = 0 Then
                            salesM7 = 500
                        Else
                            salesM7 = CInt(500 - Int(salesM7 / sumsales2 * 500))
                        End If
                        If salesM8 = 0 Then
                            salesM8 = 500
                        Else
                            salesM8 = CInt(500 - Int(salesM8 / sumsales2 * 500))
                        End If
                        If salesM9 = 0 Then
                            salesM9 = 500
                        Else
                            salesM9 = CInt(500 - Int(salesM9 / sumsales2 * 500))
                        End If
                        If salesM10 = 0 Then
                            salesM10 = 500
                        Else
                            salesM10 = CInt(500 - Int(salesM10 / sumsales2 * 500))
                        End If
                        If salesM11 = 0 Then
                            salesM11 = 500
                        Else
                            salesM11 = CInt(500 - Int(salesM11 / sumsales2 * 500))
                        End If
                        If salesM12 = 0 Then
                            salesM12 = 500
                        Else
                            salesM12 = CInt(500 - Int(salesM12 / sumsales2 * 500))
                        End If
                        '線の数値が出るよ
                        ' 月にして下におろします。 12-最初の数値 　　８月が買ったら４になる
                        g.DrawLine(linepen, 15, 500, 15, salesM1)
                        g.DrawLine(linepen, 65, 500, 65, salesM2)
                        g.DrawLine(linepen, 115, 500, 115, salesM3)
                        g.DrawLine(linepen, 165, 500, 165, salesM4)
                        g.DrawLine(linepen, 215, 500, 215, salesM5)
                        g.DrawLine(linepen, 265, 500, 265, salesM6)
                        g.DrawLine(linepen, 315, 500, 315, salesM7)
                        g.DrawLine(linepen, 365, 500, 365, salesM8)
                        g.DrawLine(linepen, 415, 500, 415, salesM9)
                        g.DrawLine(linepen, 465, 500, 465, salesM10)
                        g.DrawLine(linepen, 515, 500, 515, salesM11)
                        g.DrawLine(linepen, 565, 500, 565, salesM12)

                        'たんいたすう
                        salesM1 = 0
                        salesM2 = 0
                        salesM3 = 0
                        salesM4 = 0
                        salesM5 = 0
                        salesM6 = 0
                        salesM7 = 0
                        salesM8 = 0
                        salesM9 = 0
                        salesM10 = 0
                        salesM11 = 0
                        salesM12 = 0

                        '支出用
                        For counter2 As Integer = 0 To TempExpenseDataGridView.Rows.Count - 1

                            If Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 1 Then
                                salesM1 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 2 Then
                                salesM2 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 3 Then
                                salesM3 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 4 Then
                                salesM4 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 5 Then
                                salesM5 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 6 Then
                                salesM6 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 7 Then
                                salesM7 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 8 Then
                                salesM8 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 9 Then
                                salesM9 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 10 Then
                                salesM10 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 11 Then
                                salesM11 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            ElseIf Month(CDate(TempExpenseDataGridView.Rows(counter2).Cells(0).Value)) = 12 Then
                                salesM12 += TempExpenseDataGridView.Rows(counter2).Cells(1).Value
                            End If

                        Next counter2

                        ' The same scale keeps expense bars comparable with the sales bars just
                        ' drawn.
                        If salesM1 = 0 Then
                            salesM1 = 500
                        Else
                            salesM1 = CInt(500 - Int(salesM1 / sumsales2 * 500))
                        End If
                        If salesM2 = 0 Then
                            salesM2 = 500
                        Else
                            salesM2 = CInt(500 - Int(salesM2 / sumsales2 * 500))
                        End If
                        If salesM3 = 0 Then
                            salesM3 = 500
                        Else
                            salesM3 = CInt(500 - Int(salesM3 / sumsales2 * 500))
                        End If
                        If salesM4 = 0 Then
                            salesM4 = 500
                        Else
                            salesM4 = CInt(500 - Int(salesM4 / sumsales2 * 500))
                        End If
                        If salesM5 = 0 Then
                            salesM5 = 500
                        Else
                            salesM5 = CInt(500 - Int(salesM5 / sumsales2 * 500))
                        End If
                        If salesM6 = 0 Then
                            salesM6 = 500
                        Else
                            salesM6 = CInt(500 - Int(salesM6 / sumsales2 * 500))
                        End If
                        If salesM7 = 0 Then
                            salesM7 = 500
                        Else
                            salesM7 = CInt(500 - Int(salesM7 / sumsales2 * 500))
                        End If
                        If salesM8 = 0 Then
                            salesM8 = 500
                        Else
                            salesM8 = CInt(500 - Int(salesM8 / sumsales2 * 500))
                        End If
                        If salesM9 = 0 Then
                            salesM9 = 500
                        Else
                            salesM9 = CInt(500 - Int(salesM9 / sumsales2 * 500))
                        End If
                        If salesM10 = 0 Then
                            salesM10 = 500
                        Else
                            salesM10 = CInt(500 - Int(salesM10 / sumsales2 * 500))
                        End If
                        If salesM11 = 0 Then
                            salesM11 = 500
                        Else
                            salesM11 = CInt(500 - Int(salesM11 / sumsales2 * 500))
                        End If
                        If salesM12 = 0 Then
                            salesM12 = 500
                        Else
                            salesM12 = CInt(500 - Int(salesM12 / sumsales2 * 500))
                        End If
                        'n線の数値が出るよ
                        ' 月にして下におろします。 12-最初の数値 　　８月が買ったら４になる
                        g.DrawLine(linepen2, 35, 500, 35, salesM1)
                        g.DrawLine(linepen2, 85, 500, 85, salesM2)
                        g.DrawLine(linepen2, 135, 500, 135, salesM3)
                        g.DrawLine(linepen2, 185, 500, 185, salesM4)
                        g.DrawLine(linepen2, 235, 500, 235, salesM5)
                        g.DrawLine(linepen2, 285, 500, 285, salesM6)
                        g.DrawLine(linepen2, 335, 500, 335, salesM7)
                        g.DrawLine(linepen2, 385, 500, 385, salesM8)
                        g.DrawLine(linepen2, 435, 500, 435, salesM9)
                        g.DrawLine(linepen2, 485, 500, 485, salesM10)
                        g.DrawLine(linepen2, 535, 500, 535, salesM11)
                        g.DrawLine(linepen2, 585, 500, 585, salesM12)

                    Else
                        ' The quote doubling keeps the category name a single literal inside the
                        ' filter expression on TempOrder.
                        TempOrderBindingSource.Filter = "商品カテゴリ = '" & displaybox.Text.Replace("'", "''") & "'"
                        'カテゴリ商品の表示額とその表示エリア。
                        If TempOrderDataGridView.Rows.Count <= 0 Then
                            Exit Sub
                        End If

                        ' The total and the monthly buckets are built in the same pass over the
                        ' filtered rows.
                        For counter As Integer = 0 To TempOrderDataGridView.Rows.Count - 1
                            sumsales2 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            If Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 1 Then
                                salesM1 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 2 Then
                                salesM2 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 3 Then
                                salesM3 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 4 Then
                                salesM4 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 5 Then
                                salesM5 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 6 Then
                                salesM6 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 7 Then
                                salesM7 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 8 Then
                                salesM8 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 9 Then
                                salesM9 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 10 Then
                                salesM10 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 11 Then
                                salesM11 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            ElseIf Month(CDate(TempOrderDataGridView.Rows(counter).Cells(0).Value)) = 12 Then
                                salesM12 += TempOrderDataGridView.Rows(counter).Cells(2).Value
                            End If
                        Next counter


                        ' Only the lower swatch and label pair is used, showing the category's
                        ' sales total under the 売上 caption.
                        PictureBox2.BackColor = Color.SeaGreen
                        salesLabel.Text = ""
                        expenseLabel.Text = "\" & sumsales2.ToString("#,###")
                        profit.Text = ""

                        L1.Text = ""
                        L2.Text = "売上："

                        ' The axis labels are fractions of the category's own yearly total, since
                        ' no expense series shares the chart.
                        maxbox.Text = "\" & sumsales2.ToString("#,###")
                        sevenbox.Text = "\" & Int(sumsales2 * 0.7).ToString("#,###")

                        halfbox.Text = "\" & Int(sumsales2 * 0.5).ToString("#,###")

                        thirdbox.Text = "\" & Int(sumsales2 * 0.3).ToString("#,###")

                        '一番大きい値 = salesnum となった
                        'あとは各数値を   salesnumを500としたときの比例式で計算する。
                        '     全体の数：500       = ひひたいｋかずち：　?
                        ' 0の場合は特別に500とする。


                        '     全体の数：500       = ひひたいｋかずち：　?
                        '    なので
                        '    500 / 全体の数　* ヒヒタイカズチ     = ?
                        If salesM1 = 0 Then
                            salesM1 = 500
                        Else
                            salesM1 = CInt(500 - Int(salesM1 / sumsales2 * 500))
                        End If
                        If salesM2 = 0 Then
                            salesM2 = 500
                        Else
                            salesM2 = CInt(500 - Int(salesM2 / sumsales2 * 500))
                        End If
                        If salesM3 = 0 Then
                            salesM3 = 500
                        Else
                            salesM3 = CInt(500 - Int(salesM3 / sumsales2 * 500))
                        End If
                        If salesM4 = 0 Then
                            salesM4 = 500
                        Else
                            salesM4 = CInt(500 - Int(salesM4 / sumsales2 * 500))
                        End If
                        If salesM5 = 0 Then
                            salesM5 = 500
                        Else
                            salesM5 = CInt(500 - Int(salesM5 / sumsales2 * 500))
                        End If
                        If salesM6 = 0 Then
                            salesM6 = 500
                        Else
                            salesM6 = CInt(500 - Int(salesM6 / sumsales2 * 500))
                        End If
                        If salesM7 = 0 Then
                            salesM7 = 500
                        Else
                            salesM7 = CInt(500 - Int(salesM7 / sumsales2 * 500))
                        End If
                        If salesM8 = 0 Then
                            salesM8 = 500
                        Else
                            salesM8 = CInt(500 - Int(salesM8 / sumsales2 * 500))
                        End If
                        If salesM9 = 0 Then
                            salesM9 = 500
                        Else
                            salesM9 = CInt(500 - Int(salesM9 / sumsales2 * 500))
                        End If
                        If salesM10 = 0 Then
                            salesM10 = 500
                        Else
                            salesM10 = CInt(500 - Int(salesM10 / sumsales2 * 500))
                        End If
                        If salesM11 = 0 Then
                            salesM11 = 500
                        Else
                            salesM11 = CInt(500 - Int(salesM11 / sumsales2 * 500))
                        End If
                        If salesM12 = 0 Then
                            salesM12 = 500
                        Else
                            salesM12 = CInt(500 - Int(salesM12 / sumsales2 * 500))
                        End If
                        '線の数値が出るよ
                        ' 月にして下におろします。 12-最初の数値 　　８月が買ったら４になる
                        g.DrawLine(linepen3, 25, 500, 25, salesM1)
                        g.DrawLine(linepen3, 75, 500, 75, salesM2)
                        g.DrawLine(linepen3, 125, 500, 125, salesM3)
                        g.DrawLine(linepen3, 175, 500, 175, salesM4)
                        g.DrawLine(linepen3, 225, 500, 225, salesM5)
                        g.DrawLine(linepen3, 275, 500, 275, salesM6)
                        g.DrawLine(linepen3, 325, 500, 325, salesM7)
                        g.DrawLine(linepen3, 375, 500, 375, salesM8)
                        g.DrawLine(linepen3, 425, 500, 425, salesM9)
                        g.DrawLine(linepen3, 475, 500, 475, salesM10)
                        g.DrawLine(linepen3, 525, 500, 525, salesM11)
                        g.DrawLine(linepen3, 575, 500, 575, salesM12)
                    End If

                    '     全体の数：500       = ひひたいｋかずち：　?
                    '    なので
                    '    500 / 全体の数　* ヒヒタイカズチ     = ?
            End If
        End If

        Finally
            ' This runs on every exit from the Try, whether normal, by Exit Sub or by exception.
            ' It disposes the pens, then the brushes they were made from, then the Graphics from
            ' CreateGraphics.
            linepen.Dispose()
            linepen2.Dispose()
            linepen3.Dispose()
            borderpen.Dispose()
            borderpen2.Dispose()
            linebrush.Dispose()
            linebrush2.Dispose()
            linebrush3.Dispose()
            linebrush4.Dispose()
            g.Dispose()
        End Try
    End Sub
End Class
