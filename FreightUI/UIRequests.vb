' Works through pending item requests: it lists them, shows the lines of the one selected, and
' lets the user change the status, approve, delete, supply from stock or export a purchase order
' report to PDF. Selecting a row by click or arrow key runs GetLvOrderObjects. That function
' copies the row's id, status and number into form fields and calls loadDetails, which fills the
' detail list and has SumBidQty total it. Those shared fields (RequestID, billStatus, reqNo,
' BidQty, QtyInStock) then decide which buttons show or are enabled. Every later action and report
' query reads RequestID, so a row must be selected first, while combo handlers keep storeID and
' ReceivedByID current for supplying items.
Imports System.IO
Imports System.Net.Mail
Imports BrightIdeasSoftware
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Imports FontAwesome.Sharp
Imports MailKit
Imports Microsoft.Reporting.WinForms
Imports MimeKit
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Controls

Public Class UIRequests
    Dim Supplierid As Integer
    ''' <summary>
    ''' Built once when the form is created, from whatever myuserid holds at that moment.
    ''' </summary>
    Private auser As User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Private mycon As New conn
    ''' <summary>
    ''' Id of the selected request, set in GetLvOrderObjects and read by every query, report and
    ''' action below, so it stays 0 until a row is chosen.
    ''' </summary>
    Dim RequestID As Integer
    Dim bankid As Short = 0
    Dim chequeNo As String
    Dim chequeFlag As Boolean
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim bnkAccountItem As Short = 0
    Dim ld As New loadsticombos

    ''' <summary>
    ''' Status of the selected request as loaded, kept so that unchecking chkbxCanBeMet can put it
    ''' back.
    ''' </summary>
    Dim billStatus As String
    Dim productitemid As Integer
    Dim CraccType As String = ""
    Dim billDetailID As Integer

    ''' <summary>
    ''' Totals over the detail lines, recalculated by SumBidQty on each load and read by loadDetails
    ''' and GetLvOrderObjects to set the panel and buttons.
    ''' </summary>
    Dim BidQty As Integer = 0
    Dim IssuingQty As Integer = 0
    Dim QtyInStock As Integer = 0
    Dim QtyIssued As Integer = 0


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(vproductitemid As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        productitemid = vproductitemid
    End Sub
    Private Sub loadRequests()
        Dim bOrders As New itemrequest()
        Dim alPorders As ArrayList = bOrders.selectPendingItemRequests()
        lvRequisitions.SetObjects(alPorders)
    End Sub
    Private Sub loadStores()
        ld.loadStorelocations(cboStores)
    End Sub
    ''' <summary>
    ''' On load the request list, store locations and employee list are filled; the detail list
    ''' stays empty until a request is selected.
    ''' </summary>
    Private Sub PaymentList_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        loadRequests()
        loadStores()
        ld.loademployees(cboReceivedBy)
        lnkRequest.Visible = True
    End Sub

    ''' <summary>
    ''' Loads the selected request's lines with stock data, totals them, then decides whether the
    ''' issue panel shows. With BidQty 4 and IssuingQty 0 it hides; with IssuingQty 2 it shows
    ''' whatever BidQty is; with both at 0 no branch matches and the panel keeps its previous
    ''' visibility.
    ''' </summary>
    Private Sub loadDetails()
        Dim boBillDetails As New itemrequestdetail(0, 0, New itemrequest(RequestID))
        Dim alBilldetails As ArrayList = boBillDetails.selectItemRequestDetailsStock()
        lvBillDetails.SetObjects(alBilldetails)
        SumBidQty()
        If BidQty > 0 And IssuingQty = 0 Then
            pnlIssueItems.Visible = False
        ElseIf BidQty > 0 And IssuingQty > 0 Then
            pnlIssueItems.Visible = True
        ElseIf BidQty = 0 And IssuingQty > 0 Then
            pnlIssueItems.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Resets the four totals before summing so each load starts from zero. lblQty then carries the
    ''' issuing total, for example lines issuing 2 and 3 show 5, and IssueItem reads that label back
    ''' with CInt.
    ''' </summary>
    Private Sub SumBidQty()
        BidQty = 0
        IssuingQty = 0
        QtyInStock = 0
        QtyIssued = 0
        For Each amnt As itemrequestdetail In lvBillDetails.Objects
            BidQty += amnt.QtyToBid
            IssuingQty += amnt.QtyToIssue
            QtyIssued += amnt.QtyIssued
            ' QtyInStock is summed over every line, so stock of 0 on one line and 5 on another
            ' gives 5. That total is enough to mark the request as able to be met from stock. Each
            ' line needs mycharge.Inventory set, or this throws into the click handler's Catch.
            QtyInStock += amnt.mycharge.Inventory.Qty
        Next
        lblQty.Text = IssuingQty
    End Sub

    Private Sub cboSupplier_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs)
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboSupplier_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Arrow keys move the selection without a click, so the click handler is rerun to reload the
    ''' details and buttons for the new row.
    ''' </summary>
    Private Sub lvpurchaseorders_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvRequisitions.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvpurchaseorders_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The report query helpers share one pattern: connect through conn, fill a DataTable and
    ''' return it. A Return inside Try still runs Finally, so the connection is closed after the
    ''' fill. If connect fails or any step throws, the caller gets Nothing.
    ''' </summary>
    Private Function companydetails() As DataTable
        Dim cmd As New MySqlCommand()
        Dim dt As New DataTable
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = ("select * from companydetails")
                    .CommandType = System.Data.CommandType.Text
                End With
                Dim adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    Function currency() As DataTable
        Dim cmd As New MySqlCommand()
        Dim dt As New DataTable
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    ' Filtered by the form's RequestID through a named parameter.
                    .CommandText = ("SELECT exchangerate,currencysymbol,freightcurrency AS currencyname FROM purchaseorders ec  INNER JOIN freightcurrencies fc ON (ec.currencyid = fc.freightcurrencyid) where  ec.RequestID = @RequestID")
                    .CommandType = System.Data.CommandType.Text
                    .Parameters.AddWithValue("@RequestID", RequestID)
                End With
                Dim adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the stored procedure for the order header, passing RequestID as pRequestID.
    ''' </summary>
    Public Function fillDT() As DataTable
        Dim cmd As New MySqlCommand()
        Dim dt As New DataTable
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = ("selectPurchaseOrderByID")
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pRequestID", RequestID)

                End With
                Dim adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function fillDTDetails() As DataTable
        Dim cmd As New MySqlCommand()
        Dim dt As New DataTable
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = ("selectPurchaseOrderDetailsByID")
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pRequestID", RequestID)
                End With
                Dim adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same shape as fillDT but for the order's taxes; Finally also clears the parameter collection
    ''' before disposing the command.
    ''' </summary>
    Public Function selectOrderTaxes() As DataTable
        Dim cmd As New MySqlCommand()
        Dim dt As New DataTable
        Try
            If mycon.connect() Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = ("selectOrderTaxes")
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pRequestID", RequestID)
                End With
                Dim adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the purchase order report off screen from five data tables, renders it to PDF bytes,
    ''' and writes them only if the user confirms a file name. Every query runs and the report
    ''' renders before the dialog opens, so cancelling the dialog still costs the database round
    ''' trips.
    ''' </summary>
    Private Sub cmuSaveAsPDF_Click(sender As System.Object, e As System.EventArgs)
        Try
            Dim Warnings() As Microsoft.Reporting.WinForms.Warning = Nothing
            Dim streamids() As String = Nothing
            Dim vmimeType As String = Nothing
            Dim vencoding As String = Nothing
            Dim filenameExtension As String = Nothing

            Dim rptview As New Microsoft.Reporting.WinForms.ReportViewer
            ' Each data source name has to match a dataset name inside the report file; a failure
            ' while rendering ends up in the Catch below.
            Dim RDSCompany As New ReportDataSource("dsFreight_dtCompanyDetails", companydetails())
            Dim REDS2 As New ReportDataSource("dsFreight_dtCurrency", currency())
            Dim RDSOrders As New ReportDataSource("dtProjectReport_dtPurchaseOrders", fillDT())
            Dim RDSOrderDetails As New ReportDataSource("dsProject_dtOrderDetails", fillDTDetails())
            Dim RDSTaxes As New ReportDataSource("dsTaxes", selectOrderTaxes())
            rptview.LocalReport.DataSources.Add(RDSOrders) 'passing datasource into report
            rptview.LocalReport.DataSources.Add(RDSOrderDetails) 'passing datasource into report
            rptview.LocalReport.DataSources.Add(RDSCompany) 'passing datasource into report
            rptview.LocalReport.DataSources.Add(REDS2) 'passing datasource into report
            rptview.LocalReport.DataSources.Add(RDSTaxes) 'passing datasource into report
            ' The report file is looked up under a Reports folder beside the executable, through
            ' exeFolder.
            rptview.LocalReport.ReportPath = System.IO.Path.Combine(exeFolder, "Reports\rptPurchaseOrderCopy.rdlc")
            ' A page of 21 by 29.7 cm is A4 portrait, here with no right margin.
            Dim deviceInfo As String = "<DeviceInfo>" & "<OutputFormat>PDF</OutputFormat>" & "<PageWidth>21cm</PageWidth>" & "<PageHeight>29.7cm</PageHeight>" & "<MarginTop>1cm</MarginTop>" & "<MarginLeft>1.5cm</MarginLeft>" & "<MarginRight>0cm</MarginRight>" & "<MarginBottom>1cm</MarginBottom>" & "</DeviceInfo>"

            Dim vbytes As Byte() = rptview.LocalReport.Render("PDF", deviceInfo)

            Dim SaveFileDialog1 As New SaveFileDialog
            SaveFileDialog1.Filter = "*PDF files (*.pdf)|*.pdf"
            SaveFileDialog1.FilterIndex = 2
            SaveFileDialog1.Title = "Save PDF Estimate"
            ' The default name is PO- followed by the request id, for example PO-42 for request
            ' 42.
            SaveFileDialog1.FileName = "PO-" & CStr(RequestID)
            SaveFileDialog1.OverwritePrompt = True
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                ' FileMode.Create replaces an existing file, which the dialog has already asked
                ' about through OverwritePrompt.
                Using fs As New System.IO.FileStream(SaveFileDialog1.FileName, System.IO.FileMode.Create)
                    fs.Write(vbytes, 0, vbytes.Length)
                End Using
            End If

        Catch ex As Exception
            ' Inner exception messages are shown. An exception with no inner exception shows
            ' its own message.
            If ex.InnerException Is Nothing Then MsgBox(ex.Message)
            Dim inner As Exception = ex.InnerException
            Do While inner IsNot Nothing
                MsgBox(inner.Message)
                inner = inner.InnerException
            Loop
        End Try
    End Sub

    ''' <summary>
    ''' Opens the requisition editor for the selected request; the list is not reloaded when the
    ''' dialog closes.
    ''' </summary>
    Private Sub EditPurchaseOrderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EditPurchaseOrderToolStripMenuItem.Click
        Dim orderitems As New UINewRequisition(RequestID)
        orderitems.ShowDialog()
    End Sub


    ''' <summary>
    ''' Approves through ApproveItemRequest, stamped with the status date picker's date. On failure
    ''' it exits without touching the lists; on success it reloads the requests and clears the
    ''' detail rows. Errors are discarded without a message.
    ''' </summary>
    Private Sub btnApprove_Click_1(sender As System.Object, e As System.EventArgs)
        Dim req As New itemrequest
        Try
            If MsgBox("Please confirm Approval", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Request Approval") = MsgBoxResult.Ok Then
                req.ItemRequestid = RequestID
                req.DateApproved = dtpRequestStatusDate.Value.Date
                If req.ApproveItemRequest() Then
                    loadRequests()
                Else
                    Exit Sub
                End If
                lvBillDetails.Items.Clear()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows the form's default instance rather than a new one.
    ''' </summary>
    Private Sub btnNewRequest_Click(sender As System.Object, e As System.EventArgs)
        UINewRequisition.ShowDialog()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        UIReceivePurchaseOrders.ShowDialog()
    End Sub


    Private Sub lvBillDetails_CellEditFinished(sender As Object, e As CellEditEventArgs) Handles lvBillDetails.CellEditFinished
        Dim csum As Integer = 0
        For Each amnt As itemrequestdetail In lvBillDetails.Objects
            csum = csum + CType(e.RowObject, itemrequestdetail).QtyIssued
        Next
    End Sub


    ''' <summary>
    ''' Guards quantities typed into the detail list. For QtyToIssue, an empty entry or one above
    ''' the requested Qty cancels the edit. For any other column, a value above Qty is capped: with
    ''' Qty 10, typing 12 stores 10. The comparisons use late binding, and if one throws, the empty
    ''' Catch leaves the edit arguments unchanged.
    ''' </summary>
    Private Sub lvBillDetails_CellEditFinishing(sender As System.Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvBillDetails.CellEditFinishing
        Try
            If e.Column.AspectName = "QtyToIssue" Then
                'disallow empty value
                If e.NewValue.ToString = String.Empty Then e.Cancel = True

                'disallow value above qty requested
                If e.NewValue > CType(e.RowObject, itemrequestdetail).Qty Then e.Cancel = True

            End If
            'prevent amount entered from being greater than balance amount
            If e.NewValue > CType(e.RowObject, itemrequestdetail).Qty Then
                e.NewValue = CType(e.RowObject, itemrequestdetail).Qty
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Swaps in a combo box when the status column is edited, offering the fixed status list with
    ''' autocomplete; DropDown style still accepts typed text outside that list.
    ''' </summary>
    Private Sub lvRequisitions_CellEditStarting(sender As System.Object, e As CellEditEventArgs)
        Try
            Dim myStatusCombo As New StiComboBox
            Select Case e.Column.AspectName

                Case "ItemRequestStatus"
                    With myStatusCombo
                        .SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                        .Font = DirectCast(sender, ObjectListView).Font
                        .DropDownStyle = ComboBoxStyle.DropDown
                        .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                        .AutoCompleteSource = AutoCompleteSource.ListItems
                        .Items.Add("PENDING")
                        .Items.Add("APPROVED")
                        .Items.Add("INVITATION LETTERS ISSUED")
                        .Items.Add("ASSIGNED PURCHASE ORDER")
                        .Items.Add("CAN BE MET BY STOCK")
                        .Items.Add("ALLOCATED")
                        .Items.Add("DELIVERED BY SUPPLIER")
                        .Items.Add("DUPLICATED REQUEST")
                    End With
                    myStatusCombo.Text = e.Value
                    e.Control = myStatusCombo

                Case Else

            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Persists an inline status edit. The combo's text goes back on the row. For the status
    ''' column, a new itemrequest carrying the row's id and the new status is saved through
    ''' editItemRequest; its other arguments are zeros, empty strings or Nothing.
    ''' </summary>
    Private Sub lvRequisitions_CellEditFinishing(sender As System.Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvRequisitions.CellEditFinishing
        Try
            Dim requestid As Integer = 0
            If TypeOf e.Control Is StiComboBox Then
                e.NewValue = CType(e.Control, StiComboBox).Text
                ' An empty choice becomes PENDING in the value that is sent to editItemRequest.
                If e.NewValue = "" Then e.NewValue = "PENDING"
                e.Column.PutValue(e.RowObject, CType(e.Control, StiComboBox).Text)
                If e.Column.AspectName = "ItemRequestStatus" Then
                    requestid = CType(e.RowObject, itemrequest).ItemRequestid

                    Dim request As New itemrequest(requestid, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, e.NewValue, "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
                    request.editItemRequest()

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One itemrequestdetail instance is reused for every line; its product, QtyToBid and id are
    ''' overwritten before each ConfirmItemDetail call.
    ''' </summary>
    Private Sub btnConfirmItems_Click(sender As System.Object, e As System.EventArgs)
        Dim bdetail As New itemrequestdetail
        For Each amnt As itemrequestdetail In lvBillDetails.Objects
            With bdetail
                .mycharge = New productItem(amnt.mycharge.ProductItemid, "", "")
                .QtyToBid = amnt.QtyToBid
                .itemrequestdetailid = amnt.itemrequestdetailid
                .ConfirmItemDetail()
            End With
        Next

    End Sub

    ''' <summary>
    ''' Saves the assignee, status text and status date for the selected request. On success the
    ''' button is disabled first, so the PerformClick that follows does not raise Click again.
    ''' </summary>
    Private Sub btnUpdateRequest_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateRequest.Click
        Try
            Dim req As New itemrequest(RequestID)

            With req
                .AssignedTo = New employee(assignedToID)
                .ItemRequestStatus = cboRequestStatus.Text
                .RequestStatusDate = dtpRequestStatusDate.Value.Date
                If .UpdateRequestMade() Then
                    btnUpdateRequest.Enabled = False
                    btnUpdateRequest.PerformClick()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the list and empties the details, since the previous selection may no longer be
    ''' listed.
    ''' </summary>
    Private Sub lnkRefresh_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        loadRequests()
        lvBillDetails.ClearObjects()
    End Sub

    Private Sub lnkCreateNewRequestWithQtyToBid_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCreateNewRequestWithQtyToBid.LinkClicked
        Try
            ' Opens the requisition form for the selected request with the "New" argument.
            Dim orderitems As New UINewRequisition(RequestID, "New")
            orderitems.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A deletion counts as done only when deleteItemRequest returns 1; any other result leaves the
    ''' list as it is, with no message.
    ''' </summary>
    Private Sub DeleteRequestToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DeleteRequestToolStripMenuItem.Click
        Dim brequest As New itemrequest(RequestID)
        If MsgBox("Are you sure you want to delete this request", MsgBoxStyle.YesNo + vbQuestion) = MsgBoxResult.Yes Then
            If brequest.deleteItemRequest() = 1 Then
                MsgBox("Deleted")
                loadRequests()
            End If
        End If
    End Sub

    Private Sub cboStores_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub txtRefNo_TextChanged(sender As System.Object, e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Supplies the selected request in two stages. The header goes through SupplyOrder with the
    ''' reference, receiver and store, and only if that returns True is each detail line supplied.
    ''' The issue quantity comes from lblQty, which SumBidQty set, so loadDetails must have run for
    ''' this request. Any exception is dropped.
    ''' </summary>
    Private Sub IssueItem()
    Dim request As New itemrequest()
    Try
        If MsgBox("Please confirm Supply", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Item Supply") = MsgBoxResult.Ok Then
            With request
                .ItemRequestid = RequestID
                .ItemRequestDate = dtpDateDispatched.Value.Date
                .ItemRequestQty = CInt(lblQty.Text)
                .user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                .ItemRequestNumber = txtRefNo.Text
            End With
            If request.SupplyOrder(txtRefNo.Text, ReceivedByID, storeID) Then

                ' A single detail instance is refilled for each line, so each SupplyItemDetail
                ' call sees that line's product, quantities and id plus the shared date, store,
                ' receiver and reference.
                Dim detail As New itemrequestdetail
                For Each amnt As itemrequestdetail In lvBillDetails.Objects
                    With detail
                        .itemrequest = request
                        .mycharge = New productItem(amnt.mycharge.ProductItemid)
                        .QtyToIssue = amnt.QtyToIssue
                        .TransactionDate = dtpDateDispatched.Value.Date
                        .Store = New location(storeID)
                        .ReceivedBy = New employee(ReceivedByID)
                        .WayBillRef = txtRefNo.Text
                        .QtyToBid = amnt.QtyToBid
                        .itemrequestdetailid = amnt.itemrequestdetailid
                        .SupplyItemDetail()

                    End With
                Next
                loadRequests()
                lvBillDetails.Items.Clear()
            Else
                Exit Sub
            End If
        End If
    Catch ex As Exception

    End Try
    End Sub
    Dim reqNo As String
    ''' <summary>
    ''' Hands issuing over to IssueItemsNew, keyed by the request number stored when the row was
    ''' selected.
    ''' </summary>
    Private Sub btnSupply_Click_1(sender As System.Object, e As System.EventArgs) Handles btnSupply.Click
        Dim req As New IssueItemsNew(reqNo)
        req.ShowDialog()

    End Sub

    ''' <summary>
    ''' Employee chosen as receiver. Its selection, together with the reference length, decides
    ''' whether btnSupply is enabled.
    ''' </summary>
    Dim ReceivedByID As Integer = 0
    Private Sub cboReceivedBy_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles cboReceivedBy.SelectedIndexChanged
        ReceivedByID = CType(cboReceivedBy.SelectedItem, employee).employeeid
        Try
            ' The reference and the receiver's text both need at least four characters: "WB12"
            ' passes and "WB1" does not. txtRefNo_TextChanged_1 applies the same rule, so a change
            ' to either control re-evaluates it.
            If txtRefNo.TextLength > 3 And cboReceivedBy.Text.Length > 3 Then
                btnSupply.Enabled = True
            Else
                btnSupply.Enabled = False
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtRefNo_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles txtRefNo.TextChanged
        Try
            If txtRefNo.TextLength > 3 And cboReceivedBy.Text.Length > 3 Then
                btnSupply.Enabled = True
            Else
                btnSupply.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Selected store location, updated whenever cboStores changes; if the cast throws, the Catch
    ''' leaves the previous id in place.
    ''' </summary>
    Dim storeID As Integer = 0
    Private Sub cboStores_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles cboStores.SelectedIndexChanged
        Try
            storeID = CType(cboStores.SelectedItem, location).locationid
        Catch ex As Exception

        End Try
    End Sub

    Dim assignedToID As Integer = 0
    Dim curID As Integer = 0, localcurID As Integer = 0
    Dim convToLocal As Boolean


    ''' <summary>
    ''' Checking forces the status text to the stock status; unchecking restores the status loaded
    ''' for the selected row.
    ''' </summary>
    Private Sub chkbxCanBeMet_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxCanBeMet.CheckedChanged
        If chkbxCanBeMet.Checked Then
            cboRequestStatus.Text = "CAN BE MET BY STOCK"

        Else
            cboRequestStatus.Text = billStatus
        End If
    End Sub

    Private Sub lnkRequest_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRequest.LinkClicked
        UINewRequisition.ShowDialog()
    End Sub

    ''' <summary>
    ''' Marks the request APPROVED with the picker's date through ApproveRequest and disables the
    ''' button on success; failures give no message.
    ''' </summary>
    Private Sub btnApprove_Click(sender As System.Object, e As System.EventArgs) Handles btnApprove.Click
        Try
            Dim request As New itemrequest(RequestID)
            With request
                .ItemRequestStatus = "APPROVED"
                .RequestStatusDate = dtpRequestStatusDate.Value.Date
                If .ApproveRequest() Then
                    btnApprove.Enabled = False
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    Dim TransNo As Integer = 0
    ''' <summary>
    ''' Copies the selected row into the form's shared fields, reloads its lines, then sets the
    ''' buttons. With several rows selected, the last one wins. In WinForms the Await resumes on the
    ''' UI thread, so the controls can be touched after the delay.
    ''' </summary>
    Private Async Function GetLvOrderObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        For Each amnt As itemrequest In lvRequisitions.SelectedObjects
            With amnt
                RequestID = .ItemRequestid
                billStatus = .ItemRequestStatus
                cboRequestStatus.Text = .ItemRequestStatus
                reqNo = .ItemRequestNumber
                ' The date compared here stands for a missing status date, so the picker shows
                ' today instead.
                If .RequestStatusDate = CDate("01-01-2001") Then
                    dtpRequestStatusDate.Value = Now.Date
                Else
                    dtpRequestStatusDate.Value = .RequestStatusDate
                End If
            End With
        Next
        loadDetails()
        ' The blocks below run in order, and later ones overwrite earlier ones. For a PENDING
        ' request, btnUpdateRequest ends disabled by the APPROVED check, while btnApprove stays as
        ' the POApprover block left it. For APPROVED with BidQty 3, update ends enabled and
        ' approve disabled.
        If billStatus = "PENDING" Then
            btnUpdateRequest.Enabled = True
        Else
            btnUpdateRequest.Enabled = False
            btnApprove.Enabled = False
        End If
        If billStatus = "PENDING" And POApprover Then
            btnUpdateRequest.Enabled = True
            btnApprove.Visible = True
            btnApprove.Enabled = True
        Else
            btnUpdateRequest.Enabled = False
            btnApprove.Enabled = False
            btnApprove.Visible = False
        End If
        If billStatus = "APPROVED" And BidQty > 0 Then
            btnApprove.Enabled = False
            btnUpdateRequest.Enabled = True
        Else
            btnUpdateRequest.Enabled = False
        End If
        ' Stock on any line changes the displayed status text, while billStatus keeps the loaded
        ' value.
        If QtyInStock > 0 Then
            cboRequestStatus.Text = "CAN BE MET BY STOCK"
        End If
        ' btnSupply shows only for approved requests with stock, and only when the purchaseorder
        ' flag is set.
        If billStatus = "APPROVED" And QtyInStock > 0 And purchaseorder Then
            btnSupply.Visible = True
        Else
            btnSupply.Visible = False

        End If
        Return "OK"
    End Function

    ''' <summary>
    ''' An exception raised while loading the selection turns off all three action buttons before
    ''' the message is shown, so no action can run against a half-loaded request.
    ''' </summary>
    Private Async Sub lvpurchaseorders_Click(sender As Object, e As System.EventArgs) Handles lvRequisitions.Click
        Try
            Await GetLvOrderObjects()

        Catch ex As Exception
            btnUpdateRequest.Enabled = False
            btnApprove.Enabled = False
            btnSupply.Visible = False
            MsgBox(ex.Message)

        End Try
    End Sub


End Class
