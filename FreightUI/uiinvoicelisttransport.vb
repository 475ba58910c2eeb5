' Lists transport invoices issued between two picked dates and lets the user act on the one
' selected. Load and the Refresh button both call Fill_List_Currency, which queries the range and
' writes one ListView row per invoice, keeping the invoicedetail in the row's Tag. Clicking a row,
' or moving with the arrow keys, copies its cells into the underscore fields. The delete, preview
' and print handlers read only those fields, so they act on the last row clicked. The date preset
' combo and the two pickers keep From no later than To, and presets refresh through the button so
' its checks run.
Imports LansaVex

Public Class UIInvoiceListTransport
    ''' <summary>
    ''' The fields from _invoiceid to _amountdue hold values of the last clicked row; only
    ''' lvInvoices_Click sets them, and a refresh does not reset them.
    ''' </summary>
    Dim _invoiceid As Integer = 0
    Dim _projectDescription As String = ""
    Dim _houseprojectDescription As String = ""
    Dim _client As String = ""
    Dim _clientid As Integer = 0
    Dim _logID As Integer = 0
    Dim _amountpaid As Decimal = 0
    Private curID As Integer
    Private curRate As Decimal
    Dim _invdate As Date
    Dim _invoice As String
    Dim _amountdue As Decimal = 0
    ''' <summary>
    ''' Shows the given form as a child of MainForm1; if the active child has the same Name, that
    ''' child is closed first so the form is not open twice.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        ' Layout is resumed in Finally, so it comes back even when the Catch path shows the form.
        Me.SuspendLayout()
        Try
            ' ActiveMdiChild is Nothing when no child is open, so this throws
            ' NullReferenceException and the Catch shows the form; any other exception leaves it
            ' unshown.
            If MainForm1.ActiveMdiChild.Name = formname.Name Then 'Cerrar, si ya está abierto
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
    Private Sub UIInvoiceListCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Fill_List_Currency()
    End Sub
    ''' <summary>
    ''' Rebuilds the list for the picked range; the invoicedetail built from empty values only runs
    ''' the query, and each returned item carries its invoice with logbook and customer.
    ''' </summary>
    Private Sub Fill_List_Currency()
        Dim I As New invoicedetail(0, 0D, 0D, 0D, Nothing, Nothing, 0D, "", 0D, 0D, Nothing)

        lvInvoices.Items.Clear()
        Dim items As System.Collections.ArrayList
        Try
            ' Date drops the time part, so a picker value such as the one set by Yesterday, one
            ' tick before midnight, still queries that whole day.
            items = I.selectInvoiceListTransport(dtpFrom.Value.Date, dtpTo.Value.Date)

            ' An empty result leaves the list cleared and skips worker.Start.
            If items.Count = 0 Then
                Exit Sub
            End If
            For Each objectitem As invoicedetail In items
                ' Column order matters: lvInvoices_Click reads number from 1, customer from 2, log
                ' ID from 3, date from 4, paid from 6, client id from 9 and invoice id from 10.
                Dim item As New ListViewItem(objectitem.invoice.InvoiceType)
                item.SubItems.Add(objectitem.invoice.invoicenumber)
                item.SubItems.Add(objectitem.invoice.LogBook.Customer.name)
                item.SubItems.Add(objectitem.invoice.LogBook.LogID)
                ' This text is parsed back with CDate when the row is clicked.
                item.SubItems.Add(objectitem.invoice.invoicedate.ToString("dd /MMM /yyyy"))

                item.SubItems.Add(objectitem.invoice.invoiceamount)
                item.SubItems.Add(objectitem.invoice.totalamountpaid)
                item.SubItems.Add(objectitem.invoice.amoundue)
                item.SubItems.Add(objectitem.invoice.invoicestatus)
                item.SubItems.Add(objectitem.invoice.LogBook.Customer.clientid)
                item.SubItems.Add(objectitem.invoice.clientinvoiceid)
                ' The Tag keeps the whole invoicedetail next to the row's display text.
                item.Tag = objectitem

                lvInvoices.Items.Add(item)
            Next
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enables the toolbar actions and caches the row's values; Delete is enabled only for the
    ''' Accounting, Accounts and Boss user groups.
    ''' </summary>
    Private Sub lvInvoices_Click(sender As Object, e As EventArgs) Handles lvInvoices.Click
        Try
            tsEditBill.Enabled = True
            tsClientList.Enabled = True
            If UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Boss" Then
                tsBtnDeleteInvoice.Enabled = True
            Else
                tsBtnDeleteInvoice.Enabled = False
            End If
            tsPrintInvoice.Enabled = True
            tsInvoicePayments.Enabled = True

            ' With nothing selected, SelectedItems(0) throws and the Catch leaves the fields at
            ' the previous row's values.
            Dim row As ListViewItem = lvInvoices.SelectedItems(0)
            ' The cell text converts implicitly to Decimal; this value drives the paid-invoice
            ' guards in delete, print, preview and payments.
            _amountpaid = row.SubItems(6).Text
            _invoiceid = CInt(row.SubItems(10).Text)
            _client = row.SubItems(2).Text
            _clientid = CInt(row.SubItems(9).Text)
            _logID = CInt(row.SubItems(3).Text)
            _invoice = (row.SubItems(1).Text)
            _invdate = CDate(row.SubItems(4).Text)
            row = Nothing

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            ' Each preset sets both pickers and then clicks Refresh, so the range check and the
            ' disabling of Delete and Edit run as they do for a manual refresh.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim start_day As Integer = 1
                Dim end_day As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim start_date As Date = New Date(Now.Year, Now.Month, 1)
                Dim end_date As Date = New Date(Now.Year, Now.Month, end_day)
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim start_day As Integer = 1
                Dim end_day As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim start_date As Date = New Date(Now.Year, Now.Month, 1)
                Dim end_date As Date = Date.Today
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so yester is the last instant of the previous day; the
                ' fill uses Date, so the query still covers that day.
                Dim days As New TimeSpan(1)
                Dim yester As Date = Now.Date.Subtract(days)

                dtpFrom.Value = yester
                dtpTo.Value = yester
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim start_day As Integer = 1
                ' In January this gives 0, which wraps to month 12 of the previous year;
                ' DaysInMonth then gives 31 for the end date.
                Dim start_month As Integer = Now.Month - 1
                Dim start_year As Integer
                If start_month = 0 Then
                    start_month = 12
                    start_year = Now.Year - 1
                Else
                    start_year = Now.Year
                End If
                Dim start_date As Date = New Date(start_year, start_month, 1)
                Dim end_day As Integer = DateTime.DaysInMonth(start_year, start_month)
                Dim end_date As Date = New Date(start_year, start_month, end_day)
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim start_date As Date = New Date(Now.Year, 1, 1)
                Dim end_date As Date = New Date(Now.Year, 12, 31)
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim start_date As Date = New Date(Now.Year - 1, 1, 1)
                Dim end_date As Date = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim start_date As Date = New Date(Now.Year, 1, 1)
                Dim end_date As Date = Date.Today
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim start_date As Date = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's day and month one year back; on a 29 February, AddYears returns
                ' 28 February.
                Dim end_date As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = start_date
                dtpTo.Value = end_date
                Me.btnRefresh.PerformClick()

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Closing the From picker moves To up to From, so the range is never reversed.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            ' Closing the To picker moves From down to To instead, so the picker just changed
            ' keeps its value.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoices.KeyUp
        Try
            ' The delete handler checks the button's Enabled state, so this key does nothing where
            ' the button itself would be disabled.
            If e.KeyCode = Keys.Delete Then Me.tsBtnDeleteInvoice.PerformClick()
            ' Arrow keys change the selection without raising Click, so the click handler is run
            ' to cache the new row.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvInvoices_Click(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Pickers can still be reversed by typing, as the CloseUp handlers only run on the
            ' drop-down.
            If dtpFrom.Value.Date > dtpTo.Value.Date Then
                MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
                Return
            End If
            Fill_List_Currency()
            ' The fill clears the list, so no row is selected: there is no row to act on, so these
            ' stay disabled.
            Me.tsBtnDeleteInvoice.Enabled = False
            tsEditBill.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsInvoicePayments_Click(sender As Object, e As EventArgs) Handles tsInvoicePayments.Click
        Try
            ' With no payment recorded it stops with a message; otherwise it only sets and
            ' restores the cursor.
            If _amountpaid <= 0 Then
                MsgBox("No payment made", MsgBoxStyle.Information, "Invoice")
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsReceivePayment_Click(sender As Object, e As EventArgs) Handles tsReceivePayment.Click

    End Sub

    Private Sub tsAddBill_Click(sender As Object, e As EventArgs) Handles tsAddBill.Click
        ' ShowDialog blocks this form until the invoice form is closed.
        UICreateTransportInvoice.ShowDialog()
    End Sub

    Private Sub tsBtnDeleteInvoice_Click(sender As Object, e As EventArgs) Handles tsBtnDeleteInvoice.Click, cmsDeleteInvoice.Click
        Try
            ' The context menu item has no enable rule of its own, so it follows the Delete
            ' button's: user group, and a row clicked since the last refresh.
            If Not tsBtnDeleteInvoice.Enabled Then Exit Sub
            ' Invoices with any payment recorded are refused here before the confirmation is
            ' asked.
            If _amountpaid > 0 Then
                MsgBox("Part Payment Made, cannot delete invoice", MsgBoxStyle.Information, "Cannot Delete")
                Exit Sub
            End If

            Try
                If MessageBox.Show("Do you want to delete this invoice?", "Delete!", MessageBoxButtons.YesNo) =
                    DialogResult.Yes Then
                    ' Only the invoice id is filled; every other argument is an empty value, and
                    ' the call deletes by that id.
                    Dim I As New clientinvoice(_invoiceid, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
                    ' If this throws, the inner Catch skips the refresh, so the deleted row stays
                    ' listed.
                    I.deleteclientinvoiceTransport()
                    ' Refreshing through the button runs the date check again and disables Delete
                    ' until a row is clicked again.
                    Me.btnRefresh.PerformClick()
                End If

            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

    End Sub
    Private Sub tsInvoicePreview_Click(sender As Object, e As EventArgs) Handles tsInvoicePreview.Click
        Try
            ' Here the message only warns; the preview still opens, unlike printing, which stops.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")

            End If

            Cursor.Current = Cursors.WaitCursor
            ' The preview gets the cached invoice and client ids and opens maximized in the same
            ' MDI parent as this list.
            Dim UIcmp As New UIInvoiceTransport(_invoiceid, _clientid)
            UIcmp.MdiParent = Me.MdiParent
            UIcmp.WindowState = FormWindowState.Maximized
            UIcmp.Show()
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub deleteInvoice()
        Dim I As New clientinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
        ' Success is reported only when deleteclientinvoice returns 1; the invoice is built with
        ' id 0.
        If I.deleteclientinvoice() = 1 Then
            MsgBox("Deleted")
        End If
    End Sub
    Private Sub tsPrintInvoice_Click(sender As Object, e As EventArgs) Handles tsPrintInvoice.Click
        Try

            ' Printing is refused once any amount has been paid, by the same test that blocks
            ' deletion.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            ' The cover form gets the cached ids, so it prints the invoice of the last clicked
            ' row.
            Dim UIcmp As New UIInvoiceCover1(_invoiceid, _clientid)
            UIcmp.MdiParent = Me.MdiParent
            UIcmp.WindowState = FormWindowState.Maximized
            UIcmp.Show()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub
End Class
