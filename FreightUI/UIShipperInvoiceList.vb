' Lists shipper invoices dated within a chosen range, one row per invoice detail, and opens print,
' payment and delete actions for the row last clicked. A refresh validates the date range and
' calls Fill_List_Currency, which queries the details and writes thirteen columns per row.
' lvInvoices_Click then copies fixed columns of the selected row into the private fields. The
' print, payment and delete handlers read those fields, so they act on the last clicked row, and
' use its amount paid to decide whether to go ahead.
Imports LansaVex
Public Class UIShipperInvoiceList

    ''' <summary>
    ''' Selected-row state. lvInvoices_Click fills these fields and the toolbar handlers read them.
    ''' Until a row is clicked they keep these initial values, so _amountpaid is 0 and _invoiceid is
    ''' 0.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _billoflading As String = ""
    Dim _shippingagent As String = ""
    Dim _shippingagentid As Integer = 0
    Dim _ohseid As Integer = 0
    Dim _amountpaid As Decimal = 0.0
    Dim _invdate As Date
    Dim _invoice As String
    Dim _amountdue As Decimal = 0.0


    ''' <summary>
    ''' Opens formname as an MDI child of MainForm1. If the active child has the same Name, it is
    ''' closed first, so only one form of that name is left showing.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        ' With no active child, ActiveMdiChild is Nothing and the Name lookup raises
        ' NullReferenceException. The catch uses that case to show the form. Any other exception
        ' leaves the form unshown.
        Try
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            Me.ResumeLayout()
        End Try

    End Sub


    ''' <summary>
    ''' Nothing loads here; the list stays empty until btnRefresh runs.
    ''' </summary>
    Private Sub UIInvoiceListCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Dim curID As Integer
    Dim curRate As Decimal

    Private Sub Fill_List_Currency()
        ' Query object whose currency carries curID. Only selectInvoiceListCurrency is called on
        ' it, with the two picker dates taken without their time part.
        Dim inv As New shipperinvoicedetail(0, 0, 0, 0, Nothing, New charge(0, "", "", 0, 0, New freightcurrency(curID, "", 0, "", Nothing, Date.MinValue, "", ""), 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing))
        ' Rows are cleared before the query, so an empty result or a failure leaves the list empty
        ' or partly filled.
        lvInvoices.Items.Clear()

        Dim invlist As ArrayList
        Try

            invlist = inv.selectInvoiceListCurrency(dtpFrom.Value.Date, dtpTo.Value.Date)
            If (invlist.Count = 0) Then
                Return
            End If

            For Each detail As shipperinvoicedetail In invlist
                ' The item text is the currency symbol, so it is SubItems(0). The columns added
                ' below are indexes 1 to 12, and lvInvoices_Click reads them by those numbers.
                ' Adding or reordering a column means updating those indexes too.
                Dim li As New ListViewItem(detail.mycharge.RateCurrency.currencysymbol)

                'Type
                li.SubItems.Add(detail.invoice.invoicetype)

                'Invoice number
                li.SubItems.Add(detail.invoice.invoicenumber)

                ' Column 3, shipper name; read back as _shippingagent.
                li.SubItems.Add(detail.invoice.shipper.name)

                ' Column 4, bill of lading.
                li.SubItems.Add(detail.invoice.oceanmaster.billoflading)

                'Invoice date
                li.SubItems.Add(detail.invoice.invoicedate.ToString)

                'Invoice Amount
                li.SubItems.Add(detail.invoice.invoiceamount & " ( " & detail.mycharge.RateCurrency.currencysymbol & Decimal.Divide(detail.invoice.invoiceamount, detail.mycharge.RateCurrency.exchangerate) & " )")

                'Amount paid
                li.SubItems.Add(detail.invoice.totalamountpaid)

                'Amount due
                li.SubItems.Add(detail.invoice.amoundue)

                'Status
                li.SubItems.Add(detail.invoice.invoicestatus)

                ' Column 10, shipping agent id, which is later parsed with CInt.
                li.SubItems.Add(detail.invoice.shipper.shippingagentid)

                ' Column 11, ocean master id, read back as _ohseid.
                li.SubItems.Add(detail.invoice.oceanmaster.oceanmasterid)

                ' Column 12, the invoice id that the print, payment and delete actions use.
                li.SubItems.Add(detail.invoice.shipperinvoiceid.ToString)
                li.Tag = detail
                lvInvoices.Items.Add(li)


            Next

            ' Reached only when the query returned at least one row and every row was added.
            worker.Start()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsPrintInvoice_Click(sender As Object, e As EventArgs) Handles tsPrintInvoice.Click
        Try
            ' A row with any payment cannot be reopened for printing, which is the opposite rule
            ' to tsInvoicePayments.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim actcharge As New UIShipperInvoice(_invoiceid, _shippingagentid, _ohseid)
            showForm(actcharge)
            Cursor.Current = Cursors.Default

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mouse clicks and Up/Down keys both lead here. The buttons are enabled before the row is
    ''' read. With no selection, SelectedItems(0) throws and the fields keep their previous values.
    ''' </summary>
    Private Sub lvInvoices_Click(sender As Object, e As EventArgs) Handles lvInvoices.Click
        Try
            tsEditBill.Enabled = True
            ' Deleting is offered only to these three user groups. tsBtnDeleteInvoice_Click checks
            ' Enabled, so this line also decides whether the Delete key does anything.
            If UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                tsBtnDeleteInvoice.Enabled = True
            Else
                tsBtnDeleteInvoice.Enabled = False
            End If

            tsPrintInvoice.Enabled = True
            tsInvoicePayments.Enabled = True
            With lvInvoices.SelectedItems(0)
                ' Column 7 holds totalamountpaid as text. The CDec here, like the casts below,
                ' depends on the column order set in Fill_List_Currency.
                _amountpaid = CDec(.SubItems(7).Text)
                _invoiceid = CInt(.SubItems(12).Text)
                _shippingagent = .SubItems(3).Text
                _shippingagentid = CInt(.SubItems(10).Text)
                _ohseid = CInt(.SubItems(11).Text)
                _billoflading = .SubItems(4).Text
                _invoice = .SubItems(2).Text
                _invdate = CDate(.SubItems(5).Text)
            End With


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks Refresh, so choosing a preset reloads the list
    ''' at once.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim m, d, dmt As Integer
                Dim dt, df As Date

                d = 1
                ' In a 30-day month dmt is 30, so the range runs from day 1 to day 30 of the
                ' current month.
                dmt = DateTime.DaysInMonth(Now.Year, Now.Month)

                df = New Date(Now.Year, Now.Month, 1)
                dt = New Date(Now.Year, Now.Month, dmt)

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim m, d, dmt As Integer
                Dim dt, df As Date

                d = 1
                dmt = DateTime.DaysInMonth(Now.Year, Now.Month)

                df = New Date(Now.Year, Now.Month, 1)
                dt = Date.Today

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so d is the last instant of yesterday. Refresh compares
                ' .Date values, so both pickers give yesterday.
                Dim ts As New TimeSpan(1)
                Dim d As Date = (Now.Date.Subtract(ts))

                dtpFrom.Value = d
                dtpTo.Value = d

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim d, y, m As Integer
                Dim dt, df As Date

                ' In January m becomes 0 and is mapped to month 12 of the previous year. Otherwise
                ' the year is the current one.
                m = Now.Month - 1
                If m = 0 Then
                    m = 12
                    y = Now.Year - 1
                Else
                    y = Now.Year
                End If

                d = 1

                df = New Date(y, m, d)
                dt = New Date(y, m, DateTime.DaysInMonth(y, m))

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim dt, df As Date

                df = New Date(Now.Year, 1, 1)
                dt = New Date(Now.Year, 12, 31)

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim dt, df As Date

                df = New Date(Now.Year - 1, 1, 1)
                dt = New Date(Now.Year - 1, 12, 31)

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim dt, df As Date

                df = New Date(Now.Year, 1, 1)
                dt = Date.Today

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim dt, df As Date

                df = New Date(Now.Year - 1, 1, 1)
                ' The range ends on today's day and month one year back. AddYears moves the 29th
                ' of February to the 28th.
                dt = Date.Today.AddYears(-1)

                dtpFrom.Value = df
                dtpTo.Value = dt

                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moving From past To pulls To forward to match. dtpTo_CloseUp does the reverse, so the range
    ''' set with the pickers stays ordered.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If (dtpTo.Value < dtpFrom.Value) Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If (dtpTo.Value < dtpFrom.Value) Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Delete goes through PerformClick, so the button's Enabled state and the handler's own checks
    ''' still apply.
    ''' </summary>
    Private Sub lvInvoices_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoices.KeyUp
        Try
            If e.KeyCode = Keys.Delete Then
                tsBtnDeleteInvoice.PerformClick()
            End If
            ' The arrow keys reload the fields from the newly selected row, keeping them in step
            ' with the highlight.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvInvoices_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Preset ranges always satisfy this check; it guards against dates typed directly into
            ' the pickers.
            If (dtpFrom.Value.Date > dtpTo.Value.Date) Then
                MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
                Exit Sub
            End If
            Fill_List_Currency()
            ' The fill clears the list, so no row is selected: there is nothing to act on until a
            ' row is clicked again.
            tsBtnDeleteInvoice.Enabled = False
            tsEditBill.Enabled = False

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Payments can only be viewed once something has been paid, which is the opposite rule to
    ''' printing.
    ''' </summary>
    Private Sub tsInvoicePayments_Click(sender As Object, e As EventArgs) Handles tsInvoicePayments.Click
        Try
            If (_amountpaid <= 0) Then
                MsgBox("No payment made", MsgBoxStyle.Information, "Invoice")
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim fm As New UIInvoicePaymentCurrency(_invoiceid, _shippingagentid, _ohseid)
            showForm(fm)
            Cursor.Current = Cursors.Default


        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsReceivePayment_Click(sender As Object, e As EventArgs) Handles tsReceivePayment.Click
        ' Opens modally; the list is not refreshed when the dialog closes.
        AcceptPayment.ShowDialog()
    End Sub

    Private Sub tsAddBill_Click(sender As Object, e As EventArgs) Handles tsAddBill.Click
        frmShipperInvoiceMCurrency.ShowDialog()

    End Sub

    Private Sub tsBtnDeleteInvoice_Click(sender As Object, e As EventArgs) Handles tsBtnDeleteInvoice.Click
        Try
            ' Under Mono, PerformClick (the Delete key's path) raises Click even while the button is
            ' disabled, so the handler follows the button's enable rule itself: user group, and a row
            ' clicked since the last refresh.
            If Not tsBtnDeleteInvoice.Enabled Then Exit Sub
            ' An invoice with any payment recorded is never deleted, even by the groups allowed to
            ' delete.
            If (_amountpaid > 0.0) Then
                MsgBox("Part Payment Made, cannot delete invoice", MsgBoxStyle.Information, "Cannot Delete")
                Exit Sub
            End If

            Try
                If MessageBox.Show("Do you want to delete this invoice?", "Delete!",
MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    ' Only the id matters here; the other arguments are empty placeholders for the
                    ' delete call.
                    Dim si As New shipperinvoice(_invoiceid, 0, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0, 0, "", 0, 0)
                    si.deleteshipperinvoice()
                    ' The refresh clears the list and disables Delete, so the deleted row's id
                    ' cannot be used again until another row is clicked.
                    btnRefresh.PerformClick()
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub
End Class
