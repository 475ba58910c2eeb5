' Creates, edits or copies an item requisition, which is a header (date, employee, department,
' station, description) plus a grid of requested product lines. On load the form fills the lookup
' combos, then uses the constructor arguments to decide its path: it either loads an existing
' request for editing, or loads an old request as a template and at once saves a fresh header
' through btnAdd_Click. The combo selection handlers are the only code that sets EmpID, DeptID,
' StationID and RequestedByID. Those ids, together with ItemRequestID and OldRequestID, are the
' state that saveInfo, btnFinalOK_Click_1 and cleaner read and reset. Saving takes two steps:
' btnAdd in "&New Request" mode creates the header and gets its number, then the final OK button
' edits that header and writes every grid line. Button captions act as mode flags, so changing
' their text changes behaviour.
Imports LansaVex

Public Class UINewRequisition
    ''' <summary>
    ''' User built from the global user id with a fixed set of flags; it is attached to every header
    ''' sent by saveInfo and btnFinalOK_Click_1.
    ''' </summary>
    Dim auser As New LansaVex.User(FreightUI.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim totalCharge As Decimal = 0.0
    Dim totalOrderCharge As Decimal = 0.0
    ''' <summary>
    ''' Id of the header being worked on; 0 means none saved yet. Set by the constructors and by a
    ''' successful saveInfo, rejected by the final OK when 0, and reset by cleaner and FormClosing.
    ''' </summary>
    Dim ItemRequestID As Integer = 0
    Dim RequestedByID As Integer
    Dim DrAccoundID As Integer
    Dim DrAccountItemID As Integer
    Dim DrAccoundItemName As String
    Dim DrAccoundName As String
    Dim DrAccName As String
    Dim DrAccountType As String
    Dim CrAccountID As Integer = 0
    Dim chargeID As Integer = 0
    Dim cashAccID As Integer = 0
    Dim cashAccItemID As Integer = 0
    Dim CrAccountItemID As Integer
    Dim CrAccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim CrAccName As String = ""
    Dim CrAccountType As String = ""
    Dim taxable As Boolean
    Dim taxtableID As Short
    Dim Inclusive As Boolean = False
    Dim tottax As Decimal = 0
    Dim expAmount As Decimal
    Dim qty As Integer
    Dim ChargeType As String
    Dim cp As Decimal
    Dim checkBankID As Integer = 0
    Dim oldQty As Integer
    Dim new_itemrequestSheet As Boolean = True
    Dim itemrequestDetailID As Integer = 0
    Dim orderDetailID As Integer = 0
    Dim itemrequestPaid As Decimal
    Dim logbookID As Decimal = 0.0

    Dim ld As New loadsticombos
    Dim curID As Integer = 0
    Dim itemrequestStatus As String = ""
    Dim totalUsed As Decimal = 0.0
    ''' <summary>
    ''' Holds the first cell (product id) of the grid's current row, captured before a reload.
    ''' </summary>
    Dim CurrentMarker As Integer = -1
    Dim itemrequesttoID As Integer = 0
    Dim DelTermID As Integer = 0
    Dim PayTermID As Integer = 0
    Dim EmpID As Integer = 0
    Dim DeptID As Integer = 0

    Dim StationID As Integer = 0
    ''' <summary>
    ''' "" selects the edit path on load; "New" selects the copy-into-new-request path.
    ''' </summary>
    Dim NewRequest As String = ""
    ''' <summary>
    ''' Request copied from in "New" mode; it stays 0 when the form is opened with the one-argument
    ''' constructor. It is also sent to addRequisition and addItemRequestDetail.
    ''' </summary>
    Dim OldRequestID As Integer = 0

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Opens an existing request for editing; NewRequest stays "", so Load takes the
    ''' loadItemRequests path.
    ''' </summary>
    Public Sub New(ByVal vReqID As Integer)
        InitializeComponent()

        Me.ItemRequestID = vReqID
    End Sub
    ''' <summary>
    ''' With vType "New", Load copies request vReqID; ItemRequestID equals the old id until saveInfo
    ''' replaces it with the new header's id.
    ''' </summary>
    Public Sub New(ByVal vReqID As Integer, ByVal vType As String)
        InitializeComponent()

        Me.ItemRequestID = vReqID
        Me.OldRequestID = vReqID
        Me.NewRequest = vType
    End Sub

    ''' <summary>
    ''' Builds a header from EmpID, DeptID and the picked date and passes it to addRequisition. When
    ''' a header comes back, its number is shown and its id becomes ItemRequestID, so the final OK
    ''' edits that record. On an exception or a Nothing result, ItemRequestID keeps its previous
    ''' value.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Dim supplier As New supplier(ItemRequestID, "", "", "", "", "", "", "", "", 0, "")
            Dim itemrequest As New itemrequest(0, 0.0, 0.0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
            With itemrequest
                .ItemRequestedBy = New employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                .ItemRequestDate = dtpTransactionDate.Value.Date
                .user = auser
                ' OldRequestID travels as the id here, so in copy mode addRequisition receives the
                ' source request's id and otherwise 0.
                .ItemRequestid = OldRequestID
                .Department = New dept(DeptID, "", Nothing)
                Dim newrequisition As itemrequest = .addRequisition
                If newrequisition IsNot Nothing Then
                    btnCancelExpense.Enabled = True

                    txtInvoiceNumber.Text = newrequisition.ItemRequestNumber
                    ItemRequestID = newrequisition.ItemRequestid
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Backs the tax out of a tax-inclusive amount. It sums the rates of every entry in table
    ''' taxtableID, using 0 for each when the table id is 0, then splits amt into net and tax. Any
    ''' exception is swallowed, which leaves tottax at 0 if it fails before the last step.
    ''' </summary>
    Private Sub inc_calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim totTaxValue As Decimal = 0
            Dim tax As New taxTableEntry(0, "", Nothing, 0.0, Nothing, Nothing, False)
            tax.taxTable = New taxtable(taxtableID, "", Nothing)

            Dim taxlist As ArrayList = tax.selecttaxTableEntry
            For Each tse As taxTableEntry In taxlist
                If taxtableID = 0 Then tse.taxValue = 0.0
                totTaxValue += tse.taxValue
            Next
            ' The formula treats each taxValue as a fraction of the net. Example: amt 116 and one
            ' rate of 0.16 give expAmount = round(116 / 1.16, 2) = 100.00 and tottax = 16.00.
            expAmount = Math.Round(amt / (1 + totTaxValue), 2)
            tottax = amt - expAmount
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Combos are filled before any request loads, so the later .Text assignments can match loaded
    ''' items.
    ''' </summary>
    Private Sub UIPurchaseOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        loadchargedescription()
        ld.loademployees(cboEmployee)
        ld.loaddepts(cboDept)
        ld.loadlocations(cboLocation)
        If ItemRequestID > 0 And NewRequest = "" Then
            loadItemRequests()
        ElseIf ItemRequestID > 0 And NewRequest = "New" Then
            loadItemRequestsNew()
            ' loadItemRequestsNew has just set the caption to "&New Request", so this direct call
            ' runs saveInfo and saves a new header at once.
            btnAdd_Click(btnAdd, EventArgs.Empty)
        End If

        ' The charges link is shown only when purchaseorder is true.
        If purchaseorder Then
            lnkCharges.Visible = True
        Else
            lnkCharges.Visible = False
        End If
    End Sub


    Private Sub loadDeliveryTerms()

    End Sub

    Private Sub loadchargedescription()
        ld.loadProductItems(cboDescription)
    End Sub


    ''' <summary>
    ''' Fetches the request by ItemRequestID and fills the header controls. The caption "&amp;Edit
    ''' Request" makes btnAdd only unlock the form without saving. Any exception ends loading
    ''' silently and can leave the form partly filled.
    ''' </summary>
    Private Sub loadItemRequests()
        Try
            Dim itemrequest As New itemrequest(ItemRequestID, 0.0, 0.0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
            itemrequest = itemrequest.selectItemRequestbyid
            txtInvoiceNumber.Text = itemrequest.ItemRequestNumber
            dtpTransactionDate.Value = itemrequest.ItemRequestDate
            txtDescription.Text = itemrequest.ItemRequestdescription
            ' EmpID, DeptID and StationID change only through the selection handlers, so these
            ' text assignments must select a matching item for a later save to carry the right
            ' ids.
            cboEmployee.Text = itemrequest.Employee.Fullname
            cboLocation.Text = itemrequest.Station.name
            cboDept.Text = itemrequest.Department.name
            lblRequestStatus.Text = itemrequest.ItemRequestStatus
            btnAdd.Text = "&Edit Request"
            ' Lines can be edited only while the status is exactly "PENDING".
            If lblRequestStatus.Text = "PENDING" Then
                dgvOrderDetails.Enabled = True
            Else
                dgvOrderDetails.Enabled = False
            End If
            Call LoadRequestDetails()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies only the date, description and location from the old request, forces the status to
    ''' "PENDING", and leaves the employee and department for the user to pick. The "&amp;New
    ''' Request" caption drives the save that Load triggers next.
    ''' </summary>
    Private Sub loadItemRequestsNew()
        Try
            Dim itemrequest As New itemrequest(OldRequestID, 0.0, 0.0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
            itemrequest = itemrequest.selectItemRequestbyid
            dtpTransactionDate.Value = itemrequest.ItemRequestDate
            txtDescription.Text = itemrequest.ItemRequestdescription
            lblRequestStatus.Text = "PENDING"
            cboLocation.Text = itemrequest.Station.name
            btnAdd.Text = "&New Request"

            Call LoadRequestDetailsNew()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The caption decides the mode. "&amp;New Request" saves a header first; "&amp;Edit Request"
    ''' only unlocks the detail panel and turns the cancel button into "&amp;Cancel". In both modes
    ''' the panel opens whether or not saveInfo succeeded, so btnFinalOK_Click_1's checks are what
    ''' stop an incomplete save. btnAdd then stays disabled until cleaner re-enables it.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'load info
        If btnAdd.Text = "&New Request" Then
            saveInfo()
            gbxOrderDetails.Enabled = True
            btnCancelExpense.Enabled = True
            btnFinalOK.Enabled = True
        ElseIf btnAdd.Text = "&Edit Request" Then
            gbxOrderDetails.Enabled = True
            btnCancelExpense.Enabled = True
            btnCancelExpense.Text = "&Cancel"
            btnFinalOK.Enabled = True
        End If
        btnAdd.Enabled = False
    End Sub


    ''' <summary>
    ''' Reloads the grid from the saved details of ItemRequestID. AllowUserToAddRows is forced on
    ''' while rows are added and then restored to its earlier value.
    ''' </summary>
    Private Sub LoadRequestDetails()
        Try
            Try
                If dgvOrderDetails.Rows.Count > 0 Then
                    ' A failure here, such as no current row, is swallowed so the reload still
                    ' runs.
                    CurrentMarker = dgvOrderDetails.CurrentRow.Cells(0).Value
                End If
            Catch ex As Exception

            End Try
            Dim first_time As Boolean = True
            Dim requestDetail As New itemrequestdetail(0, 0.0, New itemrequest(ItemRequestID, 0.0, 0.0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, 0.0, "", "", 0, 0.0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0)
            Dim arrList As ArrayList = requestDetail.selectItemRequestDetails
            With Me
                Dim fas As Object = .dgvOrderDetails.AllowUserToAddRows
                .dgvOrderDetails.AllowUserToAddRows = True
                Dim row As DataGridViewRow = Nothing
                Try
                    ' The first pass clears every row, and any exception from continuing the
                    ' enumeration is swallowed so loading goes on.
                    For Each gridRow As DataGridViewRow In Me.dgvOrderDetails.Rows
                        Me.dgvOrderDetails.Rows.Clear()
                    Next
                Catch ex As Exception

                End Try
                For Each detail As itemrequestdetail In arrList
                    With detail
                        ' Column order is product id, quantity, quantity in words, works order
                        ' number, detail id. Column 4 (detail id) is what btnRemove and RowEnter
                        ' use to tell saved lines from new ones.
                        Me.dgvOrderDetails.Rows.Add(.mycharge.ProductItemid, .Qty, .QtyInWords, .WorksOrderNo, .itemrequestdetailid)
                    End With
                Next

                .dgvOrderDetails.AllowUserToAddRows = fas
            End With
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same as LoadRequestDetails, but it reads the lines of OldRequestID through
    ''' selectItemRequestDetailsNew.
    ''' </summary>
    Private Sub LoadRequestDetailsNew()
        Try
            Try
                If dgvOrderDetails.Rows.Count > 0 Then
                    CurrentMarker = dgvOrderDetails.CurrentRow.Cells(0).Value
                End If
            Catch ex As Exception

            End Try
            Dim first_time As Boolean = True
            Dim requestDetail As New itemrequestdetail(0, 0.0, New itemrequest(OldRequestID, 0.0, 0.0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, 0.0, "", "", 0, 0.0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0)
            Dim arrList As ArrayList = requestDetail.selectItemRequestDetailsNew
            With Me
                Dim fas As Object = .dgvOrderDetails.AllowUserToAddRows
                .dgvOrderDetails.AllowUserToAddRows = True
                Dim row As DataGridViewRow = Nothing
                Try
                    For Each gridRow As DataGridViewRow In Me.dgvOrderDetails.Rows
                        Me.dgvOrderDetails.Rows.Clear()
                    Next
                Catch ex As Exception

                End Try
                For Each detail As itemrequestdetail In arrList
                    With detail
                        ' The detail id is written as 0, so every copied line counts as unsaved:
                        ' it can be removed and is sent as a new line on save.
                        Me.dgvOrderDetails.Rows.Add(.mycharge.ProductItemid, .Qty, .QtyInWords, .WorksOrderNo, 0)
                    End With
                Next

                .dgvOrderDetails.AllowUserToAddRows = fas
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checks the inputs, edits the header through editItemRequest, and only if that returns true
    ''' writes each grid line and resets the form. The status is always saved as "PENDING". Employee
    ''' comes from EmpID and ItemRequestedBy from RequestedByID.
    ''' </summary>
    Private Sub btnFinalOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        ' A transaction date equal to this fixed value counts as not chosen.
        If dtpTransactionDate.Value = "01-01-2001" Then
            MsgBox("Please select date")
            Exit Sub
        End If
        ' Requires a saved header id, its number and a picked station.
        If ItemRequestID = 0 Or txtInvoiceNumber.Text = "" Or StationID = 0 Then
            MsgBox("Values Needed")
            Exit Sub
        ElseIf dgvOrderDetails(0, 0).Value Is Nothing Then
            MsgBox("Please Select Request Items Needed")
            Exit Sub
        End If

        Try

            Dim newItemRequest As New itemrequest(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
            With newItemRequest
                .ItemRequestDate = dtpTransactionDate.Value
                .ItemRequestNumber = txtInvoiceNumber.Text
                .ItemRequestid = ItemRequestID
                .ItemRequestStatus = "PENDING"
                .ItemRequestdescription = txtDescription.Text
                .Employee = New employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                .user = auser
                .Department = New dept(DeptID, "", Nothing)
                .Station = New LansaVex.location(StationID, "", False, False)
                .ItemRequestedBy = New employee(RequestedByID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

                If .editItemRequest Then
                    ' One detail object is reused for every row, so each pass must set all of its
                    ' fields. The loop stops at RowCount - 2 and so skips the grid's last row, the
                    ' new-row placeholder. For example, three lines plus the placeholder give
                    ' RowCount 4 and cc runs 0 to 2.
                    Dim itemrequestdetail As New itemrequestdetail(0, 0.0, Nothing, Nothing, 0.0, "", "", 0, 0.0, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0)
                    'save order detail
                    For cc As Short = 0 To dgvOrderDetails.RowCount - 2
                        With itemrequestdetail
                            .itemrequest = newItemRequest
                            ' Empty and DBNull cells get defaults: product 0, qty 1, empty works
                            ' order, and detail id 0.
                            If dgvOrderDetails.Item("cboDescription", cc).Value Is Nothing OrElse dgvOrderDetails.Item("cboDescription", cc).Value Is DBNull.Value Then
                                .mycharge = New productItem(0, "", "", Nothing, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
                            Else
                                .mycharge = New productItem(dgvOrderDetails.Item("cboDescription", cc).Value, "", "", Nothing, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
                            End If
                            If dgvOrderDetails.Item("txtQty", cc).Value Is Nothing OrElse dgvOrderDetails.Item("txtQty", cc).Value Is DBNull.Value Then
                                .Qty = 1
                            Else
                                .Qty = dgvOrderDetails.Item("txtQty", cc).Value
                            End If
                            ' Unlike product and quantity, these two cells fall back to defaults
                            ' only on DBNull.
                            If dgvOrderDetails.Item("txtWordsOrderNo", cc).Value Is DBNull.Value Then
                                .WorksOrderNo = ""
                            Else
                                .WorksOrderNo = dgvOrderDetails.Item("txtWordsOrderNo", cc).Value
                            End If
                            If dgvOrderDetails.Item("txtItemRequestDetailID", cc).Value Is DBNull.Value Then
                                .itemrequestdetailid = 0
                            Else
                                .itemrequestdetailid = dgvOrderDetails.Item("txtItemRequestDetailID", cc).Value
                            End If
                            ' OldRequestID is passed on every call; it is 0 unless the form was
                            ' opened in copy mode.
                            .addItemRequestDetail(OldRequestID)
                        End With
                    Next
                    ' Runs only after every row has been sent. An exception partway through skips
                    ' it and leaves the form as it was.
                    cleaner()
                Else
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to a blank new-request state. Among the id fields, only ItemRequestID and
    ''' StationID are reset here; EmpID, DeptID, RequestedByID and OldRequestID keep their values
    ''' unless the combo reloads fire the selection handlers.
    ''' </summary>
    Private Sub cleaner()
        btnAdd.Enabled = True
        btnAdd.Text = "&New Request"
        btnFinalOK.Enabled = False
        ItemRequestID = 0
        StationID = 0

        dgvOrderDetails.Rows.Clear()
        txtInvoiceNumber.Text = ""

        btnCancelExpense.Enabled = False
        gbxOrderDetails.Enabled = False
        txtDescription.Text = ""
        ld.loademployees(cboRequestedBy)
        ld.loaddepts(cboDept)
        ld.loadlocations(cboLocation)
        ld.loademployees(cboEmployee)
        txtRegion.Text = ""
        ' The location text is blanked after the reload, matching StationID already being 0.
        cboLocation.Text = ""
    End Sub



    Private Sub dgvOrderDetails_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOrderDetails.CellLeave
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On any cell change it records the row's product id and, when the quantity is above 0, writes
    ''' that quantity in words into its own column. Errors, such as empty cells, are swallowed. The
    ''' final OK is enabled on any edit.
    ''' </summary>
    Private Sub dgvOrderDetails_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOrderDetails.CellValueChanged
        Dim Amount_In_words As New AmountInWords
        Try
            chargeID = dgvOrderDetails.Rows(e.RowIndex).Cells("cboDescription").Value
            If dgvOrderDetails.Rows(e.RowIndex).Cells("txtQty").Value > 0 Then
                dgvOrderDetails.Rows(e.RowIndex).Cells("txtAmountInWords").Value = Amount_In_words.Words_Money(dgvOrderDetails.Rows(e.RowIndex).Cells("txtQty").Value)
            End If
            btnFinalOK.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' New rows get detail id 0, so RowEnter, btnRemove and the save loop all treat them as
    ''' unsaved.
    ''' </summary>
    Private Sub dgvOrderDetails_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvOrderDetails.DefaultValuesNeeded
        Try
            e.Row.Cells("txtItemRequestDetailID").Value = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkItems_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        UIAddProductItems.ShowDialog()
        loadchargedescription()
    End Sub

    ''' <summary>
    ''' The caption picks the action. "&amp;Delete" removes the current header and resets the form
    ''' only when deleteItemRequest returns non-zero; "&amp;Cancel" just resets.
    ''' </summary>
    Private Sub btnCancelExpense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelExpense.Click
        If btnCancelExpense.Text = "&Delete" Then
            Dim itemrequest As New itemrequest(ItemRequestID, 0.0, 0.0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0.0, Nothing, 0, 0.0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
            If itemrequest.deleteItemRequest <> 0 Then
                cleaner()
            End If
        ElseIf btnCancelExpense.Text = "&Cancel" Then
            cleaner()
            btnAdd.Text = "&New Request"

        End If
    End Sub

    ''' <summary>
    ''' Refills cboRequestedBy after the dialog closes so newly added entries can be picked.
    ''' </summary>
    Private Sub btnAddSupplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSupplier.Click
        AddSuppliers.ShowDialog()
        ld.loadSuppliersBySupplier(cboRequestedBy)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        UIManagePurchaseOrders.ShowDialog()
    End Sub

    ''' <summary>
    ''' Null and constraint errors are handled the same way: the change is cancelled, a warning is
    ''' shown, and focus returns to the first cell of the current row.
    ''' </summary>
    Private Sub dgvOrderDetails_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvOrderDetails.DataError
        If TypeOf (e.Exception) Is System.Data.NoNullAllowedException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Order Detail", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvOrderDetails.CurrentCell = dgvOrderDetails.Rows(dgvOrderDetails.CurrentRow.Index).Cells(0)
        ElseIf TypeOf (e.Exception) Is System.Data.ConstraintException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Order Detail", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvOrderDetails.CurrentCell = dgvOrderDetails.Rows(dgvOrderDetails.CurrentRow.Index).Cells(0)
        End If
    End Sub

    Private Sub cboSupplier_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRequestedBy.SelectedIndexChanged
        Try
            ' A failed cast leaves RequestedByID at its previous value.
            RequestedByID = CType(cboRequestedBy.SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged

    End Sub

    Private Sub cboDept_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDept.SelectedIndexChanged
        Try
            ' Same rule for DeptID: on any failure the old id stays.
            DeptID = CType(cboDept.SelectedItem, dept).deptid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        Try
            ' StationID is what the final OK checks for a picked location; a failed cast keeps the
            ' previous value, which is 0 after cleaner.
            StationID = CType(cboLocation.SelectedItem, LansaVex.location).locationid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' After the product dialog closes, the product list is refilled so new items appear in the
    ''' grid's description choices.
    ''' </summary>
    Private Sub lblCharges_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCharges.LinkClicked
        Dim amf As New UIAddProductItems("Product")
        amf.ShowDialog()
        loadchargedescription()
    End Sub

    ''' <summary>
    ''' The check uses the detail id of each selected row. Only lines with id 0 can be removed, and
    ''' saved lines stay.
    ''' </summary>
    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try
            ' Column 4 is the detail id column filled by the load routines and
            ' DefaultValuesNeeded.
            For Each row As DataGridViewRow In dgvOrderDetails.SelectedRows
                If row.Cells(4).Value = 0 Then
                    dgvOrderDetails.Rows.Remove(row)
                Else
                    MsgBox("Item Already Saved")
                End If
                ' The button is disabled after the first selected row; RowEnter enables it again
                ' for the next unsaved row.
                btnRemove.Enabled = False
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enables Remove only when the entered row's detail id is not above 0, so an empty id counts
    ''' as unsaved. Negative indexes, such as header events, are ignored.
    ''' </summary>
    Private Sub dgvOrderDetails_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOrderDetails.RowEnter
        Try
            With dgvOrderDetails
                If e.RowIndex < 0 Then
                    Exit Sub
                End If
                If e.RowIndex >= 0 Then
                    Dim CurrentRow As Integer = .CurrentRow.Index
                    Dim ItemreqID As Integer = dgvOrderDetails.Rows(e.RowIndex).Cells("txtItemRequestDetailID").Value
                    If ItemreqID > 0 Then
                        btnRemove.Enabled = False
                    Else
                        btnRemove.Enabled = True
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UINewRequisition_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only ItemRequestID is cleared on close; the other fields keep their values.
        ItemRequestID = 0
    End Sub

    ''' <summary>
    ''' Besides setting EmpID, this copies the employee's department and location names into those
    ''' combos, which can then update DeptID and StationID through their own handlers.
    ''' </summary>
    Private Sub cboEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployee.SelectedIndexChanged
        Try
            EmpID = CType(cboEmployee.SelectedItem, employee).employeeid
            cboDept.Text = CType(cboEmployee.SelectedItem, employee).Dept.name
            cboLocation.Text = CType(cboEmployee.SelectedItem, employee).Location.name
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        Try
            ' Sets EmpID again when the user commits a choice; an invalid selection leaves the old
            ' id.
            EmpID = CType(cboEmployee.SelectedItem, employee).employeeid
        Catch ex As Exception

        End Try
    End Sub
End Class
