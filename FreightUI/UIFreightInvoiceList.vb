' Shows freight invoices for a date range or a search text in a ListView, and acts on the selected
' invoice. Load, refresh, the date presets and the document-number search each fill _ar through
' the shared query object cat, then call fill_Listview1, which builds one row per invoice and
' keeps the invoice object in the row's Tag. Selecting a row copies cells by column index into the
' underscore fields, and delete and print read those fields. The column order in the fill and the
' indices in the selection handlers must stay in step. The click handler turns delete and print
' on; refresh and search turn delete off again.
Imports LansaVex
Public Class UIFreightInvoiceList
    ''' <summary>
    ''' These fields hold the values of the last selected row. They are written by lvInvoices_Click
    ''' and lvInvoices_SelectedIndexChanged, and read by the delete and print handlers.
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
    Dim _ar As ArrayList = Nothing
    ''' <summary>
    ''' Shared query object built with an id of 0 and empty parts. Load, refresh and search all call
    ''' their list queries on it, and the search replaces its norrarix, which then stays on cat for
    ''' later calls.
    ''' </summary>
    Dim cat As New freightinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, Nothing, 0D, 0D)
    ''' <summary>
    ''' Rebuilds the list from _ar. When _ar is empty, the list is left cleared and the label and
    ''' timer are not touched.
    ''' </summary>
    Private Sub fill_Listview1()
        Dim i As Integer = 0
        lvInvoices.Items.Clear()
        Try
            If _ar.Count = 0 Then Return
            For Each objcontact As freightinvoice In _ar
                ' The cell order is what the selection handlers index: 0 type, 1 booking number, 2
                ' client name, 3 container, 4 bill of lading, 5 date, 6 charge, 7 paid, 8 due, 9
                ' status, 10 client id, 11 norrarix id, 12 invoice id.
                Dim lvi As New ListViewItem(objcontact.invoicetype)
                lvi.SubItems.Add(objcontact.norrarix.oceanmaster.bookingnumber)
                lvi.SubItems.Add(objcontact.client.name)
                lvi.SubItems.Add(objcontact.norrarix.oceanmaster.containernumber.ToString)
                lvi.SubItems.Add(objcontact.norrarix.billoflading)
                lvi.SubItems.Add(objcontact.invoicedate.ToString)
                lvi.SubItems.Add(objcontact.freightcharge)
                lvi.SubItems.Add(objcontact.freightchargepaid)
                lvi.SubItems.Add(objcontact.amoundue)
                lvi.SubItems.Add(objcontact.invoicestatus)
                lvi.SubItems.Add(objcontact.client.clientid)
                lvi.SubItems.Add(objcontact.norrarix.norrarixid)
                lvi.SubItems.Add(objcontact.freightinvoiceid.ToString)
                lvi.Tag = objcontact
                ' Add the ListViewItem to the ListView.
                lvInvoices.Items.Add(lvi)
                i = i + 1
            Next
            ' Picks the singular form for a count of one, so 1 gives "1 Record Found" and 3 gives
            ' "3 Records Found".
            If i = 1 Then
                lblresults.Text = 1 & " Record Found"
            Else
                lblresults.Text = i & " Records Found"
            End If
            ' Starting the timer makes worker_Tick clear the count label after one interval.
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvInvoices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvInvoices.Click
        If lvInvoices.SelectedItems.Count = 0 Then Exit Sub
        tsBtnDeleteInvoice.Enabled = True
        tsPrintInvoice.Enabled = True
        Dim lvi As ListViewItem
        lvi = lvInvoices.SelectedItems(0)
        ' Cell 7 is the paid amount. A value above zero later blocks deletion and makes printing
        ' ask for confirmation.
        _amountpaid = CDec(lvi.SubItems(7).Text)
        ' Cell 12 holds the invoice id that delete and print act on.
        _invoiceid = CInt(lvi.SubItems(12).Text)
        _client = lvi.SubItems(2).Text
        _clientid = CInt(lvi.SubItems(10).Text)
        _ohseid = CInt(lvi.SubItems(11).Text)
        _housebilloflading = lvi.SubItems(4).Text
        ' _invoice takes the booking number from cell 1, and _housebilloflading takes the bill of
        ' lading from cell 4.
        _invoice = lvi.SubItems(1).Text
        _invdate = CDate(lvi.SubItems(5).Text)
        _amountdue = CDec(lvi.SubItems(8).Text)
        lvi = Nothing
    End Sub
    ''' <summary>
    ''' Runs once per list fill, because the handler stops the timer after clearing the label.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblresults.Text = ""
        worker.Stop()
    End Sub
    Private Sub UIInvoiceList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The first load queries the date pickers' starting values, using date parts only.
        _ar = cat.selectFreightInvoiceList(dtpFrom.Value.Date, dtpTo.Value.Date)
        fill_Listview1()
    End Sub
    ''' <summary>
    ''' Copies the same cells as the click handler, but leaves _amountdue unchanged. Any error, such
    ''' as no row being selected while the selection is cleared, is swallowed.
    ''' </summary>
    Private Sub lvInvoices_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvInvoices.SelectedIndexChanged
        Try
            Dim lvi As ListViewItem
            lvi = lvInvoices.SelectedItems(0)
            _amountpaid = CDec(lvi.SubItems(7).Text)
            _invoiceid = CInt(lvi.SubItems(12).Text)
            _client = lvi.SubItems(2).Text
            _clientid = CInt(lvi.SubItems(10).Text)
            _ohseid = CInt(lvi.SubItems(11).Text)
            _housebilloflading = lvi.SubItems(4).Text
            _invoice = lvi.SubItems(1).Text
            _invdate = CDate(lvi.SubItems(5).Text)
            lvi = Nothing
        Catch ex As Exception

        End Try

    End Sub
    Private Sub PrintDetailedInvoiceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintDetailedInvoiceToolStripMenuItem.Click
        Try
            ' Reuses the print button's handler, so the paid-amount check applies here too.
            tsPrintInvoice.PerformClick()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Shows the form as an MDI child of MainForm1. If the active child has the same Name, that
    ''' child is closed first, so only one such form stays open. When there is no active child,
    ''' reading .Name throws a NullReferenceException, and the catch shows the form anyway.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            Dim activeForm As String = MainForm1.ActiveMdiChild.Name
            If activeForm = formname.Name Then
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
    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Only the date parts are compared, so the same day with different times is accepted.
        If (dtpFrom.Value.Date > dtpTo.Value.Date) = True Then
            MsgBox("Search from minimum date to maximum date", MsgBoxStyle.Information, "Search")
            Exit Sub
        End If
        _ar = cat.selectFreightInvoiceList(dtpFrom.Value.Date, dtpTo.Value.Date)
        fill_Listview1()
        ' The fill clears the list, so no row is selected: delete stays off until a row is
        ' clicked again.
        tsBtnDeleteInvoice.Enabled = False
    End Sub
    Private Sub tsAddBill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsAddBill.Click
        frmFreightInvoice.ShowDialog()
    End Sub
    Private Sub tsBtnDeleteInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsBtnDeleteInvoice.Click
        ' Under Mono, PerformClick (the Delete key's path) raises Click even while the button is
        ' disabled, so the handler follows the button's enable rule itself: a row clicked since
        ' the last refresh.
        If Not tsBtnDeleteInvoice.Enabled Then Exit Sub
        ' An invoice with any amount paid cannot be deleted.
        If _amountpaid > 0 Then
            MsgBox("Part Payment Made, cannot delete invoice", MsgBoxStyle.Information, "Cannot Delete")
            Exit Sub
        End If
        Try
            If MessageBox.Show("Do you want to delete this invoice?", "Delete!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' Only the id matters for the delete, so every other constructor argument is left
                ' empty.
                Dim Invoice As New freightinvoice(_invoiceid, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, Nothing, 0D, 0D)
                Invoice.deletefreightinvoice()
                ' Reloads the list through the refresh handler, which also turns delete off again.
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub lvInvoices_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvInvoices.KeyUp
        ' The Delete key goes through PerformClick, so the enabled check and the paid check in the
        ' delete handler still apply.
        If e.KeyCode = Keys.Delete Then
            tsBtnDeleteInvoice.PerformClick()
        End If
        ' Arrow keys move the selection without a click, so the click handler is run to refresh
        ' the stored fields.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvInvoices_Click(sender, e)
        End If
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        tsBtnDeleteInvoice.PerformClick()
    End Sub
    Private Sub tsPayBill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsReceivePayment.Click
        frmAcceptFreight.ShowDialog()
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        ' Each preset sets both pickers and then reloads through the refresh button. A text that
        ' matches no preset changes nothing.
        If cboDate.Text = "Today" Then
            dtpFrom.Value = Now.Date
            dtpTo.Value = Now.Date
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim firstday As Integer = 1
            ' DaysInMonth gives the last day of the month, so in April the range runs from the 1st
            ' to the 30th.
            Dim totaldays As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim minDate, maxDate As Date
            minDate = New System.DateTime(Now.Year, Now.Month, 1)
            maxDate = New System.DateTime(Now.Year, Now.Month, totaldays)
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            Dim firstday As Integer = 1
            Dim totaldays As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim minDate, maxDate As Date
            minDate = New System.DateTime(Now.Year, Now.Month, 1)
            maxDate = System.DateTime.Today
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim span As New TimeSpan(1)
            Dim dt As Date = Now.Date.Subtract(span)
            dtpFrom.Value = dt
            dtpTo.Value = dt
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            Dim firstday As Integer = 1
            Dim prevMonth As Integer = Now.Month
            prevMonth -= 1
            Dim totaldays As Integer
            Dim minDate, maxDate As Date
            ' In January, prevMonth becomes 0, so the range switches to 1 to 31 December of the
            ' previous year.
            If prevMonth = 0 Then
                prevMonth = 12
                minDate = New System.DateTime(Now.Year - 1, prevMonth, 1)
                totaldays = System.DateTime.DaysInMonth(Now.Year - 1, prevMonth)
                maxDate = New System.DateTime(Now.Year - 1, prevMonth, totaldays)
            Else
                minDate = New System.DateTime(Now.Year, prevMonth, 1)
                totaldays = System.DateTime.DaysInMonth(Now.Year, prevMonth)
                maxDate = New System.DateTime(Now.Year, prevMonth, totaldays)
            End If
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            Dim minDate, maxDate As Date
            minDate = New System.DateTime(Now.Year, 1, 1)
            maxDate = New System.DateTime(Now.Year, 12, 31)
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim minDate, maxDate As Date
            minDate = New System.DateTime(Now.Year - 1, 1, 1)
            maxDate = New System.DateTime(Now.Year - 1, 12, 31)
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim minDate, maxDate As Date
            minDate = New System.DateTime(Now.Year, 1, 1)
            maxDate = System.DateTime.Today
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim minDate, maxDate As Date
            minDate = New System.DateTime(Now.Year - 1, 1, 1)
            ' The range runs to today's date one year back. On 29 February, AddYears gives 28
            ' February.
            maxDate = System.DateTime.Today.AddYears(-1)
            dtpFrom.Value = minDate
            dtpTo.Value = maxDate
            btnRefresh.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Keeps From no later than To by moving To forward. This compares the full values, including
    ''' time.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            If (dtpTo.Value < dtpFrom.Value) Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps From no later than To by pulling From back to the new To.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If (dtpTo.Value < dtpFrom.Value) Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrintInvoice.Click
        ' When part of the invoice is paid, the user is asked before the invoice form opens for
        ' the stored _invoiceid. Answering No does nothing.
        If _amountpaid > 0 Then
            If MsgBox("Invoice already sent. Do you want to send an invoice indicating the amount paid?", MsgBoxStyle.YesNo, "Invoice sent") = MsgBoxResult.Yes Then
                Try
                    Dim invoiceForm As New UIFreightInvoice(_invoiceid)
                    showForm(invoiceForm)
                Catch ex As Exception

                End Try
            Else
                Exit Sub
            End If
        Else
            Try
                Dim invoiceForm As New UIFreightInvoice(_invoiceid)
                showForm(invoiceForm)
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub btnSearchDocNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchDocNo.Click

        ' The search text is passed as the sixth argument of the OceanMaster inside a new norrarix
        ' placed on cat. selectFreightInvoiceDocNo then runs against cat as set here.
        cat.norrarix = New norrarix(0, Nothing, "", New OceanMaster(0, Date.MinValue, "", 0, "", txtSearch.Text, Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)

        _ar = cat.selectFreightInvoiceDocNo()
        fill_Listview1()
        ' As after a refresh, delete stays off until a row of the new list is clicked.
        tsBtnDeleteInvoice.Enabled = False
    End Sub
End Class
