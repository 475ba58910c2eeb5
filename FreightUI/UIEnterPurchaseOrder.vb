' Provides a Windows Forms screen for creating, editing, approving and deleting purchase orders
' and their line items, using LansaVex business objects for storage. A new order header is saved
' first (btnAdd → saveInfo), which fills OrderID and the invoice number. Line items are then typed
' into dgvOrderDetails or loaded from an item request or a saved order. Tax and levy figures come
' from the chosen tax table, and the final OK button writes the header and every grid line.
' Form-level fields such as OrderID, SupplierID, RequestID, taxtableID and totLevy carry state
' between event handlers, and cleaner resets the form between orders.
Imports LansaVex

Public Class UIEnterPurchaseOrder

    ''' <summary>
    ''' User object built from the global myuserid and a fixed set of flags; it is attached to every
    ''' order this form saves, both in saveInfo and in btnFinalOK_Click_1.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim totalCharge As Decimal = Nothing
    Dim totalOrderCharge As Decimal = Nothing
    Dim billId As Integer
    ''' <summary>
    ''' Id of the order being edited; 0 means no order is open. saveInfo and GetLvOrderObjects set
    ''' it, cleaner resets it, and save, detail loading and delete all read it.
    ''' </summary>
    Dim OrderID As Integer
    Dim SupplierID As Integer
    Dim DrAccoundID As Integer
    Dim DrAccountItemID As Integer
    Dim DrAccoundItemName As String
    Dim DrAccoundName As String
    Dim DrAccName As String
    Dim DrAccountType As String
    Dim CrAccountID As Integer = 0
    Dim productitemid As Integer = 0
    Dim cashAccID As Integer = 0
    Dim cashAccItemID As Integer = 0
    Dim CrAccountItemID As Integer = 0
    Dim CrAccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim CrAccName As String = ""
    Dim CrAccountType As String = ""
    Dim taxable As Boolean
    Dim taxtableID As Short
    Dim Inclusive As Boolean = False
    Dim tottax As Decimal = Nothing
    Dim expAmount As Decimal
    Dim qty As Integer
    Dim ChargeType As String
    Dim cp As Decimal
    Dim checkBankID As Integer = 0
    Dim oldQty As Integer
    Dim new_billSheet As Boolean = True
    Dim billDetailID As Integer = Nothing
    Dim orderDetailID As Integer = Nothing
    Dim billPaid As Decimal
    Dim logbookID As Decimal = Nothing
    Dim ld As New loadsticombos
    Dim curID As Integer = 0
    Dim billStatus As String = ""
    Dim totalUsed As Decimal
    ''' <summary>
    ''' Holds the first cell of the grid's current row, captured before the grid is reloaded.
    ''' </summary>
    Dim CurrentMarker As Integer = -1
    Dim BilltoID As Integer = 0
    Dim DelTermID As Integer = 0
    Dim PayTermID As Integer = 0
    ''' <summary>
    ''' Item request whose lines can seed the grid; set by the second constructor or by cboRequests.
    ''' </summary>
    Dim RequestID As Integer = 0
    Dim SupplierName As String = ""
    ''' <summary>
    ''' Levy total from calc_Levy; it is added to the order amount before tax is computed, and the
    ''' discount handler adds it to the grand total.
    ''' </summary>
    Dim totLevy As Double = 0

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Opens the form for a given request id and supplier name, which are stored in fields for
    ''' later use.
    ''' </summary>
    Public Sub New(ReqID As Integer, supl As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        RequestID = ReqID
        SupplierName = supl

    End Sub

    ''' <summary>
    ''' Saves a new, empty order header and keeps the id and invoice number that addOrder returns.
    ''' The supplier is a blank placeholder at this point; the real supplier is set when
    ''' btnFinalOK_Click_1 saves the order. A failure is shown to the user and leaves OrderID
    ''' unchanged.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Dim suplr As New supplier(0, "", "", "", "", "", "", "", "", 0, "")
            Dim objBil As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
            With objBil
                .Supplier = suplr
                .BillPayByDate = dtpPayByDate.Value.Date
                .user = auser
                .BillInvoicenumber = ""
                .BillDate = dtpTransactionDate.Value.Date
                .Request = New itemrequest(RequestID, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
                Dim obi As purchaseorder
                obi = .addOrder
                ' The grid can only be saved against an order once addOrder has returned an
                ' object, because btnFinalOK_Click_1 rejects OrderID 0.
                If obi IsNot Nothing Then
                    btnCancelExpense.Enabled = True
                    txtInvoiceNumber.Text = obi.BillInvoicenumber
                    OrderID = obi.Billid
                End If
            End With
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Takes the tax back out of a gross amount that already includes tax by summing the table's
    ''' rates. Example: amt 115 with one 0.15 entry gives rate 0.15, expAmount = Round(115 / 1.15,
    ''' 2) = 100 and tottax = 15.
    ''' </summary>
    Private Sub inc_calc_tax(amt As Decimal)
        Try
            tottax = 0
            Dim rate As Decimal = 0
            Dim tecx As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            tecx.taxTable = New taxtable(taxtableID, "", Nothing)
            Dim l_tecx As ArrayList = tecx.selecttaxTableEntry
            For Each itx As taxTableEntry In l_tecx
                ' Tax table id 0 makes every entry contribute a rate of zero.
                If taxtableID = 0 Then
                    itx.taxValue = 0
                End If
                rate += itx.taxValue
            Next
            expAmount = Math.Round(amt / (1 + rate), 2)
            tottax = amt - expAmount
        Catch e As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds tax on top of a net amount, counting only entries that are not levies. Each step is
    ''' rounded to 2 decimals. Example: amt 102 with a single 0.15 entry gives tottax 15.3, so the
    ''' total shown is 117.3. Errors leave the labels as they were.
    ''' </summary>
    Private Sub calc_tax(amt As Decimal)
        Try
            tottax = 0

            Dim tecx As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            tecx.taxTable = New taxtable(taxtableID, "", Nothing)

            Dim l_tecx As ArrayList = tecx.selecttaxTableEntry
            For Each itx As taxTableEntry In l_tecx
                If taxtableID = 0 Then
                    itx.taxValue = 0
                End If
                If itx.levy = False Then
                    tottax = Math.Round(tottax + amt * itx.taxValue, 2)
                End If
            Next
            expAmount = amt
            lblTaxAmt.Text = CStr(tottax)
            txtTotalOrderAmount.Text = CStr(tottax + amt)
        Catch e As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sums only the levy entries of the selected tax table. Example: amt 100 with a 0.02 levy
    ''' entry gives totLevy 2. Both tottax and totLevy are reset first, so calc_tax has to run after
    ''' this to refill tottax.
    ''' </summary>
    Private Sub calc_Levy(amt As Decimal)
        Try
            tottax = 0
            totLevy = 0

            Dim tecx As New taxTableEntry(0, "", Nothing, 0, Nothing, Nothing, False)
            tecx.taxTable = New taxtable(taxtableID, "", Nothing)

            Dim l_tecx As ArrayList = tecx.selecttaxTableEntry
            For Each itx As taxTableEntry In l_tecx
                If (itx.levy = True) Then
                    totLevy = Math.Round(totLevy + Convert.ToDouble(amt * itx.taxValue), 2)
                End If
            Next
            lblLevyAmt.Text = CStr(totLevy)
        Catch myerror As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds up the charge column to get the order subtotal. Both the total box and the subtotal
    ''' label are overwritten, which also drops any tax or levy already in the total box.
    ''' </summary>
    Private Sub calc_total_amountOrder()
        Dim tamt As Decimal = 0

        ' RowCount - 2 leaves out the last grid row, which is the empty new-row placeholder while
        ' AllowUserToAddRows is on.
        For i As Integer = 0 To dgvOrderDetails.RowCount - 2
            tamt += dgvOrderDetails.Item("txtChargeAmount", i).Value
        Next
        txtTotalOrderAmount.Text = tamt
        lblOrderAmt.Text = tamt
    End Sub

    Private Sub btnFinalOK_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles gbxOrderDetails.Enter

    End Sub

    Private Sub btnCancelItemAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoveItem.Click

    End Sub

    ''' <summary>
    ''' Fills the product, order list and tax table lists first. The approval checkbox is shown and
    ''' pre-ticked only when POApprover is set, so only approvers save orders as APPROVED by
    ''' default.
    ''' </summary>
    Private Sub UIPurchaseOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadProductItems()
        loadOrders()
        loadTaxTables()

        ld.loadSuppliersBySupplier(cboSupplier)
        cboOrderType.Text = "STANDARD PO"

        If POApprover = True Then
            chkbxApprove.Visible = True
            chkbxApprove.Checked = True
        Else
            chkbxApprove.Visible = False
            chkbxApprove.Checked = False
        End If

    End Sub

    Private Sub loadTaxTables()
        ld.loadTaxTables(cboTaxTable)
    End Sub

    Private Sub loadDeliveryTerms()

    End Sub
    Private Sub loadProductItems()
        ld.loadProductItems(cboDescription)
    End Sub
    ''' <summary>
    ''' Shows every order that selectAllUnpaidOrders returns in the order list; called on load,
    ''' after a save and from LinkLabel2.
    ''' </summary>
    Private Sub loadOrders()
        Dim obj As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
        Dim lc As ArrayList = obj.selectAllUnpaidOrders
        lvPurchaseOrders.SetObjects(lc)
    End Sub
    ''' <summary>
    ''' cleaner runs first so that the new header starts from an empty grid and zeroed totals. The
    ''' Add button then stays disabled until cleaner runs again.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        cleaner()

        If btnAdd.Text = "&New Order" Then
            saveInfo()
            gbxOrderDetails.Enabled = True
            btnCancelExpense.Enabled = True
        End If
        btnAdd.Enabled = False
    End Sub

    ''' <summary>
    ''' Fills the grid with one row per item-request line, using the same column layout as
    ''' LoadOrderDetails. Cost and charge start at 0, the needed-by date is today, the status is
    ''' PENDING, and the order id and detail id are 0, so these rows count as unsaved.
    ''' </summary>
    Private Sub LoadRequestItemsDetails()
        Try
            Try
                If dgvOrderDetails.Rows.Count > 0 Then
                    CurrentMarker = dgvOrderDetails.CurrentRow.Cells(0).Value
                End If
            Catch e As Exception
            End Try

            Dim row As Boolean = True
            Dim k As New itemrequestdetail(0, 0, New itemrequest(RequestID, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0)


            Dim requestDetails = k.selectItemRequestDetails
            ' AllowUserToAddRows is switched on while rows are rebuilt and then put back to its
            ' earlier value.
            Dim state As Object = dgvOrderDetails.AllowUserToAddRows
            dgvOrderDetails.AllowUserToAddRows = True
            Dim dgr As DataGridViewRow = Nothing

            Try
                For Each dgr2 As DataGridViewRow In dgvOrderDetails.Rows
                    dgvOrderDetails.Rows.Clear()
                Next
            Catch e As Exception
            End Try

            For Each ex As itemrequestdetail In requestDetails
                With ex
                    ' Column order: product id, unit name, qty, cost, charge, needed-by date,
                    ' status, order id, product id again, unit id, detail id. btnRemove_Click
                    ' reads the detail id by index 10.
                    dgvOrderDetails.Rows.Add(.mycharge.ProductItemid, .mycharge.Unitmeasure.chargeunitmeasurename, .Qty, 0, 0, Now.Date, "PENDING", 0, .mycharge.ProductItemid, ex.mycharge.Unitmeasure.chargeunitmeasureid, 0)
                End With
            Next

            dgvOrderDetails.AllowUserToAddRows = state
        Catch em As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid from the saved detail lines of OrderID. Each row keeps its saved
    ''' billdetailid in the last column, which is what stops btnRemove_Click from deleting it.
    ''' </summary>
    Private Sub LoadOrderDetails()
        Try
            Try
                If dgvOrderDetails.Rows.Count > 0 Then
                    CurrentMarker = dgvOrderDetails.CurrentRow.Cells(0).Value
                End If
            Catch e As Exception
            End Try

            Dim row As Boolean = True
            Dim k As New purchaseorderdetail(Nothing, Nothing, New purchaseorder(OrderID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
            Dim orderDetails = k.selectOrderdetailByOrder

            Dim gf As New purchaseorderdetail(Nothing, Nothing, New purchaseorder(OrderID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
            Dim billdetaillist = gf.selectOrderdetailByOrder

            Dim state As Object = dgvOrderDetails.AllowUserToAddRows
            dgvOrderDetails.AllowUserToAddRows = True
            Dim dgr As DataGridViewRow = Nothing

            Try
                For Each dgr2 As DataGridViewRow In dgvOrderDetails.Rows
                    dgvOrderDetails.Rows.Clear()
                Next
            Catch e As Exception
            End Try

            For Each ex As purchaseorderdetail In billdetaillist
                With ex
                    dgvOrderDetails.Rows.Add(.mycharge.ProductItemid, .mycharge.Unitmeasure.chargeunitmeasurename, .Qty, .CostPrice, .chargeamount, .NeededByDate, .Status, .purchaseorder.Billid, ex.mycharge.ProductItemid, ex.mycharge.Unitmeasure.chargeunitmeasureid, ex.billdetailid)
                End With
            Next

            dgvOrderDetails.AllowUserToAddRows = state
        Catch em As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the header and all grid lines. It needs a supplier, an open order, a nonzero total and
    ''' an invoice number. The status is APPROVED only when the approval box is ticked. The tax,
    ''' levy and discount values are read from the labels and text box, so they must hold numbers.
    ''' </summary>
    Private Sub btnFinalOK_Click_1(sender As System.Object, e As System.EventArgs) Handles btnFinalOK.Click
        If SupplierID = 0 Or OrderID = 0 Or CDbl(txtTotalOrderAmount.Text) = 0 Or txtInvoiceNumber.Text = "" Then
            MsgBox("Values Needed")
        Else
            Try

                Dim objBil As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
                With objBil
                    .BillDate = dtpTransactionDate.Value
                    .BillInvoicenumber = txtInvoiceNumber.Text
                    .Billamount = CDec(txtTotalOrderAmount.Text)
                    .Billid = OrderID

                    If chkbxApprove.Checked = True Then
                        .BillStatus = "APPROVED"
                    Else
                        .BillStatus = "PENDING"
                    End If

                    .Billdescription = txtDescription.Text
                    .Supplier = New LansaVex.supplier(SupplierID, "", "", "", "", "", "", "", "", 0, "")
                    .user = auser
                    .PurchaseOrderType = cboOrderType.Text
                    .TaxPaid = CDec(lblTaxAmt.Text)
                    .TotalLevy = CDec(lblLevyAmt.Text)
                    .BillTotalDiscount = CDec(txtOrderDiscount.Text)
                    ' Lines are written only when editOrder returns True; otherwise the method
                    ' returns and the form keeps its state.
                    If .editOrder = True Then
                        ' One detail object is reused for every row. Each pass overwrites all of
                        ' its fields before addOrderDetail, so no values carry over from the
                        ' previous row.
                        Dim gr As New purchaseorderdetail(0, 0, Nothing, Nothing, 0, "", "", 0, 0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
                        For i As Short = 0 To dgvOrderDetails.RowCount - 2
                            With gr
                                .purchaseorder = objBil


                                If dgvOrderDetails.Item("cboDescription", i).Value Is System.DBNull.Value Then
                                    .mycharge = New LansaVex.productItem(0, "", "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
                                Else
                                    .mycharge = New LansaVex.productItem(CInt(dgvOrderDetails.Item("cboDescription", i).Value), "", "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)

                                End If

                                ' Empty qty, cost and charge cells default to 1, empty status to
                                ' "", and an empty date to 01-01-2001, the same date
                                ' DefaultValuesNeeded puts in new rows.
                                If dgvOrderDetails.Item("txtQty", i).Value Is System.DBNull.Value Then
                                    .Qty = 1
                                Else
                                    .Qty = CDbl(dgvOrderDetails.Item("txtQty", i).Value)
                                End If

                                If dgvOrderDetails.Item("txtCostPrice", i).Value Is System.DBNull.Value Then
                                    .CostPrice = 1
                                Else
                                    .CostPrice = CDec(dgvOrderDetails.Item("txtCostPrice", i).Value)
                                End If

                                If dgvOrderDetails.Item("txtChargeAmount", i).Value Is System.DBNull.Value Then
                                    .chargeamount = 1
                                Else
                                    .chargeamount = CDec(dgvOrderDetails.Item("txtChargeAmount", i).Value)
                                End If

                                If dgvOrderDetails.Item("txtStatus", i).Value Is System.DBNull.Value OrElse dgvOrderDetails.Item("txtStatus", i).Value Is Nothing Then
                                    .Status = ""
                                Else
                                    .Status = CStr(dgvOrderDetails.Item("txtStatus", i).Value)
                                End If

                                If dgvOrderDetails.Item("dtpDateNeededBy", i).Value Is System.DBNull.Value OrElse dgvOrderDetails.Item("dtpDateNeededBy", i).Value Is Nothing Then
                                    .NeededByDate = CDate("01-01-2001")
                                Else
                                    .NeededByDate = CDate(dgvOrderDetails.Item("dtpDateNeededBy", i).Value)
                                End If

                                ' A detail id of 0 marks a line with no saved detail yet. A saved
                                ' line keeps its id, and that id is passed on to addOrderDetail.
                                If dgvOrderDetails.Item("txtOrderDetailID", i).Value Is System.DBNull.Value Then
                                    .billdetailid = 0
                                Else
                                    .billdetailid = CInt(dgvOrderDetails.Item("txtOrderDetailID", i).Value)
                                End If

                                .addOrderDetail()

                            End With
                        Next

                        'Refresh the list of orders
                        loadOrders()

                        'clear the fields
                        cleaner()

                        'disable page when saved
                        gbxOrderDetails.Enabled = False
                    Else

                        Return

                    End If
                End With
            Catch myerror As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Puts the form back to its no-order state: OrderID 0, empty grid, zeroed totals, save and
    ''' cancel disabled, add enabled, and suppliers reloaded. The levy label and tax table choice
    ''' are not reset here.
    ''' </summary>
    Private Sub cleaner()
        btnAdd.Enabled = True
        btnFinalOK.Enabled = False
        OrderID = 0
        dgvOrderDetails.Rows.Clear()
        txtInvoiceNumber.Text = ""
        btnCancelExpense.Enabled = False
        lblOrderAmt.Text = 0
        lblTaxAmt.Text = 0
        txtOrderDiscount.Text = 0
        txtTotalOrderAmount.Text = 0
        txtDescription.Text = ""
        ld.loadSuppliersBySupplier(cboSupplier)
    End Sub

    ''' <summary>
    ''' Recomputes charge = qty × cost for the row being left. Example: qty 4 and cost 12.50 give
    ''' 50. A qty of 0 or less leaves the charge as it is.
    ''' </summary>
    Private Sub dgvOrderDetails_CellLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOrderDetails.CellLeave
        Try
            productitemid = dgvOrderDetails.Rows(e.RowIndex).Cells("cboDescription").Value
            If dgvOrderDetails.Rows(e.RowIndex).Cells("txtQty").Value > 0 Then
                dgvOrderDetails.Rows(e.RowIndex).Cells("txtChargeAmount").Value = dgvOrderDetails.Rows(e.RowIndex).Cells("txtQty").Value * dgvOrderDetails.Rows(e.RowIndex).Cells("txtCostPrice").Value
            End If

        Catch myerror As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same charge calculation as CellLeave and also refreshes the order subtotal, but
    ''' only when the result is positive. Any exception, such as a header-row index or a non-numeric
    ''' cell, is ignored.
    ''' </summary>
    Private Sub dgvOrderDetails_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvOrderDetails.CellValueChanged
        Try
            productitemid = dgvOrderDetails.Rows(e.RowIndex).Cells("cboDescription").Value

            If dgvOrderDetails.Rows(e.RowIndex).Cells("txtQty").Value > 0 Then
                dgvOrderDetails.Rows(e.RowIndex).Cells("txtChargeAmount").Value = dgvOrderDetails.Rows(e.RowIndex).Cells("txtQty").Value * dgvOrderDetails.Rows(e.RowIndex).Cells("txtCostPrice").Value

                If dgvOrderDetails.Rows(e.RowIndex).Cells("txtChargeAmount").Value > 0 Then
                    calc_total_amountOrder()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Gives new rows a PENDING status, the default date and detail id 0, so they can be removed
    ''' until they are saved.
    ''' </summary>
    Private Sub dgvOrderDetails_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgvOrderDetails.DefaultValuesNeeded
        Try
            e.Row.Cells("txtStatus").Value = "PENDING"
            e.Row.Cells("dtpDateNeededBy").Value = CDate("01-01-2001")
            e.Row.Cells("txtOrderDetailID").Value = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Total = subtotal + tax + levy − discount. Example: 100 + 15.3 + 2 − 5 = 112.3. A blank or
    ''' zero discount leaves the total unchanged.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOrderDiscount.TextChanged
        Try
            If Not (IIf(txtOrderDiscount.Text = "", 0, txtOrderDiscount.Text) = 0) Then
                txtTotalOrderAmount.Text = CDec(lblOrderAmt.Text) + CDec(lblTaxAmt.Text) + CDec(lblLevyAmt.Text) - CDec(txtOrderDiscount.Text)
            End If
        Catch e1 As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The levy has to be computed first, because calc_tax taxes the subtotal plus totLevy.
    ''' Example: subtotal 100, 0.02 levy and 0.15 tax give a levy of 2, tax of 15.3 and a total of
    ''' 117.3.
    ''' </summary>
    Private Sub cboTaxTable_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboTaxTable.SelectionChangeCommitted

        Try
            If cboTaxTable.Text.Length > 0 Then
                taxtableID = DirectCast(cboTaxTable.SelectedItem, taxtable).taxTableID
            End If
            calc_Levy(CDec(lblOrderAmt.Text))

            calc_tax(CDec(lblOrderAmt.Text) + totLevy)
        Catch myerror As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Opens the product dialog modally, then reloads the product list so new items can be picked.
    ''' </summary>
    Private Sub lnkItems_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkItems.LinkClicked
        Dim uiadd As New UIAddProductItems("Product")
        uiadd.ShowDialog()
        loadProductItems()
    End Sub

    ''' <summary>
    ''' Turns the save button on once the total is positive. It never turns it off; cleaner does
    ''' that.
    ''' </summary>
    Private Sub txtTotalOrderAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalOrderAmount.TextChanged
        Try
            Dim tt As Decimal = CDec(IIf(txtTotalOrderAmount.Text = "", 0, txtTotalOrderAmount.Text))
            If tt > 0 Then
                btnFinalOK.Enabled = True
            End If
        Catch e1 As Exception
        End Try

    End Sub

    Private Sub btnCancelExpense_Click(sender As Object, e As EventArgs) Handles btnCancelExpense.Click
        cleaner()
    End Sub

    Private Sub btnAddSupplier_Click(sender As Object, e As EventArgs)
        AddSuppliers.ShowDialog()
        ld.loadSuppliersBySupplier(cboSupplier)
    End Sub

    Private Sub cboDeliveryTerms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDeliveryTerms.SelectedIndexChanged
        Try
            ' The selected item must be a clientinvoiceterm; a failed cast leaves DelTermID
            ' unchanged.
            DelTermID = DirectCast(cboDeliveryTerms.SelectedItem, clientinvoiceterm).clientinvoicetermid

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboPaymentTerms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPaymentTerms.SelectedIndexChanged

        Try
            PayTermID = DirectCast(cboPaymentTerms.SelectedItem, clientinvoiceterm).clientinvoicetermid
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        loadOrders()
    End Sub

    ''' <summary>
    ''' A null or constraint error in a cell is cancelled, reported, and focus moves to the row's
    ''' first column. Other data errors get the grid's default handling.
    ''' </summary>
    Private Sub dgvOrderDetails_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvOrderDetails.DataError
        If TypeOf e.Exception Is NoNullAllowedException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Order Detail", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvOrderDetails.CurrentCell = dgvOrderDetails.Rows(dgvOrderDetails.CurrentRow.Index).Cells(0)
        ElseIf TypeOf e.Exception Is ConstraintException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Order Detail", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvOrderDetails.CurrentCell = dgvOrderDetails.Rows(dgvOrderDetails.CurrentRow.Index).Cells(0)
        End If
    End Sub

    Private Sub cboSupplier_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSupplier.SelectedIndexChanged
        Try
            SupplierID = DirectCast(cboSupplier.SelectedItem, supplier).supplierid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the request id and supplier name from the selected bid. The request lines are loaded
    ''' only while the total is zero, so an order that already has priced lines is not overwritten.
    ''' </summary>
    Private Sub cboRequests_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRequests.SelectedIndexChanged
        Try
            RequestID = DirectCast(cboRequests.SelectedItem, bid).ItemRequest.ItemRequestid
            cboSupplier.Text = DirectCast(cboRequests.SelectedItem, bid).ItemRequest.Supplier.name
            If CDec(IIf(txtTotalOrderAmount.Text = "", 0, txtTotalOrderAmount.Text)) = 0 Then
                LoadRequestItemsDetails()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cboTaxTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTaxTable.SelectedIndexChanged

    End Sub

    Private Sub lnkTaxDetails_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkTaxDetails.LinkClicked
        AddTax.ShowDialog()
        loadTaxTables()
    End Sub

    Private Sub cboOrderType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrderType.SelectedIndexChanged

    End Sub

    Private Sub btnSuppliers_Click(sender As Object, e As EventArgs) Handles btnSuppliers.Click
        AddSuppliers.ShowDialog()
        ld.loadSuppliersBySupplier(cboSupplier)
    End Sub

    ''' <summary>
    ''' Deletion happens only after the user confirms with Yes.
    ''' </summary>
    Private Sub DeleteOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteOrderToolStripMenuItem.Click
        If MsgBox("Are you sure you want to delete the selected Order", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteOrder()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the order in OrderID, which is the last one opened or created. The order list is not
    ''' reloaded here.
    ''' </summary>
    Private Sub deleteOrder()
        Try
            Dim p As New purchaseorder(OrderID, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, 0, Nothing, Nothing, Nothing, Nothing)
            p.deletebill()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The detail id comes from column 10 of the current row. That single value decides whether
    ''' every selected row is removed (id 0, unsaved) or refused with a message.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemoveItem.Click
        Dim detailID As Object
        Try
            detailID = dgvOrderDetails.Item(10, dgvOrderDetails.CurrentRow.Index).Value

            For Each dgr As DataGridViewRow In dgvOrderDetails.SelectedRows
                If detailID = 0 Then
                    dgvOrderDetails.Rows.Remove(dgr)
                Else
                    MsgBox("Item Already Saved")
                End If
                btnRemoveItem.Enabled = False
            Next
        Catch myrror As Exception

        End Try

    End Sub

    Private Sub dgvOrderDetails_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvOrderDetails.CellEnter
        btnRemoveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' The 10 ms await lets the click finish before SelectedObjects is read. cleaner resets the
    ''' form, and then each selected order is copied into the controls; with several selected, the
    ''' last one fills OrderID.
    ''' </summary>
    Private Async Function GetLvOrderObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        cleaner()
        For Each porder As purchaseorder In lvPurchaseOrders.SelectedObjects
            With porder
                OrderID = .Billid
                txtInvoiceNumber.Text = .BillInvoicenumber
                txtDescription.Text = .Billdescription
                cboSupplier.Text = .Supplier.name
                dtpTransactionDate.Value = .BillDate

                cboOrderType.Text = .PurchaseOrderType
                txtTotalOrderAmount.Text = .Billamount
                ' Subtotal is derived back from the saved total: amount + discount − tax. Example:
                ' 112.3 + 5 − 15.3 = 102. A saved levy stays inside that figure.
                lblOrderAmt.Text = .Billamount + .BillTotalDiscount - .TaxPaid
                txtOrderDiscount.Text = .BillTotalDiscount
                lblTaxAmt.Text = .TaxPaid
                gbxOrderDetails.Enabled = True
                loadProductItems()

            End With

        Next
        ' Runs after the loop so the grid is loaded for the OrderID that was just set.
        LoadOrderDetails()
        Return "OK"

    End Function

    ''' <summary>
    ''' Exceptions from loading an order are swallowed, so a failed load shows the form partly reset
    ''' with no message.
    ''' </summary>
    Private Async Sub lvPurchaseOrders_Click(sender As Object, e As EventArgs) Handles lvPurchaseOrders.Click
        Try
            Await GetLvOrderObjects()
        Catch ex As Exception
        End Try
    End Sub

End Class
