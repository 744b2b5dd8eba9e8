''' <summary>
''' Launches the print and report dialogs. Each button creates a new form, centers it and shows it
''' modally, so the menu waits until that form closes. Buttons that open YearChoice, Billing or Slip
''' first store a code in the shared printnum field. The two buttons that open Slip are disabled on
''' load.
''' </summary>
Public Class PrintMenu
    ''' <summary>
    ''' Shared, so one value serves the whole program. 1 and 2 precede YearChoice, 3 precedes
    ''' Billing, and 4 and 5 precede Slip. It is never reset, so it keeps the last code set.
    ''' </summary>
    Public Shared printnum As Integer

    Private Sub CustomerListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerListbtn.Click
        Dim PC As New PrintCustomer()
        PC.StartPosition = FormStartPosition.CenterScreen
        PC.ShowDialog()

    End Sub

    Private Sub SenderListbtn_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles SenderListbtn.Click
        Dim PS As New PrintSenderList()
        PS.StartPosition = FormStartPosition.CenterScreen
        PS.ShowDialog()
    End Sub

    Private Sub ItemListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemListbtn.Click
        Dim PI As New PrintItemList()
        PI.StartPosition = FormStartPosition.CenterScreen
        PI.ShowDialog()
    End Sub

    Private Sub SalesListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesListbtn.Click
        ' Sales and expenses open the same YearChoice form, so only this code (1 here, 2 for
        ' expenses) tells the two clicks apart.
        printnum = 1
        Dim YC As New YearChoice()
        YC.StartPosition = FormStartPosition.CenterScreen
        YC.ShowDialog()

    End Sub

    Private Sub ExpenseListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpenseListbtn.Click
        printnum = 2
        Dim YC As New YearChoice()
        YC.StartPosition = FormStartPosition.CenterScreen
        YC.ShowDialog()

    End Sub

    Private Sub NewOrderListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewOrderListbtn.Click
        Dim PN As New PrintNewOrderList()
        PN.StartPosition = FormStartPosition.CenterScreen
        PN.ShowDialog()
    End Sub

    Private Sub OrderListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderListbtn.Click
        Dim PO As New PrintOrderList()
        PO.StartPosition = FormStartPosition.CenterScreen
        PO.ShowDialog()
    End Sub

    Private Sub BillingListbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BillingListbtn.Click
        printnum = 3

        Dim BI As New Billing()
        BI.StartPosition = FormStartPosition.CenterScreen
        BI.ShowDialog()

    End Sub

    Private Sub Kuronekobtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kuronekobtn.Click
        printnum = 4

        Dim SL As New Slip()
        SL.StartPosition = FormStartPosition.CenterScreen
        SL.ShowDialog()
    End Sub

    Private Sub Pericanbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pericanbtn.Click
        ' This handler matches the one above except for the code, 5 instead of 4.
        printnum = 5

        Dim SL As New Slip()
        SL.StartPosition = FormStartPosition.CenterScreen
        SL.ShowDialog()

    End Sub

    Private Sub PrintMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' With both Slip buttons disabled, codes 4 and 5 cannot be set by a click until Enabled is
        ' set back to True.
        Kuronekobtn.Enabled = False
        Pericanbtn.Enabled = False
    End Sub

End Class
