' Drives a stock-issue form that moves store items to an employee, department and location, either
' as a new issue or by reloading an existing issue by its number in txtRefNo. Grid rows come from
' three sources: items picked in lvCharges, the items of a request number, or the saved lines of
' an existing issue. Editing a row's quantity recomputes its amount and the totals shown in lblQty
' and lblAmount. The combo handlers and lookups fill StationID, EmployeeID, deptID, storeID and
' RequestID, and the Supply button reads them to save one header and then one detail per grid row.
' A row whose txtItemDetailID is positive is already issued, and such a row cannot be removed.
Imports LansaVex

Public Class IssueItemsNew
    ''' <summary>
    ''' Set by GetLvItemObjects from the selected lvCharges item and read by LoadItemDetails to
    ''' fetch that item's stock rows.
    ''' </summary>
    Dim productitemid As Integer
    Private Sub IssueItemsNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        searchItem()
        loadStores()
        ld.loadlocations(cboLocation)
        loadEmployees()
        ld.loaddepts(cboDept)
        ' Writing the number into txtRefNo raises txtRefNo_TextChanged, which looks the number up
        ' as an existing issue and, at four or more characters, loads its items.
        loadIssueNo()
        If pendingReqNo <> "" Then txtRequestNo.Text = pendingReqNo

        If Admin = True Then
            lnkViewItems.Visible = True
        End If
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The request number is kept here and set in Load once the stores, locations, employees and
    ''' departments are filled.
    ''' </summary>
    Public Sub New(ByVal reqNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        pendingReqNo = reqNo
    End Sub
    ''' <summary>
    ''' Load skips it when it is empty; once it is copied, txtRequestNo_TextChanged loads the
    ''' request's items and header, provided it has at least two characters.
    ''' </summary>
    Private pendingReqNo As String = ""
    ''' <summary>
    ''' Receives the first cell of the current grid row each time a loader runs, before it adds
    ''' rows.
    ''' </summary>
    Dim CurrentMarker As Integer = -1

    Private ld As New loadsticombos()

    Private Sub loadEmployees()
        ld.loademployees(cboEmployee)
        ' The employee list has just been refilled with nothing chosen, so the id is cleared to
        ' match.
        EmployeeID = 0
    End Sub

    Private Sub loadIssueNo()
        Dim p As New purchaseorder()
        txtRefNo.Text = p.selectStockIssueNo
    End Sub

    Private Sub loadStores()

        ld.loadStorelocations(cboStores)
    End Sub
    ''' <summary>
    ''' Location id for the issue, set by either cboLocation handler or from a loaded issue; 0 means
    ''' none, which the Supply-enable rule counts as not set.
    ''' </summary>
    Dim StationID As Integer = 0
    ''' <summary>
    ''' Resets the form after a successful supply; the labels go back to 0, so the lblQty check in
    ''' btnSupply_Click blocks a repeat until new quantities are entered.
    ''' </summary>
    Private Sub Cleaner()

        dgvStockIssues.Rows.Clear()

        StationID = 0
        ld.loademployees(cboEmployee)
        ' Clearing the text raises txtRefNo_TextChanged, which sets RequestID to 0 because the box
        ' is empty.
        txtRefNo.Text = ""
        lblQty.Text = 0
        lblAmount.Text = 0
    End Sub

    ''' <summary>
    ''' Refills lvCharges with the items matching txtSearch; runs on load, on each keystroke and
    ''' after a supply, so the list is read again after stock changes.
    ''' </summary>
    Private Sub searchItem()
        Dim c As New productItem()

        Dim col As ArrayList = c.SearchChargeByName(txtSearch.Text)
        lvCharges.SetObjects(col)
    End Sub
    ''' <summary>
    ''' Adds one row for each stock detail of productitemid after any rows already there, leaving
    ''' the detail id and old quantity cells empty so the row counts as not yet issued.
    ''' </summary>
    Private Sub LoadItemDetails()
        Try
            Try

                ' CurrentRow can be Nothing when no row is current; the inner Try keeps that error
                ' from stopping the rows being added.
                If dgvStockIssues.Rows.Count > 0 Then
                    CurrentMarker = dgvStockIssues.CurrentRow.Cells(0).Value

                End If
            Catch x As Exception

            End Try

            Dim fret As Boolean = True
            Dim po As New PurchaseOrderDetail(, , , New productItem(productitemid))
            Dim col As ArrayList
            col = po.selectItemStockDetails

            Dim old As Object = dgvStockIssues.AllowUserToAddRows
            dgvStockIssues.AllowUserToAddRows = False
            Dim r As DataGridViewRow = Nothing

            For Each c As PurchaseOrderDetail In col
                With c

                    dgvStockIssues.Rows.Add(c.mycharge.chargename, c.mycharge.Inventory.Qty, c.CostPrice, c.Qty, c.chargeamount, c.mycharge.ProductItemid)
                End With

            Next

            dgvStockIssues.AllowUserToAddRows = old
        Catch r As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Copies the header of the issue whose number is in txtRefNo into the form; when nothing
    ''' matches and an issue had been loaded (RequestID &gt; 0), the employee, department, totals
    ''' and ids are cleared, while the location text, the date and the grid are kept.
    ''' </summary>
    Private Sub LoadIssueDetails()
        Try
            Dim p As New LansaVex.PurchaseOrder(, , , , , , , txtRefNo.Text)
            Dim po As PurchaseOrder = p.selectStockIssuesBySIVObj
            If Not po Is Nothing Then

                cboEmployee.Text = po.Employee.CompleteName
                EmployeeID = po.Employee.employeeid
                cboDept.Text = po.Department.name
                StationID = po.Station.locationid
                cboLocation.Text = po.Station.name
                dtpDateDispatched.Value = po.BillDate
                ' The saved issue's id, later sent back as Billid so that Supply acts on this
                ' issue and does not create a new one.
                RequestID = po.Billid
                lblAmount.Text = po.Billamount
                lblQty.Text = po.BillQty
            Else
                If RequestID > 0 Then
                    RequestID = 0
                    lblQty.Text = 0
                    lblAmount.Text = 0
                    StationID = 0
                    cboEmployee.Text = ""
                    cboDept.Text = ""
                End If
            End If

        Catch x As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fetches the header first, then replaces the grid with the issue's saved lines, but only when
    ''' there are some; a number with no lines leaves the current rows in place.
    ''' </summary>
    Private Sub LoadSIVItems()
        LoadIssueDetails()
        Try
            Try
                If dgvStockIssues.Rows.Count > 0 Then
                    CurrentMarker = dgvStockIssues.CurrentRow.Cells(0).Value

                End If
            Catch x As Exception

            End Try

            Dim fret As Boolean = True
            Dim po As New PurchaseOrderDetail(, , New PurchaseOrder(, , , , , , , txtRefNo.Text))
            Dim col As ArrayList = po.selectIssuedItemsBySIV

            Dim old As Object = dgvStockIssues.AllowUserToAddRows
            dgvStockIssues.AllowUserToAddRows = False
            Dim r As DataGridViewRow = Nothing
            If col.Count > 0 Then
                dgvStockIssues.Rows.Clear()
                For Each c As PurchaseOrderDetail In col
                    With c

                        ' The last two values are the saved detail id and the quantity a second
                        ' time; that copy sits in txtOldQty, so the loaded amount is still known
                        ' after txtQty is edited.
                        dgvStockIssues.Rows.Add(c.mycharge.chargename, c.mycharge.Inventory.Qty, c.CostPrice, c.Qty, c.chargeamount, c.mycharge.ProductItemid, c.billdetailid, c.Qty)
                    End With

                Next

            End If
            dgvStockIssues.AllowUserToAddRows = old
        Catch x As Exception

        End Try

    End Sub

    Private Sub cboEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        Try
            EmployeeID = DirectCast(cboEmployee.SelectedItem, employee).employeeid

            ' And binds tighter than Or, so this needs a ref number longer than one character, at
            ' least one grid row, and at least one of station, employee or department set.
            ' Example: "SIV7", 2 rows, StationID 0, EmployeeID 5 enables Supply. The rule never
            ' disables the button.
            If txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And StationID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And EmployeeID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And deptID > 0 Then
                btnSupply.Enabled = True

            End If
        Catch v As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Store the items leave from; passed to AddItemIssueDetail and set as each detail's Store.
    ''' </summary>
    Private storeID As Integer = 0
    ''' <summary>
    ''' Id of the loaded existing issue, or 0 for a new one.
    ''' </summary>
    Private RequestID As Integer = 0
    Private EmployeeID As Integer = 0
    Private Sub cboStores_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStores.SelectedIndexChanged
        Try
            ' With no item selected the cast throws, the exception is swallowed, and storeID keeps
            ' its earlier value.
            storeID = DirectCast(cboStores.SelectedItem, location).locationid
        Catch c As Exception

        End Try
    End Sub
    Private Sub dgvStockIssues_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvStockIssues.CellValueChanged
        Try
            ' Setting Qty back to 0 below raises this event again. The > 0 test ends that second
            ' pass; Amount and the totals for the zeroed row are reset below.
            If dgvStockIssues.Rows(e.RowIndex).Cells("txtQty").Value > 0 Then
                ' Example: stock 5 and qty 8 shows the warning, then qty and amount are set to 0
                ' and the totals recomputed.
                If dgvStockIssues.Rows(e.RowIndex).Cells("txtStock").Value < dgvStockIssues.Rows(e.RowIndex).Cells("txtQty").Value Then
                    MsgBox("Not enough Qty In Stock")
                    dgvStockIssues.Rows(e.RowIndex).Cells("txtQty").Value = 0
                    dgvStockIssues.Rows(e.RowIndex).Cells("txtChargeAmount").Value = 0
                    calc_total_amountOrder()
                Else
                    ' Example: qty 3 at cost 2.50 gives an amount of 7.50 for the row, then the
                    ' totals are summed again.
                    dgvStockIssues.Rows(e.RowIndex).Cells("txtChargeAmount").Value = dgvStockIssues.Rows(e.RowIndex).Cells("txtQty").Value * dgvStockIssues.Rows(e.RowIndex).Cells("txtCostPrice").Value
                    calc_total_amountOrder()
                    Try
                        ' This check is looser than the combo handlers' rule: a non-empty ref
                        ' number and any rows are enough to enable Supply.
                        If txtRefNo.TextLength > 0 And dgvStockIssues.Rows.Count > 0 Then
                            btnSupply.Enabled = True

                        Else
                            btnSupply.Enabled = False

                        End If
                    Catch v As Exception

                    End Try
                End If
            End If
        Catch c As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills location, employee and department from the request with this number; it has no Try, so
    ''' a failed lookup throws into the Try of txtRequestNo_TextChanged.
    ''' </summary>
    Private Sub ReqDetails()
        Dim p As New LansaVex.ItemRequest(, , , , , , , txtRequestNo.Text)
        p = p.selectItemRequestbyReqNo()
        cboLocation.Text = p.Station.name
        cboEmployee.Text = p.Employee.CompleteName
        cboDept.Text = p.Department.name
    End Sub
    ''' <summary>
    ''' Sums amount and quantity over every grid row. Example: rows (qty 2, amount 10) and (qty 3,
    ''' amount 15) give lblQty 5 and lblAmount 25.
    ''' </summary>
    Private Sub calc_total_amountOrder()

        Dim sum As Decimal = 0
        Dim sum_Items As Decimal = 0
        For i As Integer = 0 To dgvStockIssues.RowCount - 1
            sum += dgvStockIssues("txtChargeAmount", i).Value
            sum_Items += dgvStockIssues("txtQty", i).Value


        Next
        lblQty.Text = sum_Items
        lblAmount.Text = sum
    End Sub
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        searchItem()
    End Sub
    ''' <summary>
    ''' Adds the stock rows of the request in txtRequestNo after those already in the grid; the rows
    ''' carry no detail id, so they count as not yet issued.
    ''' </summary>
    Private Sub loadItemsByReqNo()
        Try
            Try
                If dgvStockIssues.Rows.Count > 0 Then
                    CurrentMarker = dgvStockIssues.CurrentRow.Cells(0).Value

                End If
            Catch x As Exception

            End Try

            Dim col As New ArrayList()
            Dim po As New LansaVex.PurchaseOrderDetail
            col = po.selectItemStockByRequestNo(txtRequestNo.Text)
            Dim old As Object = dgvStockIssues.AllowUserToAddRows
            dgvStockIssues.AllowUserToAddRows = False
            Dim r As DataGridViewRow = Nothing

            For Each c As PurchaseOrderDetail In col
                With c
                    dgvStockIssues.Rows.Add(c.mycharge.chargename, c.mycharge.Inventory.Qty, c.CostPrice, c.Qty, c.chargeamount, c.mycharge.ProductItemid)
                End With

            Next

            dgvStockIssues.AllowUserToAddRows = old
        Catch x As Exception

        End Try
    End Sub

    Private Sub txtRequestNo_TextChanged(sender As Object, e As EventArgs) Handles txtRequestNo.TextChanged
        Try
            ' Lookups start once the number has two or more characters.
            If Not txtRequestNo.TextLength < 2 Then
                loadItemsByReqNo()
                ReqDetails()
            End If
        Catch c As Exception

        End Try
    End Sub
    Private Sub btnSupply_Click(sender As Object, e As EventArgs) Handles btnSupply.Click
        Dim po As New purchaseorder(),
            po_ As New purchaseorder()
        ' lblQty.Text is compared with 0 by late-bound conversion, so a total of "0" blocks the
        ' issue just like an empty ref number does.
        If txtRefNo.Text = "" Or lblQty.Text = 0 Then
            MsgBox("Please put in the SIV and Enter Qty to Issue")
            Exit Sub
        End If
        Try
            If MsgBox("Please confirm Issue", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Item Issue") = MsgBoxResult.Ok Then
                With po
                    ' 0 for a new issue, or the id of the issue loaded through txtRefNo.
                    .Billid = RequestID
                    .BillDate = dtpDateDispatched.Value.Date
                    .BillQty = lblQty.Text
                    .user = New User(myuserid)
                    .billInvoicenumber = txtRefNo.Text
                    .Employee = New employee(EmployeeID, , , , , , , New dept(deptID))
                    .Billamount = lblAmount.Text
                    .Station = New location(StationID)
                End With
                ' The header is saved first; the details are written only when it comes back with
                ' a positive Billid, and each detail links to that id.
                po_ = po.AddItemIssueDetail(storeID)
                If po_ IsNot Nothing AndAlso po_.Billid > 0 Then
                    ' One detail object serves every row; each property set below is set again on
                    ' every pass before SupplyStockItemIssueDetail saves the row.
                    Dim p As New purchaseorderdetail
                    For i As Short = 0 To dgvStockIssues.RowCount - 1
                        With p
                            .purchaseorder = New purchaseorder(po_.Billid, , , , , , New User(myuserid), , dtpDateDispatched.Value.Date, , , , , , , , , , , , , , , , , , New itemrequest(, , , , , , , txtRequestNo.Text), , , New location(StationID), New dept(deptID), New employee(EmployeeID))
                            .Store = New location(storeID)
                            .SRANo = txtRefNo.Text

                            ' A row with no item value is sent with item id 0 and the description
                            ' text the cell shows.
                            If dgvStockIssues.Item("cboDescription", i).Value Is DBNull.Value Then
                                .mycharge = New productItem(0, dgvStockIssues.Item("cboDescription", i).FormattedValue)
                            Else
                                .mycharge = New productItem(dgvStockIssues.Item("vChargeID", i).Value, dgvStockIssues.Item("cboDescription", i).Value)

                            End If

                            ' An empty quantity, cost or amount cell is sent as 1.
                            If dgvStockIssues.Item("txtQty", i).Value Is DBNull.Value Then
                                .Qty = 1
                            Else
                                .Qty = dgvStockIssues.Item("txtQty", i).Value
                            End If


                            .Status = ""
                            If dgvStockIssues.Item("txtCostPrice", i).Value Is DBNull.Value Then
                                .CostPrice = 1
                            Else
                                .CostPrice = dgvStockIssues.Item("txtCostPrice", i).Value
                            End If
                            If dgvStockIssues.Item("txtChargeAmount", i).Value Is DBNull.Value Then
                                .chargeamount = 1
                            Else
                                .chargeamount = dgvStockIssues.Item("txtChargeAmount", i).Value
                            End If


                            ' 0 marks a line not yet saved; a positive id refers to a line loaded
                            ' from an existing issue.
                            If dgvStockIssues.Item("txtItemDetailID", i).Value Is DBNull.Value Then
                                .billdetailid = 0
                            Else
                                .billdetailid = dgvStockIssues.Item("txtItemDetailID", i).Value
                            End If
                            ' Sends the quantity as it was loaded (txtOldQty) next to the current
                            ' Qty; rows added in this session send 0.
                            If dgvStockIssues.Item("txtOldQty", i).Value Is DBNull.Value Or dgvStockIssues.Item("txtOldQty", i).Value Is Nothing Then
                                .QtyReceived = 0
                            Else
                                .QtyReceived = dgvStockIssues.Item("txtOldQty", i).Value
                            End If
                            .SupplyStockItemIssueDetail()
                        End With
                    Next
                Else
                    ' Nothing is saved and the form stays as it was, with no message shown.
                    Exit Sub
                End If
                Call Cleaner()
                Call searchItem()
            End If

        Catch v As Exception
            MsgBox(v.Message)

        End Try

    End Sub

    Private Sub dgvStockIssues_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvStockIssues.CellContentClick

    End Sub

    ''' <summary>
    ''' Rows the user adds get 0 as detail id and old quantity, so they count as new lines that can
    ''' be removed and are saved as new.
    ''' </summary>
    Private Sub dgvStockIssues_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgvStockIssues.DefaultValuesNeeded
        With e.Row

            .Cells("txtOldQty").Value = 0
            .Cells("txtItemDetailID").Value = 0

        End With
    End Sub

    ''' <summary>
    ''' Runs the header lookup on every change; at four or more characters LoadSIVItems loads the
    ''' lines and runs the lookup once more.
    ''' </summary>
    Private Sub txtRefNo_TextChanged(sender As Object, e As EventArgs) Handles txtRefNo.TextChanged
        If txtRefNo.TextLength = 0 Then
            RequestID = 0
        End If
        LoadIssueDetails()

        Try
            If Not txtRefNo.TextLength < 4 Then
                LoadSIVItems()

            End If

            Try
                If txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And StationID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And EmployeeID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And deptID > 0 Then
                    btnSupply.Enabled = True

                End If
                ' Remove stays off until RowEnter finds a row that has not yet been issued.
                btnRemove.Enabled = False
            Catch v As Exception

            End Try
        Catch c As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            ' Column 6 is txtItemDetailID. The value is read from each selected row, and an empty cell
            ' compares equal to 0, so rows added from stock can be removed.
            Dim s As Object = dgvStockIssues(6, dgvStockIssues.CurrentRow.Index).Value
            Dim row As DataGridViewRow

            For Each row In dgvStockIssues.SelectedRows
                If row.Cells(6).Value = 0 Then
                    dgvStockIssues.Rows.Remove(row)
                Else
                    MsgBox("Item Already Issued")
                End If
                btnRemove.Enabled = False
            Next
            calc_total_amountOrder()
        Catch z As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both location handlers set StationID; this one fires when the user commits a choice.
    ''' </summary>
    Private Sub cboReceivedBy_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboLocation.SelectionChangeCommitted
        Try
            StationID = DirectCast(cboLocation.SelectedItem, location).locationid
        Catch v As Exception

        End Try
    End Sub

    Private Sub lnkViewItems_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkViewItems.LinkClicked

    End Sub

    ''' <summary>
    ''' Takes the chosen employee's department and location names into the other combos and enables
    ''' Supply with no further check; btnSupply_Click still checks the ref number and quantity.
    ''' </summary>
    Private Sub cboEmployee_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboEmployee.SelectedIndexChanged
        Try
            EmployeeID = DirectCast(cboEmployee.SelectedItem, employee).employeeid

            cboDept.Text = DirectCast(cboEmployee.SelectedItem, employee).Dept.name
            cboLocation.Text = DirectCast(cboEmployee.SelectedItem, employee).Location.name
            btnSupply.Enabled = True
        Catch v As Exception

        End Try
    End Sub

    Private Sub KryptonLabel6_Paint(sender As Object, e As PaintEventArgs) Handles KryptonLabel6.Paint

    End Sub

    ''' <summary>
    ''' Enables Remove only when the entered row's txtItemDetailID is not positive. Example: a row
    ''' with detail id 12 disables it, while a new row with 0 enables it.
    ''' </summary>
    Private Sub dgvStockIssues_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvStockIssues.RowEnter
        Try
            With Me.dgvStockIssues
                Dim marker, v As Integer
                If e.RowIndex >= 0 Then
                    marker = .CurrentRow.Index
                    v = dgvStockIssues.Rows(e.RowIndex).Cells("txtItemDetailID").Value
                    If v > 0 Then
                        btnRemove.Enabled = False
                    Else
                        btnRemove.Enabled = True
                    End If

                End If
            End With
        Catch c As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Set only by cboDept; sent inside the employee and in each detail's header.
    ''' </summary>
    Private deptID As Integer = 0
    Private Sub cboDept_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDept.SelectedIndexChanged
        Try
            deptID = DirectCast(cboDept.SelectedItem, dept).deptid
            If txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And StationID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And EmployeeID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And deptID > 0 Then
                btnSupply.Enabled = True

            End If
        Catch v As Exception

        End Try
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboLocation.SelectedIndexChanged
        Try
            StationID = DirectCast(cboLocation.SelectedItem, location).locationid
            If txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And StationID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And EmployeeID > 0 Or txtRefNo.TextLength > 1 And dgvStockIssues.Rows.Count > 0 And deptID > 0 Then
                btnSupply.Enabled = True

            End If
        Catch v As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The new number lands in txtRefNo and so goes through the same lookup as typed text.
    ''' </summary>
    Private Sub lnkDenerateRefNo_LinkClicked(sender As Object, e As EventArgs) Handles lnkDenerateRefNo.LinkClicked
        loadIssueNo()
    End Sub

    Private Sub btnRefreshEmployees_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles btnRefreshEmployees.LinkClicked
        loadEmployees()
    End Sub

    Private Async Sub lvCharges_Click(sender As Object, e As EventArgs) Handles lvCharges.Click
        Try
            Await GetLvItemObjects()

        Catch x As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The short awaited delay hands control back to the message loop before the selection is read.
    ''' When several items are selected, the last one's id is used; its stock rows are then added to
    ''' the grid, and the "OK" result is ignored by lvCharges_Click.
    ''' </summary>
    Private Async Function GetLvItemObjects() As Threading.Tasks.Task(Of String)
        Await System.Threading.Tasks.Task.Delay(10)

        Try
            For Each s As productItem In lvCharges.SelectedObjects
                With s
                    productitemid = .ProductItemid
                End With
            Next
        Catch v As Exception

        End Try
        Call LoadItemDetails()
        btnRemove.Enabled = True
        Return "OK"
    End Function
End Class
