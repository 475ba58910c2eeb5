' Lets the user browse purchase orders, filter them by supplier, status or date range, and move a
' selected order through approve, unapprove, query, reject and delete actions or export it as a
' PDF report. Selecting a row runs GetLvOrderObjects, which copies the order's id and status into
' OrderID and purchaseorderStatus and sets up the action buttons. loadDetails, the status buttons
' and the report queries all read those fields later, so a row must be selected before they act on
' the intended order. List loads go through purchaseorder query methods and replace the whole list
' with SetObjects, while the report functions query MySQL directly through mycon. Most handlers
' swallow exceptions, so a failure leaves the screen unchanged without an error message.
Imports LansaVex
Imports MySql.Data
Imports Microsoft.Reporting.WinForms
Public Class UIManagePurchaseOrders
    Private Supplierid As Integer
    Private auser As New User(myuserid)
    Dim chequeFlag As Boolean
    ''' <summary>
    ''' Id of the order picked most recently in lvPurchaseOrders. It is set only by
    ''' GetLvOrderObjects and read by loadDetails, the approve, query, reject and delete handlers,
    ''' and every report query.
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
    Dim ChargeID As Integer
    ''' <summary>
    ''' Status text of the selected order, such as APPROVED, PENDING, QUERIED or REJECTED. It
    ''' decides which buttons and context-menu items are enabled.
    ''' </summary>
    Dim purchaseorderStatus As String
    ''' <summary>
    ''' Passed to deleteDetailInfo as the detail row to delete. Nothing in this class assigns it, so
    ''' it keeps its default of 0 unless set elsewhere.
    ''' </summary>
    Dim purchaseorderDetailID As Integer
    Dim TransNo As Integer = 0
    Dim curID As Integer = 0
    Dim localcurID As Integer = 0
    ''' <summary>
    ''' Shared connection wrapper used by all the report queries. Each query opens it through
    ''' connect and closes it in its Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' When True, the conversion confirmation in ToolStripButton2_Click adds a note that the order
    ''' will be converted to local currency.
    ''' </summary>
    Dim convToLocal As Boolean


    Public Sub New()
        InitializeComponent()
        ' Fills the supplier combo before the form is shown. The Load handler fills it again
        ' afterwards.
        loadSuppliers()
    End Sub
    ''' <summary>
    ''' The String overload pre-selects a supplier by its display text. The Integer overload below
    ''' takes a charge id instead, so callers choose the overload by argument type.
    ''' </summary>
    Public Sub New(ByVal PSupplier As String)
        InitializeComponent()
        loadSuppliers()
        ' Load runs after this constructor and calls loadOrders, which replaces the list with all
        ' unpaid orders. This text is therefore not used as a filter on first display.
        cboSupplier.Text = PSupplier
        lblMessage.Text = ""
    End Sub
    Public Sub New(ByVal vChargeID As Integer)
        InitializeComponent()
        loadSuppliers()
        ChargeID = vChargeID
        lblMessage.Text = ""
    End Sub
    Private Sub loadOrders()


        Dim myorder As New purchaseorder()
        ' Shows every unpaid order without any supplier or date filter, unlike the refresh button,
        ' which limits the list to the picker dates.
        Dim da As ArrayList = myorder.selectAllUnpaidOrders()
        lvPurchaseOrders.SetObjects(da)

    End Sub
    Private Sub PaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadOrders()
        loadSuppliers()

        ' The three status buttons are shown only to users with the POApprover flag.
        ' GetLvOrderObjects applies the same rule again each time a row is picked.
        If POApprover Then
            btnApprove.Visible = True : btnQueried.Visible = True : btnReject.Visible = True
        Else
            btnApprove.Visible = False : btnQueried.Visible = False : btnReject.Visible = False
        End If

        ' When the purchaseorder flag is False, the context menu is hidden, which removes the PDF
        ' export and edit entries.
        If purchaseorder = False Then ContextMenuStrip1.Visible = False

    End Sub
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps the range ordered: if the new From date is after To, To is moved forward to
            ' match. dtpTo_CloseUp does the same thing in the other direction.
            If dtpTo.Value < dtpFrom.Value Then dtpTo.Value = dtpFrom.Value
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then dtpFrom.Value = dtpTo.Value
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Maps a preset name to a From/To pair and then clicks Refresh, so the list reloads through
    ''' btnRefresh_Click. Any text that matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim bDay, lDay, lMonth, lYear As Integer
            Dim FirstDOM, LastDOM, FirstDOY, LastDOY As Date

            If cboDate.Text = "Today" Then

                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month" Then
                bDay = 1
                ' DaysInMonth gives the last day of the month, for example 30 in April or 29 in
                ' February of a leap year.
                lDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                FirstDOM = New Date(Now.Year, Now.Month, 1)
                LastDOM = New Date(Now.Year, Now.Month, lDay)
                dtpFrom.Value = FirstDOM
                dtpTo.Value = LastDOM
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                bDay = 1
                lDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                FirstDOM = New Date(Now.Year, Now.Month, 1)
                LastDOM = Date.Today
                dtpFrom.Value = FirstDOM
                dtpTo.Value = LastDOM
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then

                Dim ts As New TimeSpan(1)
                FirstDOM = Now.Date.Subtract(ts)
                dtpFrom.Value = FirstDOM
                dtpTo.Value = FirstDOM
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                bDay = 1
                ' Run in January, this gives lMonth 0, so the range becomes December 1 to December
                ' 31 of the previous year.
                lMonth = Now.Month - 1
                If lMonth = 0 Then
                    lMonth = 12
                    lYear = Now.Year - 1
                Else
                    lYear = Now.Year
                End If

                FirstDOM = New Date(lYear, lMonth, 1)

                lDay = DateTime.DaysInMonth(lYear, lMonth)

                LastDOM = New Date(lYear, lMonth, lDay)

                dtpFrom.Value = FirstDOM
                dtpTo.Value = LastDOM
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                FirstDOY = New Date(Now.Year, 1, 1)
                LastDOY = New Date(Now.Year, 12, 31)
                dtpFrom.Value = FirstDOY
                dtpTo.Value = LastDOY
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                FirstDOY = New Date(Now.Year - 1, 1, 1)
                LastDOY = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = FirstDOY
                dtpTo.Value = LastDOY
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                FirstDOY = New Date(Now.Year, 1, 1)
                LastDOY = Date.Today
                dtpFrom.Value = FirstDOY
                dtpTo.Value = LastDOY
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                FirstDOY = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) gives the same day one year back. On February 29 the result falls
                ' on February 28.
                LastDOY = Date.Today.AddYears(-1)
                dtpFrom.Value = FirstDOY
                dtpTo.Value = LastDOY
                btnRefresh.PerformClick()

            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Treats the delete as successful only when deleteOrderDetail returns 1. The selected detail
    ''' row is removed from the list whatever the result, so a detail row must be selected first or
    ''' SelectedItems(0) throws.
    ''' </summary>
    Private Sub deleteDetailInfo()
        Dim del As New purchaseorderdetail
        del.billdetailid = purchaseorderDetailID
        If del.deleteOrderDetail() = 1 Then
            lblMessage.Text = "Delete Successful"
        End If
        lvPurchaseOrders.Enabled = True
        btnDeleteDetail.Enabled = False
        lvpurchaseorderDetails.SelectedItems(0).Remove()

    End Sub
    Private Sub loadDetails()
        ' Builds a detail object that carries only the current OrderID. The details shown are
        ' therefore those of the order last picked in the main list.
        Dim mydetail As New purchaseorderdetail(0, 0, New purchaseorder(OrderID))
        Dim det As ArrayList = mydetail.selectOrderdetailByOrder()
        lvpurchaseorderDetails.SetObjects(det)
    End Sub
    Private Sub loadSuppliers()

        Dim loader As New loadsticombos
        loader.loadSuppliersBySupplier(cboSupplier)
    End Sub
    ''' <summary>
    ''' Handles both the committed selection and any index change, so loading the combo or setting
    ''' its selection by code can also reload the list. The result is filtered by supplier and the
    ''' picker date range.
    ''' </summary>
    Private Sub cboSupplier_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboSupplier.SelectionChangeCommitted, cboSupplier.SelectedIndexChanged
        Try

            ' If nothing is selected, SelectedItem is Nothing and the property access throws. The
            ' exception is swallowed and the list keeps its previous contents.
            Supplierid = (CType(cboSupplier.SelectedItem, supplier)).supplierid


            Dim myorder As New purchaseorder(0, 0, 0, 0, New supplier(Supplierid))
            Dim sor As ArrayList = myorder.selectOrdersBySupplier(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvPurchaseOrders.SetObjects(sor)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboSupplier_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboSupplier.TextChanged
        Try
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Approves OrderID after the user confirms. If ApproveOrder returns False, it returns at once
    ''' and the detail list is left untouched.
    ''' </summary>
    Private Sub btnApprove_Click(sender As Object, e As EventArgs)
        Dim purder As New purchaseorder
        Try
            Dim msg As Short = MsgBox("Please confirm Approval", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Approval")

            If msg = MsgBoxResult.Ok Then


                Dim apprvpurchaseorder As Integer = 0

                purder.Billid = OrderID
                If purder.ApproveOrder() Then
                Else
                    Exit Sub
                End If

                lvpurchaseorderDetails.Items.Clear()


            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
        Try
            Dim cur As New currency
            cur = cur.selectcurrency()
            ' Stores the id of the currency returned by selectcurrency as the local currency.
            localcurID = cur.currencyid
            Dim msg As Short = MsgBox("Please confirm Conversion: " + If(convToLocal, "Will be converted to Local Currency", " "), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order to purchaseorder")

            If msg = MsgBoxResult.Ok Then

                ' Only an order whose status is APPROVED gets a purchaseorder object built with
                ' the current user.
                If purchaseorderStatus = "APPROVED" Then

                    Dim cuorder As purchaseorder
                    cuorder = New purchaseorder(OrderID, 0, 0, 0, Nothing, Nothing, New User(myuserid))

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub tsbtnNewPurchaseOrder_Click(sender As Object, e As EventArgs)
        Dim purchaseorder As New UIEnterPurchaseOrder
        purchaseorder.ShowDialog()
    End Sub
    ''' <summary>
    ''' Loads orders dated within the picker range. The cboDate presets reach this method through
    ''' PerformClick.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            Dim myorder As New purchaseorder

            Dim sor As ArrayList = myorder.selectOrdersByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvPurchaseOrders.SetObjects(sor)


        Catch ex As Exception
        Finally

        End Try

    End Sub
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub lvpurchaseorders_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPurchaseOrders.KeyUp
        Try
            ' Arrow keys move the selection without a click, so the click handler is run here to
            ' keep OrderID, the buttons and the details in step with the highlighted row.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvpurchaseorders_Click(sender, e)

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' All the report functions below share one pattern: connect, fill a DataTable and return it.
    ''' If connect fails, the function reaches its end and returns Nothing, and a caught exception
    ''' also returns Nothing.
    ''' </summary>
    Private Function companydetails() As DataTable

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt = New DataTable
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With

                Dim daapter As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                daapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            ' Finally runs even after Return, so the connection is closed and the command disposed
            ' on every path. The table that was already filled is still returned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    Public Function currency() As DataTable

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt = New DataTable
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    ' Joins the order with its currency row to supply the exchange rate, currency
                    ' symbol and currency name. The name is aliased as currencyname for the report
                    ' dataset.
                    .CommandText = "SELECT exchangerate,currencysymbol,freightcurrency AS currencyname FROM purchaseorders ec  INNER JOIN freightcurrencies fc ON (ec.currencyid = fc.freightcurrencyid) where  ec.OrderID = @pOrderID"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@pOrderID", OrderID)

                End With

                Dim daapter As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                daapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    Public Function fillDT() As DataTable

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt = New DataTable
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    ' For stored procedures the parameter is named pOrderID without the @ prefix
                    ' that the text query above uses.
                    .CommandText = "selectPurchaseOrderByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)

                End With

                Dim daapter As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                daapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    Public Function fillDTDetails() As DataTable

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt = New DataTable
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectPurchaseOrderDetailsByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)

                End With

                Dim daapter As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                daapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    Public Function selectOrderTaxes() As DataTable

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dt = New DataTable
        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOrderTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pOrderID", OrderID)

                End With

                Dim daapter As New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                daapter.Fill(dt)
                Return dt
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            ' Unlike its sibling functions, this one also clears the command's parameters before
            ' disposing it.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    Private Sub cmuSaveAsPDF_Click(sender As Object, e As EventArgs) Handles cmuSaveAsPDF.Click
        Try
            Dim warnings() As Warning = Nothing
            Dim streamids() As String = Nothing
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing

            Dim reportview As New Microsoft.Reporting.WinForms.ReportViewer

            ' Each data source name must match a dataset name inside rptPurchaseOrderCopy.rdlc, or
            ' rendering fails. If a query returned Nothing, that dataset has no rows.
            Dim dscompdeets As New Microsoft.Reporting.WinForms.ReportDataSource("dsFreight_dtCompanyDetails", companydetails())
            Dim dscur As New Microsoft.Reporting.WinForms.ReportDataSource("dsFreight_dtCurrency", currency())
            Dim dsRep As New Microsoft.Reporting.WinForms.ReportDataSource("dtProjectReport_dtPurchaseOrders", fillDT())
            Dim dsODetails As New Microsoft.Reporting.WinForms.ReportDataSource("dsProject_dtOrderDetails", fillDTDetails())
            Dim dsTaxes As New Microsoft.Reporting.WinForms.ReportDataSource("dsTaxes", selectOrderTaxes())
            reportview.LocalReport.DataSources.Add(dsRep)
            reportview.LocalReport.DataSources.Add(dsODetails)
            reportview.LocalReport.DataSources.Add(dscompdeets)
            reportview.LocalReport.DataSources.Add(dscur)
            reportview.LocalReport.DataSources.Add(dsTaxes)

            reportview.LocalReport.ReportPath = System.IO.Path.Combine(exeFolder, "Reports\rptPurchaseOrderCopy.rdlc")

            ' Page size 21 by 29.7 cm is A4 portrait, with 1 cm top and bottom margins, 1.5 cm
            ' left and 0 cm right.
            Dim devInfo As String = "<DeviceInfo><OutputFormat>PDF</OutputFormat><PageWidth>21cm</PageWidth><PageHeight>29.7cm</PageHeight><MarginTop>1cm</MarginTop><MarginLeft>1.5cm</MarginLeft><MarginRight>0cm</MarginRight><MarginBottom>1cm</MarginBottom></DeviceInfo>"

            ' The report is rendered before the save dialog opens, so if the user cancels, the
            ' rendered bytes are simply discarded.
            Dim bytes As Byte() = reportview.LocalReport.Render("PDF", devInfo)

            Dim fdlg As New SaveFileDialog()
            fdlg.Filter = "*PDF files (*.pdf)|*.pdf"
            fdlg.FilterIndex = 2
            fdlg.Title = "Save PDF Estimate"
            ' Suggests a name such as PO-57 for order 57. The dialog appends .pdf by default.
            fdlg.FileName = "PO-" & OrderID
            fdlg.OverwritePrompt = True
            If fdlg.ShowDialog() <> DialogResult.OK Then Exit Sub


            Dim stream As New System.IO.FileStream((fdlg.FileName), System.IO.FileMode.Create)
            stream.Write(bytes, 0, bytes.Length)
            stream.Close()
        Catch ex As Exception
            ' Only inner exception messages are shown, walking down the chain. An exception with
            ' no inner exception produces no message at all.
            Dim e2 As Exception = ex.InnerException
            Do While e2 IsNot Nothing
                MsgBox(e2.Message)
                e2 = e2.InnerException
            Loop

        End Try
    End Sub
    Private Sub EditPurchaseOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditPurchaseOrderToolStripMenuItem.Click
        Try
            Dim PO As New UIEnterPurchaseOrder

            PO.ShowDialog()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One button serves both directions: GetLvOrderObjects sets its text to APPROVE for PENDING
    ''' orders and to UNAPPROVE for APPROVED ones. Any text other than APPROVE takes the unapprove
    ''' branch.
    ''' </summary>
    Private Sub btnApprove_Click_1(sender As Object, e As EventArgs) Handles btnApprove.Click
        Dim purder As New purchaseorder
        Try
            Dim msg As Short = MsgBox("Please confirm Approval or Unapproval", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Approval")

            If msg = MsgBoxResult.Ok Then

                purder.Billid = OrderID
                ' The status date and remarks typed by the user are sent along with the approval
                ' or unapproval.
                purder.StatusDate = dtpStatusDate.Value.Date
                purder.BillStatusRemarks = Me.txtStatusRemarks.Text

                If btnApprove.Text = "APPROVE" Then

                    If purder.ApproveOrder() Then
                        loadOrders()
                        ' The button stays disabled until a row is picked again and
                        ' GetLvOrderObjects re-enables it.
                        btnApprove.Enabled = False

                    Else
                        Exit Sub
                    End If
                Else 'Un-Approve
                    If purder.UnApproveOrder() Then
                        loadOrders()
                        btnApprove.Enabled = False

                    Else
                        Exit Sub
                    End If

                End If

                ' Reached only on success, because a failed call leaves through Exit Sub with the
                ' details still shown.
                lvpurchaseorderDetails.Items.Clear()


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnReject_Click(sender As Object, e As EventArgs) Handles btnReject.Click
        Dim purder As New purchaseorder
        ' The button text chooses the action. GetLvOrderObjects switches it to DELETE when a
        ' REJECTED order is picked and does not write it for any other status.
        If btnReject.Text = "REJECT" Then

            Try
                Dim msg As Short = MsgBox("Please confirm Rejection", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Rejection")

                If msg = MsgBoxResult.Ok Then


                    purder.Billid = OrderID
                    purder.StatusDate = dtpStatusDate.Value.Date
                    purder.BillStatusRemarks = Me.txtStatusRemarks.Text

                    If purder.RejectOrder() Then
                        loadOrders()
                    Else
                        Exit Sub
                    End If


                End If
            Catch ex As Exception
            End Try

        ElseIf btnReject.Text = "DELETE" Then
            Try
                Dim msg As Short = MsgBox("Please confirm Rejection", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Rejection")

                If msg = MsgBoxResult.Ok Then
                    purder.Billid = OrderID

                    ' Deletes the whole order, then reloads the unpaid list and clears the detail
                    ' list.
                    If purder.deleteOrder() Then
                        loadOrders()
                    Else
                        Exit Sub
                    End If

                    lvpurchaseorderDetails.Items.Clear()


                End If
            Catch ex As Exception
            End Try

        End If

    End Sub

    Private Sub btnQueried_Click(sender As Object, e As EventArgs) Handles btnQueried.Click
        Dim purder As New purchaseorder
        Try
            Dim msg As Short = MsgBox("Please confirm Query", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Order Query")

            If msg = MsgBoxResult.Ok Then


                purder.Billid = OrderID
                purder.StatusDate = dtpStatusDate.Value.Date
                purder.BillStatusRemarks = Me.txtStatusRemarks.Text
                ' On success the Query button is disabled. GetLvOrderObjects keeps it disabled
                ' whenever a QUERIED order is selected.
                If purder.QueryOrder() Then
                    loadOrders()
                    btnQueried.Enabled = False
                Else
                    Exit Sub
                End If


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked


    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

    End Sub

    Private Sub cboStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStatus.SelectedIndexChanged
        Try
            ' Only the last constructor argument, the status text from the combo, is given a
            ' value. All the other fields are zero, empty, Nothing or Date.MinValue, and the
            ' results are limited to the picker date range.
            Dim myorder As New purchaseorder(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Date.MinValue, "", Date.MinValue, 0, Nothing, 0, 0, Nothing, Nothing, cboStatus.Text)
            Dim sor As ArrayList = myorder.selectOrderStatusByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
            lvPurchaseOrders.SetObjects(sor)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDeleteDetail_Click(sender As Object, e As EventArgs) Handles btnDeleteDetail.Click

    End Sub

    Private Sub lnkRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        ' Reloads the same unpaid-order list as on load, ignoring the supplier, status and date
        ' filters.
        loadOrders()
    End Sub

    Private Sub ContextMenuStrip1_Opened(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Opened
        ' Editing is allowed only for orders still PENDING or already REJECTED, judged by the
        ' status of the row picked last.
        If purchaseorderStatus = "PENDING" Or purchaseorderStatus = "REJECTED" Then
            EditPurchaseOrderToolStripMenuItem.Enabled = True
        Else
            EditPurchaseOrderToolStripMenuItem.Enabled = False
        End If

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' Awaits a short delay before reading the selection, so the rest runs in a later continuation
    ''' on the UI thread. The return value is always OK.
    ''' </summary>
    Private Async Function GetLvOrderObjects() As Task(Of String)
        Dim r As String
        Await Threading.Tasks.Task.Delay(10)

        ' If several rows are selected, each one overwrites the fields in turn, so the last
        ' selected order wins. With no selection the loop never runs and OrderID keeps its
        ' previous value.
        For Each mypurchaseorder As purchaseorder In lvPurchaseOrders.SelectedObjects
            With mypurchaseorder
                OrderID = .Billid
                purchaseorderStatus = .BillStatus
                Me.txtStatusRemarks.Text = .BillStatusRemarks
                ' Worked cases: APPROVED gives an enabled UNAPPROVE button, Query off and Print
                ' on. PENDING gives APPROVE and Print off. Any other status, such as REJECTED,
                ' turns Approve off and Print on.
                If purchaseorderStatus = "APPROVED" Then
                    btnApprove.Enabled = True : btnApprove.Text = "UNAPPROVE" : btnQueried.Enabled = False : btnPrint.Enabled = True
                ElseIf purchaseorderStatus = "PENDING" Then
                    btnApprove.Text = "APPROVE" : btnApprove.Enabled = True : btnPrint.Enabled = False
                Else : btnApprove.Enabled = False : btnPrint.Enabled = True
                End If
                If purchaseorderStatus = "QUERIED" Then
                    btnQueried.Enabled = False
                Else : btnQueried.Enabled = True
                End If
                If purchaseorderStatus = "REJECTED" Then
                    btnReject.Text = "DELETE"
                End If

            End With

        Next

        If POApprover Then
            btnApprove.Visible = True : btnQueried.Visible = True : btnReject.Visible = True
        Else
            btnApprove.Visible = False : btnQueried.Visible = False : btnReject.Visible = False
        End If

        r = "OK"

        Return r
    End Function

    ''' <summary>
    ''' Runs GetLvOrderObjects before loadDetails, because loadDetails reads the OrderID that it
    ''' sets. Any exception is swallowed, leaving the previous details in place.
    ''' </summary>
    Private Async Sub lvpurchaseorders_Click(sender As Object, e As EventArgs) Handles lvPurchaseOrders.Click
        Try
            Await GetLvOrderObjects()
            loadDetails()
            btnDeleteDetail.Enabled = False

        Catch ex As Exception
        End Try
    End Sub

End Class
