' Shows approved purchase orders and records the receipt of their detail lines into a chosen
' store, under a chosen employee, waybill number and SRA number. Form Load fills the order list
' and the supplier, employee and store combos. Clicking an order, or moving through the list with
' the arrow keys, copies its id, status, amount and supplier into form fields and loads its detail
' lines. Checking detail lines totals their remaining quantity and enables the Receive button.
' Receive posts the order header first and then each checked line. The date presets, the pickers
' and the search box reload the order list, and several query functions return DataTables keyed by
' the same OrderID field.
Imports LansaVex

Public Class UIReceivePurchaseOrders
    ''' <summary>
    ''' Supplier of the selected order, copied in GetLvOrderObjects; receiving uses it to build the
    ''' supplier object.
    ''' </summary>
    Dim Supplierid As Integer
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, _
    False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, _
    True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim chequeFlag As Boolean
    ''' <summary>
    ''' Key of the currently selected order; it stays 0 until an order is clicked. It is written
    ''' only by GetLvOrderObjects and read by the detail loaders, the DataTable queries and the
    ''' receive, convert and past-order actions.
    ''' </summary>
    Dim OrderID As Integer
    Dim bankid As Short = 0
    Dim chequeNo As String
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim bnkAccountItem As Short = 0
    Dim CraccType As String = ""

    ''' <summary>
    ''' Set only by the constructor that takes a charge id.
    ''' </summary>
    Dim ChargeID As Integer

    ''' <summary>
    ''' Status of the selected order, copied in GetLvOrderObjects; ToolStripButton2_Click converts
    ''' only when it equals "APPROVED".
    ''' </summary>
    Dim billStatus As String
    ''' <summary>
    ''' Identifies the detail line that deleteDetailInfo deletes.
    ''' </summary>
    Dim billDetailID As Integer

    Dim TransNo As Integer = 0

    Dim curID As Integer = 0
    ''' <summary>
    ''' Holds the currency id returned by selectcurrency in ToolStripButton2_Click.
    ''' </summary>
    Dim localcurID As Integer = 0
    ''' <summary>
    ''' Shared connection wrapper used by every DataTable query below; each query closes the
    ''' connection in its Finally block, so no open connection carries over between calls.
    ''' </summary>
    Dim mycon As New conn


    '======================================================
    ' Public Sub New()
    ' ------------------
    'Default constructor 
    '======================================================
    Public Sub New()
        ' InitializeComponent must run before loadSuppliers, because loadSuppliers fills
        ' cboSupplier and that control exists only after InitializeComponent; form Load fills the
        ' supplier combo again later.
        MyBase.New()
        InitializeComponent()
        loadSuppliers()
    End Sub
    '======================================================
    ' Public Sub New(ByVal PSupplier As String)
    ' ------------------
    'Constructor preselecting a supplier 
    '======================================================
    Public Sub New(ByVal PSupplier As String)
        MyBase.New()
        InitializeComponent()
        loadSuppliers()
        ' Runs after loadSuppliers, so the given text is set on a combo that already holds the
        ' supplier list.
        cboSupplier.Text = PSupplier
        lblMessage.Text = ""
    End Sub
    '======================================================
    ' Public Sub New(ByVal vChargeID As integer)
    ' ------------------
    'Constructor with a charge 
    '======================================================
    Public Sub New(ByVal vChargeID As Integer)
        MyBase.New()
        InitializeComponent()
        loadSuppliers()
        ChargeID = vChargeID
        lblMessage.Text = ""
    End Sub


    '======================================================
    ' Private Sub loadOrders()
    '------------------
    ' loads approved orders into lvPurchaseOrders
    '======================================================
    Private Sub loadOrders()
        ' The purchaseorder built from zeros and Nothing only gives access to
        ' selectApprovedOrders; SetObjects replaces the whole list content with the returned
        ' ArrayList.
        Dim aporder As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
        Dim OList As ArrayList
        OList = aporder.selectApprovedOrders
        lvPurchaseOrders.SetObjects(OList)
    End Sub

    '======================================================
    ' Private Sub loadOrderDetails()
    '------------------
    ' loads the order's details into lvBillDetails
    '======================================================
    Private Sub loadOrderDetails()
        ' The nested purchaseorder carries the current OrderID and is the only non-default value,
        ' so it decides which order's lines come back; with OrderID 0 no order has been picked
        ' yet.
        Dim aporderdetail As New purchaseorderdetail(0, 0, New purchaseorder(OrderID, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing), Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
        Dim OList As ArrayList
        OList = aporderdetail.selectOrderdetailByOrder
        lvBillDetails.SetObjects(OList)

    End Sub
    '======================================================
    ' Private Sub PaymentList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '------------------
    ' user intitated
    '
    '======================================================
    Private Sub PaymentList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The approved orders load first, then the three combos; loadSuppliers also ran in the
        ' constructor.
        loadOrders()
        loadSuppliers()
        loadEmployees()
        loadStores()
    End Sub

    '======================================================
    ' Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
    '------------------
    ' user intitated
    '
    '======================================================
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps the range from inverting. If From is moved to the 10th while To is the 5th, To
            ' is pulled forward to the 10th. The dtpTo handler below does the same in the other
            ' direction.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    '======================================================
    ' Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
    '------------------
    ' user intitated
    '
    '======================================================
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            ' Mirror of the From handler: a To earlier than From drags From back to the same day.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    '======================================================
    ' Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
    '------------------
    ' user intitated
    '
    '======================================================
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            ' Each preset sets both pickers and then calls btnRefresh.PerformClick, so the order
            ' list reloads for the new range without another click. Setting Value in code does not
            ' raise CloseUp, so the two handlers above are not involved.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim theDay As Integer = 1
                ' DaysInMonth gives the last day, so in a leap-year February the range runs from
                ' day 1 to day 29.
                Dim daysNum As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim dte As DateTime = New DateTime(Now.Year, Now.Month, 1)
                Dim dte2 As DateTime = New DateTime(Now.Year, Now.Month, daysNum)
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim theDay As Integer = 1
                Dim daysNum As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim dte As DateTime = New DateTime(Now.Year, Now.Month, 1)
                Dim dte2 As DateTime = DateTime.Today
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim ts As New TimeSpan(1)
                Dim dte As DateTime = Now.Date.Subtract(ts)
                dtpFrom.Value = dte
                dtpTo.Value = dte
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim theDay As Integer = 1
                ' In January, Month - 1 gives 0. That becomes month 12 of the previous year, so
                ' the range covers all of the previous December.
                Dim theMonth As Integer = Now.Month - 1
                Dim theYear As Integer
                If theMonth = 0 Then
                    theMonth = 12
                    theYear = Now.Year - 1
                Else
                    theYear = Now.Year
                End If
                Dim dte As DateTime = New DateTime(theYear, theMonth, 1)
                Dim daysNum As Integer = DateTime.DaysInMonth(theYear, theMonth)
                Dim dte2 As DateTime = New DateTime(theYear, theMonth, daysNum)
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim dte As DateTime = New DateTime(Now.Year, 1, 1)
                Dim dte2 As DateTime = New DateTime(Now.Year, 12, 31)
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim dte As DateTime = New DateTime(Now.Year - 1, 1, 1)
                Dim dte2 As DateTime = New DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim dte As DateTime = New DateTime(Now.Year, 1, 1)
                Dim dte2 As DateTime = DateTime.Today
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim dte As DateTime = New DateTime(Now.Year - 1, 1, 1)
                ' Ends on today's day and month one year back; for day 15 of month 3, the range is
                ' day 1 of month 1 to day 15 of month 3 of the previous year. AddYears turns a 29
                ' February into 28 February.
                Dim dte2 As DateTime = DateTime.Today.AddYears(-1)
                dtpFrom.Value = dte
                dtpTo.Value = dte2
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub calc_total_amountOrder()

    End Sub


    ''' <summary>
    ''' Deletes the line whose id is in billDetailID and shows a message only when deleteOrderDetail
    ''' returns 1. It then re-enables the order list, disables the delete button and removes
    ''' SelectedItems(0) from lvBillDetails, so a detail row must be selected when this runs.
    ''' </summary>
    Private Sub deleteDetailInfo()
        Dim aporderdetail As New purchaseorderdetail(0, 0, Nothing, Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
        aporderdetail.billdetailid = billDetailID
        If aporderdetail.deleteOrderDetail = 1 Then
            lblMessage.Text = "Delete Successful"
        End If
        lvPurchaseOrders.Enabled = True
        btnDeleteDetail.Enabled = False
        lvBillDetails.SelectedItems(0).Remove()
    End Sub

    '======================================================
    ' Private Sub loadDetails()
    '------------------
    ' loads the order's details into lvBillDetails and selects them all
    '   values : OrderID -> defines details to load
    '======================================================
    Private Sub loadDetails()
        ' Same query as loadOrderDetails, but it also selects every returned row.
        Dim apOrderdetail As New purchaseorderdetail(0, 0, New purchaseorder(OrderID, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing), Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
        Dim OList As ArrayList
        OList = apOrderdetail.selectOrderdetailByOrder
        lvBillDetails.SetObjects(OList)
        lvBillDetails.SelectAll()
    End Sub
    ''' <summary>
    ''' Each loader passes its combo to a new loadsticombos helper. The store and employee
    ''' selections then set StoreID and EmpID through their SelectedIndexChanged handlers.
    ''' </summary>
    Private Sub loadSuppliers()
        Dim loaden As New loadsticombos
        loaden.loadSuppliersBySupplier(cboSupplier)
    End Sub
    Private Sub loadStores()
        Dim loadstr As New loadsticombos
        loadstr.loadStorelocations(cboStore)
    End Sub
    Private Sub loadEmployees()
        Dim loaden As New loadsticombos
        loaden.loademployees(cboReceivedBy)
    End Sub

    '======================================================
    ' Private Sub cboSupplier_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.SelectionChangeCommitted
    '------------------
    ' user intitated
    '======================================================
    Private Sub cboSupplier_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.SelectionChangeCommitted
        Try
        Catch ex As Exception

        End Try
    End Sub

    '======================================================
    ' Private Sub cboSupplier_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.TextChanged
    '------------------
    ' program intitated
    '
    '======================================================
    Private Sub cboSupplier_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.TextChanged
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' One purchaseorder object is reused for every checked order; only Billid changes between
        ' calls.
        Dim anitem As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
        Try
            If lvPurchaseOrders.CheckedItems.Count = 0 Then
                MsgBox("Select Order to Approve")
                Exit Sub
            End If
            Dim resp As MsgBoxResult = MsgBox("Please confirm Approval", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Approval")
            If resp = MsgBoxResult.Ok Then
                Dim cnt As Integer = 0
                ' Orders are approved in checked order. The first ApproveOrder that returns False
                ' ends the sub, so later orders are not tried and the detail list is not cleared.
                ' Exceptions are swallowed.
                For Each aitem As purchaseorder In lvPurchaseOrders.CheckedObjects
                    anitem.Billid = aitem.Billid
                    If anitem.ApproveOrder = True Then
                    Else
                        Exit Sub
                    End If
                Next
                lvBillDetails.Items.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim acurrency As New currency(0, "")
            acurrency = acurrency.selectcurrency
            ' Looks up the currency id through selectcurrency before asking for confirmation.
            localcurID = acurrency.currencyid
            'determine if item must be converted 
            Dim resp As MsgBoxResult = MsgBox("Please confirm Conversion: " & If(convToLocal, "Will be converted to Local Currency", " "), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order to purchaseorder")
            If resp = MsgBoxResult.Ok Then
                If billStatus = "APPROVED" Then
                    ' Converts only when the selected order's status is "APPROVED", using OrderID
                    ' and the current user; for any other status nothing happens after OK.
                    Dim aPurchaseOrder As New purchaseorder(OrderID, 0, 0, 0, Nothing, Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, _
                    False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, _
                    True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
                    aPurchaseOrder.ConvertToBill()

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsbtnNewPurchaseOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the entry form modally; the order list is not reloaded when it closes.
        Dim frm As New UIEnterPurchaseOrder
        frm.ShowDialog()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lvpurchaseorders_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvPurchaseOrders.KeyUp
        Try
            ' Arrow keys change the selection without raising Click, so the click handler is
            ' called directly to keep the detail list in step with the highlighted order.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvpurchaseorders_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    '======================================================
    'Private Function companydetails() As DataTable
    '-------------------
    'Purpose: Loads the company details
    '======================================================
    Private Function companydetails() As DataTable
        ' When connect returns False, control falls through to the final Return Nothing; an
        ' exception also returns Nothing, so callers must check for Nothing. Finally runs on every
        ' path, including after Return dt, so the connection is closed and the command disposed
        ' each time.
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                da = New MySql.Data.MySqlClient.MySqlDataAdapter(mycommand)
                da.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Joins the order to freightcurrencies through currencyid and returns the exchange rate, the
    ''' symbol and freightcurrency renamed to currencyname. It follows the same Nothing and cleanup
    ''' rules as companydetails. If OrderID matches no order, the table comes back with no rows.
    ''' </summary>
    Function currency() As DataTable
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter

        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "SELECT exchangerate,currencysymbol,freightcurrency AS currencyname FROM purchaseorders ec  " _
                                & "INNER JOIN freightcurrencies fc ON (ec.currencyid = fc.freightcurrencyid) " _
                                & "where  ec.OrderID = @OrderID"
                    .CommandType = CommandType.Text
                    ' OrderID is passed as a parameter rather than concatenated into the SQL text.
                    .Parameters.AddWithValue("@OrderID", OrderID)

                End With
                da = New MySql.Data.MySqlClient.MySqlDataAdapter(mycommand)
                da.Fill(dt)
                Return dt

            End If

        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
        Return Nothing
    End Function


    '======================================================
    'Public Function fillDT() As DataTable
    '-------------------
    'Purpose: Loads the purchase order header
    '======================================================
    Function fillDT() As DataTable
        ' Calls the stored procedure selectPurchaseOrderByID with pOrderID, following the same
        ' connect, fill and close pattern and the same Nothing results.
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectPurchaseOrderByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)
                End With
                da = New MySql.Data.MySqlClient.MySqlDataAdapter(mycommand)
                da.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
        Return Nothing
    End Function
    '======================================================
    'Public Function fillDTDetails() As DataTable
    '-------------------
    'Purpose: Loads the purchase order details
    '======================================================
    Function fillDTDetails() As DataTable
        ' Same pattern as fillDT, calling selectPurchaseOrderDetailsByID for the current OrderID.
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectPurchaseOrderDetailsByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)
                End With
                da = New MySql.Data.MySqlClient.MySqlDataAdapter(mycommand)
                da.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
        Return Nothing
    End Function

    '======================================================
    'Public Function selectOrderTaxes() As DataTable
    '-------------------
    'Purpose: Loads the purchase order taxes
    '======================================================
    Function selectOrderTaxes() As DataTable
        ' Same pattern again; in addition, the Finally block clears the command's parameters
        ' before closing the connection.
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt As New DataTable
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Try
            If mycon.connect Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "selectOrderTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)
                End With
                da = New MySql.Data.MySqlClient.MySqlDataAdapter(mycommand)
                da.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            mycommand.Parameters.Clear()
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()

        End Try
        Return Nothing
    End Function

    Private Sub cmuSaveAsPDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmuReceivePastOrder.Click
        ' Builds a purchaseorder from OrderID, the amount in lblTotalAmt converted to Decimal, the
        ' supplier, the current user and the received date. lblTotalAmt must hold numeric text, as
        ' set when an order is clicked, and this handler has no Try, so a failed conversion
        ' propagates.
        Dim pastOrder As New purchaseorder(OrderID, CType(lblTotalAmt.Text, Decimal), 0, 0, New supplier(Supplierid, "", "", "", "", "", "", "", "", 0, ""), Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, _
        False, False, False, False, False, False, False, False, False, False, False, False, False, False, _
        False, True, True, False, True, True, _
        False, False, False, False, False, False, False, False, False, False, False, False), "", dtpDateReceived.Value.Date, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
        ' After a successful receipt the approved list is reloaded and the old detail rows are
        ' removed.
        If pastOrder.ReceivePastOrder Then
            loadOrders()
            lvBillDetails.Items.Clear()
        End If
    End Sub

    Private Sub EditPurchaseOrderToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditPurchaseOrderToolStripMenuItem.Click
        ' Opens the entry form with no order passed in.
        Dim frm As New UIEnterPurchaseOrder()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Empties the three receipt inputs after a successful receipt, so the next receipt needs new
    ''' values.
    ''' </summary>
    Private Sub cleaner()
        txtSRA.Text = ""
        txtWayBillNo.Text = ""
        txtStatusRemarks.Text = ""
    End Sub
    Private Sub btnReceived_Click_1(sender As Object, e As EventArgs) Handles btnReceived.Click
        ' This check runs before the Try. Both the SRA and waybill fields must be non-empty before
        ' anything else is checked.
        If (txtSRA.Text = "") Or (txtWayBillNo.Text = "") Then
            MsgBox("Please Enter SIV and Waybill No.")
            Exit Sub
        End If
        Try
            If lvBillDetails.CheckedItems.Count = 0 Then
                MsgBox("Select Item to Receive")
                Exit Sub
            End If
            Dim resp As MsgBoxResult = MsgBox("Please confirm Items Receipt", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Receiving Items")
            If resp = MsgBoxResult.Ok Then
                Dim cnt As Integer = 0
                ' Header for the receipt: id, total quantity from lblTotalQtyReceived, amount from
                ' lblTotalAmt, received date, supplier and current user.
                Dim nreq As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
                With nreq
                    .Billid = OrderID
                    ' lblTotalQtyReceived holds the TotalQty computed in
                    ' lvBillDetails_ItemChecked, so it matches the checked rows at the moment of
                    ' the click.
                    .BillQty = CInt(lblTotalQtyReceived.Text)
                    .Billamount = lblTotalAmt.Text
                    .BillDate = dtpDateReceived.Value.Date
                    .Supplier = New supplier(Supplierid, "", "", "", "", "", "", "", "", 0, "")
                    .user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, _
                    False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, _
                    True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                    ' Detail lines are posted only if the header receipt succeeds. EmpID and
                    ' StoreID are 0 when their combos were never changed.
                    If .ReceiveOrder(txtWayBillNo.Text, EmpID, StoreID, txtSRA.Text) Then
                        'load all chck items

                        Dim nDetail As New purchaseorderdetail(0, 0, Nothing, Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
                        ' One nDetail object is reused, and each checked row overwrites its
                        ' fields. The quantity is that row's QtyLeft, which may have been edited
                        ' in the grid. The first ReceiveOrderDetail that returns False ends the
                        ' sub: lines already posted stay posted, and the reload, the input
                        ' clearing and the detail clearing are skipped.
                        For Each aitem As purchaseorderdetail In lvBillDetails.CheckedObjects
                            With nDetail
                                .purchaseorder = nreq
                                .billdetailid = aitem.billdetailid
                                .TransactionRemarks = txtStatusRemarks.Text
                                .CostPrice = aitem.CostPrice
                                ' Only the product item id is copied from the row; the other
                                ' productItem fields are placeholders.
                                .mycharge = New productItem(aitem.mycharge.ProductItemid, "", "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
                                .Qty = aitem.QtyLeft
                                .Store = New location(StoreID, "", False, False)
                                .Waybill = txtWayBillNo.Text
                                .ReceivedBy = New employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", _
                                "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                                Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", _
                                "", "", "", False, False)
                                .SRANo = txtSRA.Text
                                .ReceivedDate = dtpDateReceived.Value.Date
                                .War = aitem.War
                                If .ReceiveOrderDetail Then
                                Else
                                    Exit Sub
                                End If
                            End With
                        Next

                        ' Reached only when every checked line was received.
                        loadOrders()
                        cleaner()
                    End If
                End With
                ' Runs whenever the user confirmed, including when ReceiveOrder returned False, so
                ' the user must click the order again to see its lines.
                lvBillDetails.Items.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Works like the approve handler, but it also stamps the received date and the status
        ' remarks from the form onto every checked order before RejectOrder.
        Dim anitem As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
        Try
            If lvPurchaseOrders.CheckedItems.Count = 0 Then
                MsgBox("Select Order to Reject")
                Exit Sub
            End If
            Dim resp As MsgBoxResult = MsgBox("Please confirm Rejection", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Rejection")
            If resp = MsgBoxResult.Ok Then
                Dim cnt As Integer = 0
                For Each aitem As purchaseorder In lvPurchaseOrders.CheckedObjects
                    anitem.Billid = aitem.Billid
                    anitem.StatusDate = dtpDateReceived.Value.Date
                    anitem.BillStatusRemarks = txtStatusRemarks.Text

                    If anitem.RejectOrder = True Then
                    Else
                        Exit Sub
                    End If
                Next
                lvBillDetails.Items.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnQueried_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same flow as the reject handler, calling QueryOrder for each checked order with the same
        ' date and remarks.
        Dim anitem As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
        Try
            If lvPurchaseOrders.CheckedItems.Count = 0 Then
                MsgBox("Select Order to Query")
                Exit Sub
            End If
            Dim resp As MsgBoxResult = MsgBox("Please confirm Rejection", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Query")
            If resp = MsgBoxResult.Ok Then
                Dim cnt As Integer = 0
                For Each aitem As purchaseorder In lvPurchaseOrders.CheckedObjects
                    anitem.Billid = aitem.Billid
                    anitem.StatusDate = dtpDateReceived.Value.Date
                    anitem.BillStatusRemarks = txtStatusRemarks.Text

                    If anitem.QueryOrder = True Then
                    Else
                        Exit Sub
                    End If
                Next
                lvBillDetails.Items.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Running totals rebuilt on every check change in lvBillDetails.
    ''' </summary>
    Private TotalAmt As Decimal = 0
    Private TotalQty As Integer = 0
    ''' <summary>
    ''' When True, ToolStripButton2_Click adds the local-currency note to its prompt.
    ''' </summary>
    Private convToLocal As Boolean
    ''' <summary>
    ''' Enables Receive only while at least one row is checked, then sums over all checked rows. Two
    ''' checked rows with QtyLeft 3 and 5 show 8 in lblTotalQtyReceived.
    ''' </summary>
    Private Sub lvBillDetails_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvBillDetails.ItemChecked
        Try
            If lvBillDetails.CheckedItems.Count > 0 Then
                btnReceived.Enabled = True
            Else
                btnReceived.Enabled = False
            End If
            ' Both totals are reset first because each event does a full recount instead of adding
            ' or subtracting one row.
            TotalAmt = 0
            TotalQty = 0

            For Each anitem As purchaseorderdetail In lvBillDetails.CheckedObjects
                TotalAmt += anitem.chargeamount
                TotalQty += anitem.QtyLeft
            Next
            lblTotalQtyReceived.Text = TotalQty

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkAddStore_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddStore.LinkClicked
        Try
            ' Opens the location dialog modally and then reloads cboStore, so a newly added store
            ' can be picked at once.
            UILocation.ShowDialog()
            loadStores()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvBillDetails_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvBillDetails.CellEditFinishing
        Try
            ' An empty quantity edit is cancelled, so the row keeps its previous QtyLeft.
            If e.Column.AspectName = "QtyLeft" Then
                If e.NewValue.ToString = String.Empty Then
                    e.Cancel = True
                End If
            End If
            If e.Column.AspectName = "War" Then
                ' For the War column, the editor is the StiComboBox built in CellEditStarting. Its
                ' text, whether typed or picked, is written straight into the row object through
                ' PutValue.
                If TypeOf e.Control Is Stimulsoft.Controls.StiComboBox Then
                    e.NewValue = CType(e.Control, Stimulsoft.Controls.StiComboBox).Text
                    If e.NewValue = "" Then
                        e.NewValue = ""
                    End If
                    e.Column.PutValue(e.RowObject, CType(e.Control, Stimulsoft.Controls.StiComboBox).Text)
                End If
                ' An empty War value cancels the edit.
                If e.NewValue.ToString = String.Empty Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Set by the store and employee combo handlers below and passed to ReceiveOrder and to each
    ''' received line; both stay 0 until a selection is made.
    ''' </summary>
    Private StoreID As Integer = 0
    Private EmpID As Integer = 0
    Private Sub cboStore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStore.SelectedIndexChanged
        Try
            ' If the selected item is not a location, or nothing is selected, the exception is
            ' swallowed and StoreID keeps its previous value.
            StoreID = CType(cboStore.SelectedItem, location).locationid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboReceivedBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReceivedBy.SelectedIndexChanged
        Try
            ' Same rule as the store combo: a failed cast or an empty selection leaves EmpID
            ' unchanged.
            EmpID = CType(cboReceivedBy.SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        ' Reloads the full approved list and drops any date or search filter.
        loadOrders()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Try
            ' Search starts at three characters. Shorter text leaves the list unchanged, so
            ' erasing the box back to two characters keeps the last search result.
            If txtSearch.TextLength > 2 Then
                Dim pOrder As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
                Dim pOrderList As ArrayList = pOrder.SelectApprovedOrdersByOption(txtSearch.Text)
                lvPurchaseOrders.SetObjects(pOrderList)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            Dim pOrder As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
            ' Only the date part of each picker is passed, and the result replaces the list
            ' content.
            Dim pOrderList As ArrayList = pOrder.selectApprovedOrdersByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvPurchaseOrders.SetObjects(pOrderList)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvBillDetails_CellEditStarting(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvBillDetails.CellEditStarting
        ' A custom editor is supplied only for the War column; for other columns e.Control is left
        ' alone, so the list view uses its default editor.
        Dim cell As New Stimulsoft.Controls.StiComboBox
        Try

            cell = New Stimulsoft.Controls.StiComboBox
            Select Case e.Column.AspectName

                Case "War"
                    With cell
                        .SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                        .Font = CType(sender, BrightIdeasSoftware.ObjectListView).Font
                        ' DropDown style with SuggestAppend offers the five preset periods but
                        ' still allows free text, which CellEditFinishing then accepts unless it
                        ' is empty.
                        .DropDownStyle = ComboBoxStyle.DropDown
                        .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                        .AutoCompleteSource = AutoCompleteSource.ListItems
                    End With
                    cell.Items.Add("3 MONTHS")
                    cell.Items.Add("6 MONTHS")
                    cell.Items.Add("9 MONTHS")
                    cell.Items.Add("1 YEAR")
                    cell.Items.Add("2 YEARS")
                    ' Starts the editor on the row's current value so an unchanged edit keeps it.
                    cell.Text = e.Value
                    e.Control = cell
            End Select
        Catch ex As Exception
        End Try
    End Sub
    Private Async Function GetLvOrderObjects() As Task(Of String)
        ' Awaiting the short delay hands control back to the UI thread first, so SelectedObjects
        ' is read after the click's own processing has run.
        Await Threading.Tasks.Task.Delay(10)

        Dim aporderEN, aporder As purchaseorder
        ' With several orders selected, each pass overwrites the same fields, so the last selected
        ' order wins and its OrderID decides which lines loadOrderDetails fetches.
        For Each aporderEN In lvPurchaseOrders.SelectedObjects
            aporder = aporderEN
            OrderID = aporder.Billid
            billStatus = aporder.BillStatus
            lblTotalAmt.Text = aporder.Billamount

            Supplierid = aporder.Supplier.supplierid
            aporder = Nothing
        Next
        loadOrderDetails()
        Return "OK"
    End Function
    ''' <summary>
    ''' Async Sub is needed here because it is an event handler. The delete button is disabled after
    ''' the details reload, because a new order has no detail row selected yet.
    ''' </summary>
    Private Async Sub lvpurchaseorders_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvPurchaseOrders.Click
        Try
            Await GetLvOrderObjects()

            btnDeleteDetail.Enabled = False
        Catch ex As Exception

        End Try
    End Sub


End Class
