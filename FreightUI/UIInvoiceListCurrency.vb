' Lists client invoices dated within a chosen range, one row per invoice detail returned by the
' date query, with each amount shown beside its value converted by the charge currency's exchange
' rate. The same invoices also go to a grouped list, whose per-group totals fill a summary list.
' Clicking a row, or moving to one with the arrow keys, copies its ids, client, date and amount
' paid into the form's fields, and the print, payment, edit, bulk and delete actions then read
' those fields instead of the selection. The date-preset combo sets both pickers and clicks
' Refresh, which reloads the lists and disables edit and delete until a row is clicked again. The
' print and delete actions refuse any invoice with an amount paid, and the payments view opens
' only for those invoices.
Imports LansaVex
Public Class UIInvoiceListCurrency
    ''' <summary>
    ''' Selection state is written only by lvInvoices_Click from the clicked row's columns and read
    ''' by the toolbar handlers. Until a row is clicked, the ids and the amount paid stay 0 and
    ''' _invdate stays Date.MinValue.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _billoflading As String = ""
    Dim _housebilloflading As String = ""
    Dim _client As String = ""
    Dim _clientid As Integer = 0
    Dim _ohseid As Integer = 0
    Dim _amountpaid As Decimal = 0
    Dim _invdate As Date


    Dim _invoice As String
    Dim _amountdue As Decimal = 0
    ''' <summary>
    ''' curID becomes the currency id of the placeholder charge built in Fill_List_Currency.
    ''' </summary>
    Dim curID As Integer
    Dim curRate As Decimal
    ''' <summary>
    ''' These are running sums reused by every group in lvInvoiceList_AboutToCreateGroups. They are
    ''' reset per group, so afterwards they hold only the last group's totals.
    ''' </summary>
    Dim TotalDue As Decimal = 0
    Dim TotalDiscount As Decimal = 0
    ''' <summary>
    ''' Opens a form as an MDI child of MainForm1 and suspends this form's layout until the attempt
    ''' ends.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try

            ' With no MDI child open, ActiveMdiChild is Nothing, so reading .Name throws
            ' NullReferenceException, and the catch below then shows the form as the first child.
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                ' Only the active child is compared, so a form of the same Name is replaced only
                ' when it is the active one.
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If

        Catch ex As Exception
            ' Any other exception is swallowed and the form is not shown.
            If TypeOf ex Is NullReferenceException Then

                formname.MdiParent = MainForm1
                formname.Show()

            End If


        Finally
            Me.ResumeLayout()
        End Try
    End Sub
    Private Sub UIInvoiceListCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub Fill_List_Currency()
        ' This detail carries empty values and serves as the object on which the date-range query
        ' is called.
        Dim invoicedetaill As New invoicedetail(0, 0D, 0D, 0D, Nothing, New charge(0, "", "", 0S, 0D, New freightcurrency(curID, "", 0D, "", Nothing, Date.MinValue, "", ""), 0D, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0D, Nothing, "", False, Nothing), 0D, "", 0D, 0D, Nothing)
        Dim invoicesl As ArrayList
        Dim invoiceoi As invoicedetail

        Dim clientdiscounts As New clientdiscount(0, 0D, Date.MinValue, Nothing, Nothing, "", Date.MinValue, Nothing)
        Dim items As ListViewItem

        lvInvoices.Items.Clear()
        ' Any exception, such as a Nothing part inside a detail, ends the loop silently, and the
        ' rows already added stay in the list.
        Try
            ' Only the day parts of the pickers are passed, so the times they hold do not narrow
            ' the range.
            invoicesl = invoicedetaill.selectInvoiceListCurrency(dtpFrom.Value.Date, dtpTo.Value.Date)
            ' The grouped list shows the invoices themselves (its columns and group totals read clientinvoice).
            lvInvoiceList.SetObjects(invoicesl.Cast(Of invoicedetail).Select(Function(d) d.invoice).ToList())


            ' The grouped list is set before this check, so an empty result also empties it, while
            ' lvInvoices is already cleared.
            If invoicesl.Count = 0 Then
                Exit Sub
            Else

                For Each invoiceoi In invoicesl
                    ' The column order matters because lvInvoices_Click reads values back by
                    ' index: 2 number, 3 client, 4 bill of lading, 5 date, 7 paid, 11 client id,
                    ' 12 norrarixid, 13 invoice id. Inserting a column shifts all of them.
                    items = New ListViewItem(invoiceoi.mycharge.RateCurrency.currencysymbol)
                    items.SubItems.Add(invoiceoi.invoice.InvoiceType)
                    items.SubItems.Add(invoiceoi.invoice.invoicenumber)
                    items.SubItems.Add(invoiceoi.invoice.client.name)
                    items.SubItems.Add(invoiceoi.invoice.norrarix.oceanmaster.billoflading)
                    items.SubItems.Add(invoiceoi.invoice.invoicedate.ToString)
                    ' Shows the raw amount followed by the amount divided by the exchange rate and
                    ' rounded to 2 places. For example, 1500 at rate 3.75 with symbol "$" displays
                    ' as "1500 ( $400 )".
                    items.SubItems.Add(invoiceoi.invoice.invoiceamount & " ( " & invoiceoi.mycharge.RateCurrency.currencysymbol & Math.Round(invoiceoi.invoice.invoiceamount / invoiceoi.mycharge.RateCurrency.exchangerate, 2) & " )")
                    items.SubItems.Add(invoiceoi.invoice.totalamountpaid)
                    ' Makes one discount query per row, and each call replaces clientdiscounts
                    ' with the returned object.
                    clientdiscounts = clientdiscounts.selecttotalinvoicediscounts(invoiceoi.invoice.clientinvoiceid)
                    items.SubItems.Add(clientdiscounts.discountamount & " ( " & invoiceoi.mycharge.RateCurrency.currencysymbol & Math.Round(clientdiscounts.discountamount / invoiceoi.mycharge.RateCurrency.exchangerate, 2) & " )")

                    ' Due is the amount due less the discount, converted the same way. For
                    ' example, 1000 due less 100 discount at rate 3.75 gives "900 ( $240 )".
                    items.SubItems.Add((invoiceoi.invoice.amoundue - clientdiscounts.discountamount) & " ( " & invoiceoi.mycharge.RateCurrency.currencysymbol & Math.Round((invoiceoi.invoice.amoundue - clientdiscounts.discountamount) / invoiceoi.mycharge.RateCurrency.exchangerate, 2) & " )")
                    items.SubItems.Add(invoiceoi.invoice.invoicestatus)
                    items.SubItems.Add(invoiceoi.invoice.client.clientid)
                    items.SubItems.Add(invoiceoi.invoice.norrarix.norrarixid)
                    items.SubItems.Add(invoiceoi.invoice.clientinvoiceid.ToString)
                    ' The Tag keeps the whole detail, though the click handler reads only the
                    ' subitem texts.
                    items.Tag = invoiceoi
                    lvInvoices.Items.Add(items)
                Next
                ' Starts only after every row has been added, and never when the result is empty.
                worker.Start()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsPrintInvoice_Click(sender As Object, e As EventArgs) Handles tsPrintInvoice.Click
        Try
            ' Any payment on the selected invoice blocks reprinting it, and the check uses the
            ' value captured at the last row click.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
                Exit Sub
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim UIinv As New UIInvoiceCurrency(_invoiceid, _clientid, _ohseid)
                showForm(UIinv)
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_Click(sender As Object, e As EventArgs) Handles lvInvoices.Click

        Try
            tsEditBill.Enabled = True
            ' Delete is enabled only for these four user groups. Edit, print and payments are
            ' enabled for everyone once a row is clicked.
            If UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Boss" Or UserGroup = "Accounts-Limited-Freight" Then
                tsBtnDeleteInvoice.Enabled = True
            Else
                tsBtnDeleteInvoice.Enabled = False
            End If

            tsPrintInvoice.Enabled = True
            tsInvoicePayments.Enabled = True
            tsInvoiceNoRate.Enabled = True
            tsPrintInvoiceNoQty.Enabled = True
            ' With nothing selected, SelectedItems(0) throws, so the fields keep their previous
            ' values while the buttons above are already enabled.
            With lvInvoices.SelectedItems(0)
                ' Column 7 holds the text of totalamountpaid and is parsed back with the current
                ' culture, as is the date text in column 5.
                _amountpaid = CDec(.SubItems(7).Text)
                _invoiceid = CInt(.SubItems(13).Text)
                _client = .SubItems(3).Text
                _clientid = CInt(.SubItems(11).Text)
                _ohseid = CInt(.SubItems(12).Text)
                _housebilloflading = .SubItems(4).Text
                _invoice = .SubItems(2).Text
                _invdate = CDate(.SubItems(5).Text)
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            ' Every branch sets both pickers and then clicks Refresh, which checks the order and
            ' refills the list.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim firstDayOfMonth As Date
                Dim lastDayOfMonth As Date

                Dim firstDayNumber As Integer = 1
                ' DaysInMonth accounts for month length and leap years: 30 for April, and 29 for
                ' February in a leap year.
                Dim lastDayNumber As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                firstDayOfMonth = New Date(Now.Year, Now.Month, 1)
                lastDayOfMonth = New Date(Now.Year, Now.Month, lastDayNumber)
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim firstDayOfMonth As Date
                Dim lastDayOfMonth As Date
                Dim firstDayNumber As Integer = 1
                Dim lastDayNumber As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)

                firstDayOfMonth = New Date(Now.Year, Now.Month, 1)
                lastDayOfMonth = Date.Today

                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim firstDayOfMonth As Date

                ' TimeSpan(1) is one tick, so midnight minus it is the last instant of the
                ' previous day. The fill reads .Date, so the range covers yesterday.
                Dim myts As New TimeSpan(1)
                firstDayOfMonth = Now.Date.Subtract(myts)
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = firstDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim firstDayNumber As Integer = 1
                Dim thisMonth As Integer = Now.Month - 1
                Dim thisyear As Integer
                Dim firstDayOfMonth As Date
                Dim lastDayNumber As Integer
                Dim lastDayOfMonth As Date
                ' Run in January, Now.Month - 1 is 0, which is mapped to December of the previous
                ' year.
                If thisMonth = 0 Then
                    thisMonth = 12
                    thisyear = Now.Year - 1
                Else
                    thisyear = Now.Year
                End If
                firstDayOfMonth = New Date(thisyear, thisMonth, 1)
                lastDayNumber = DateTime.DaysInMonth(thisyear, thisMonth)
                lastDayOfMonth = New Date(thisyear, thisMonth, lastDayNumber)
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim firstDayOfMonth As Date = New Date(Now.Year, 1, 1)
                Dim lastDayOfMonth As Date = New Date(Now.Year, 12, 31)
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim firstDayOfMonth As Date = New Date(Now.Year - 1, 1, 1)
                Dim lastDayOfMonth As Date = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then

                Dim firstDayOfMonth As Date = New Date(Now.Year, 1, 1)
                Dim lastDayOfMonth As Date = Date.Today
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim firstDayOfMonth As Date = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back. AddYears turns February 29 into February 28.
                Dim lastDayOfMonth As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = firstDayOfMonth
                dtpTo.Value = lastDayOfMonth
                btnRefresh.PerformClick()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps from no later than to by moving the other picker up to the new from date.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            ' The mirror rule applies here: a to date earlier than from pulls from down to it.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoices.KeyUp
        Try
            If e.KeyCode = Keys.Delete Then
                tsBtnDeleteInvoice.PerformClick()
            End If
            ' Arrow keys move the selection without raising Click, so the click handler is rerun
            ' to recapture the new row's fields.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvInvoices_Click(sender, e)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Only the day parts are compared, so equal days with different times pass.
            If dtpFrom.Value.Date > dtpTo.Value.Date Then
                MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
            Else
                Fill_List_Currency()
                ' The fill clears the list, so no row is selected: edit and delete stay disabled
                ' until a row is clicked again. The print and payment buttons keep their previous
                ' state.
                tsBtnDeleteInvoice.Enabled = False
                tsEditBill.Enabled = False

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsInvoicePayments_Click(sender As Object, e As EventArgs) Handles tsInvoicePayments.Click
        Try
            ' This uses the opposite rule to printing and opens only when something has been paid.
            ' It uses Show directly, so the form is not an MDI child.
            If _amountpaid > 0 Then
                Cursor.Current = Cursors.WaitCursor
                Dim uiinvPayments As New UIInvoicePaymentCurrency(_invoiceid, _clientid, _ohseid)
                uiinvPayments.Show()
                Cursor.Current = Cursors.Default
            Else
                MsgBox("No payment made", MsgBoxStyle.Information, "Invoice")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsReceivePayment_Click(sender As Object, e As EventArgs) Handles tsReceivePayment.Click
        ' Both dialogs open modally through default instances and do not use the selected row.
        AcceptPayment.ShowDialog()
    End Sub

    Private Sub tsAddBill_Click(sender As Object, e As EventArgs) Handles tsAddBill.Click
        frmClientInvoiceMCurrency.ShowDialog()
    End Sub

    Private Sub tsBtnDeleteInvoice_Click(sender As Object, e As EventArgs) Handles tsBtnDeleteInvoice.Click
        Try
            ' Under Mono, PerformClick (the Delete key's path) raises Click even while the button is
            ' disabled, so the handler follows the button's enable rule itself: user group, and a row
            ' clicked since the last refresh.
            If Not tsBtnDeleteInvoice.Enabled Then Exit Sub
            ' Any payment blocks deletion, whether partial or full.
            If _amountpaid > 0 Then
                MsgBox("Part Payment Made, cannot delete invoice", MsgBoxStyle.Information, "Cannot Delete")
            Else
                Try

                    If MessageBox.Show("Do you want to delete this invoice?", "Delete!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        ' Only the invoice id is filled in; every other constructor argument is
                        ' empty or Nothing.
                        Dim clientinvoice As New clientinvoice(_invoiceid, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
                        clientinvoice.deleteclientinvoice()
                        ' The refresh reloads the list and disables delete again, so the next
                        ' delete needs a fresh row click.
                        btnRefresh.PerformClick()
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsInvoiceNoRate_Click(sender As Object, e As EventArgs) Handles tsInvoiceNoRate.Click
        Try
            ' Applies the same paid check as tsPrintInvoice_Click, then opens UIInvoiceCurrency1
            ' for the selected invoice.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
                Exit Sub
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim UIinv As New UIInvoiceCurrency1(_invoiceid, _clientid, _ohseid)
                showForm(UIinv)
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsPrintInvoiceNoQty_Click(sender As Object, e As EventArgs) Handles tsPrintInvoiceNoQty.Click
        Try
            ' Applies the same paid check again, this time opening UIInvoiceCurrencyNoQty.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
                Exit Sub
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim UIinv As New UIInvoiceCurrencyNoQty(_invoiceid, _clientid, _ohseid)
                showForm(UIinv)
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        Try
            ' Every argument comes from the fields captured at the last row click, so editing with
            ' no row clicked passes zero ids and Date.MinValue.
            Dim myinvform As New frmClientInvoiceMCurrency(_ohseid, _housebilloflading, _invoiceid, _client, _invdate, _invoice, _clientid, True)
            myinvform.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnBulkTransport_Click(sender As Object, e As EventArgs) Handles btnBulkTransport.Click
        Try
            ' Unlike the other print actions, this opens without checking the amount paid.
            Dim uiinv As New UIInvoiceCurrencyTransportBulk(_invoiceid, _clientid, _ohseid)
            Me.showForm(uiinv)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs as the grouped list builds its groups. It sums each group's invoices, rewrites the
    ''' group header and builds one summary object per group for lvInvSummary.
    ''' </summary>
    Private Sub lvInvoiceList_AboutToCreateGroups(sender As Object, e As BrightIdeasSoftware.CreateGroupsEventArgs) Handles lvInvoiceList.AboutToCreateGroups
        Dim cur As String = ""

        Dim myal As New ArrayList
        For Each group As BrightIdeasSoftware.OLVGroup In e.Groups
            Dim invoiceTotal As Decimal = 0

            TotalDue = 0
            TotalDiscount = 0
            For Each olvItem As BrightIdeasSoftware.OLVListItem In group.Items

                ' Rows must be clientinvoice objects, which Fill_List_Currency ensures by
                ' projecting each detail to its invoice.
                Dim x As clientinvoice = DirectCast(olvItem.RowObject, clientinvoice)
                invoiceTotal += x.invoiceamount
                TotalDue += x.TotalAmountDue
                TotalDiscount += x.Discount
                ' The symbol is overwritten per item, so the group keeps the symbol of its last
                ' invoice.
                cur = x.Currency.currencysymbol
            Next
            ' The summary object carries only the totals and symbol, with every other argument
            ' empty.
            Dim myinv As New clientinvoice(0, invoiceTotal, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, TotalDue, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, New freightcurrency(0, "", 0D, cur, Nothing, Date.MinValue, "", ""), Nothing, TotalDiscount, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
            myal.Add(myinv)
            ' With the current culture's N format, a group headed "A" totalling 2500 and 1800 due
            ' reads "(Total Invoice=A 2,500.00 | Total Amount Due = A 1,800.00)".
            group.Header = String.Format("(Total Invoice={0} {1:N} | Total Amount Due = {0} {2:N})", group.Header, invoiceTotal, TotalDue)
        Next
        ' Replaces the summary list with one row per group each time groups are rebuilt.
        Me.lvInvSummary.SetObjects(myal)
    End Sub
End Class
