' Lists UK admin fee invoices for a date range and lets users print, take payment for and delete
' them. Fill_List_Currency loads the rows for the dates in dtpFrom and dtpTo. The preset combo
' only sets those two dates and then goes through btnRefresh, which refills the list and turns
' Delete off. Clicking a row, or moving to it with the arrow keys, copies some of its columns into
' the class fields. The toolbar handlers act on those fields, not on the list, so a row has to be
' clicked before they act on it.
Imports LansaVex
Public Class UIInvoiceUKAdminFeeList
    ''' <summary>
    ''' Set by lvInvoices_Click. A failed click leaves the previous row's values in place and
    ''' turns Delete off, so delete cannot run against an earlier selection.
    ''' </summary>
    Dim _invoiceid As Integer = 0, _billoflading As String = "", _housebilloflading As String = "", _client As String = "",
        _clientid As Integer = 0, _ohseid As Integer = 0, _amountpaid As Decimal = 0, _invdate As Date, _invoice As String,
        _amountdue As Decimal = 0
    Dim curID As Integer
    Dim curRate As Decimal
    ''' <summary>
    ''' Replaces an open MDI child that has the same Name with the new form; otherwise just shows it
    ''' inside MainForm1. With no active child, ActiveMdiChild is Nothing and the Name check throws
    ''' a NullReferenceException, which the catch treats as the normal show path. Any other
    ''' exception is swallowed, and the form is not shown. ResumeLayout sits in Finally so every
    ''' SuspendLayout is matched.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        SuspendLayout()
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
            ResumeLayout()
        End Try
    End Sub
    Private Sub UIInvoiceListCurrency_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call Fill_List_Currency()
    End Sub
    Private Sub Fill_List_Currency()
        ' This instance only serves to call the list query, and it is then reused as the loop
        ' variable.
        Dim tempInvoice As New freightinvoice(0, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, Nothing, 0, 0)
        Dim tempPopList As ArrayList
        Dim tempinv As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)

        lvInvoices.Items.Clear()
        ' If a row throws partway through, the rows already added stay in the list and
        ' worker.Start is skipped.
        Try
            ' Taking .Date drops the pickers' time of day, so both ends are passed as midnight of
            ' the chosen day.
            tempPopList = tempInvoice.selectUKAdminInvoiceList(dtpFrom.Value.Date, dtpTo.Value.Date)
            ' An empty result leaves the list cleared and does not start worker.
            If tempPopList.Count = 0 Then Exit Sub

            For Each tempInvoice In tempPopList
                ' Column order is 0 symbol, 1 type, 2 number, 3 client, 4 notes, 5 date, 6 amount,
                ' 7 paid, 8 due, 9 user, 10 status, 11 client id, 12 invoice id. lvInvoices_Click
                ' reads columns 2, 3, 5, 7, 11 and 12 by index, so reordering these Adds breaks
                ' it.
                Dim lvItem As New ListViewItem(tempInvoice.Freight.myfreightcurrency.currencysymbol)

                lvItem.SubItems.Add(tempInvoice.invoicetype)
                lvItem.SubItems.Add(tempInvoice.invoicenumber)
                lvItem.SubItems.Add(tempInvoice.client.name)
                lvItem.SubItems.Add(tempInvoice.notes)
                ' The date and the amounts are stored as text in the current culture, and
                ' lvInvoices_Click converts them back from that text.
                lvItem.SubItems.Add(tempInvoice.invoicedate)
                lvItem.SubItems.Add(tempInvoice.Amount)
                lvItem.SubItems.Add(tempInvoice.totalamountpaid)
                lvItem.SubItems.Add(tempInvoice.amoundue)
                lvItem.SubItems.Add(tempInvoice.user.UserName)
                lvItem.SubItems.Add(tempInvoice.invoicestatus)
                lvItem.SubItems.Add(tempInvoice.client.clientid)
                lvItem.SubItems.Add(tempInvoice.freightinvoiceid)
                lvItem.Tag = tempInvoice

                lvInvoices.Items.Add(lvItem)
            Next
            worker.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsPrintInvoice_Click(sender As System.Object, e As System.EventArgs) Handles tsPrintInvoice.Click
        Try
            ' This uses the paid amount of the last clicked row. Before any click it is still 0,
            ' so the form opens.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", vbInformation, "Invoice sent")
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            ' A new instance is created on each click, and it is given none of the selected row's
            ' fields.
            Dim uf As New UIFreightUKAdminInvoice
            uf.Show()
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvInvoices_Click(sender As Object, e As System.EventArgs) Handles lvInvoices.Click
        Try
            ' Delete is allowed only for these four groups. Print, on the next line, is enabled
            ' for everyone.
            If UserGroup = "Accounting" Or UserGroup = "Accounts" Or UserGroup = "Boss" Or UserGroup = "Accounts-Limited-Freight" Then
                tsBtnDeleteInvoice.Enabled = True
            Else
                tsBtnDeleteInvoice.Enabled = False
            End If
            tsPrintInvoice.Enabled = True
            ' Throws when nothing is selected. The catch then turns Delete off, as a refresh does,
            ' since the fields still hold the last selection.
            Dim lvItem As ListViewItem = lvInvoices.SelectedItems(0)
            ' The fields are set in this order. If a later conversion fails, for example column 12
            ' not being a number, the fields set before it already hold the new row while the rest
            ' keep the old one.
            _amountpaid = lvItem.SubItems(7).Text
            _invoiceid = lvItem.SubItems(12).Text
            _client = lvItem.SubItems(3).Text
            _clientid = lvItem.SubItems(11).Text
            _invoice = lvItem.SubItems(2).Text
            _invdate = lvItem.SubItems(5).Text

            lvItem = Nothing
        Catch ex As Exception
            tsBtnDeleteInvoice.Enabled = False
        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim tempMonth As Integer, tempYear As Integer
            Dim tempDate As Integer, tempMonthDays As Integer, lastdate, firstdate As Date
            Dim tempSpan As TimeSpan

            ' The presets are matched on the exact display text, and a text that matches no branch
            ' changes nothing.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                tempMonth = 1
                tempMonthDays = Date.DaysInMonth(Now.Year, Now.Month)
                firstdate = New Date(Now.Year, Now.Month, tempMonth)
                lastdate = New Date(Now.Year, Now.Month, tempMonthDays)

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                tempMonth = 1
                tempMonthDays = Date.DaysInMonth(Now.Year, Now.Month)
                firstdate = New Date(Now.Year, Now.Month, tempMonth)
                lastdate = System.DateTime.Today

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' A TimeSpan built from 1 is one tick, so this gives the last instant of the
                ' previous day. The .Date in the fill and the refresh check then treat it as
                ' yesterday.
                tempSpan = New TimeSpan(1)
                firstdate = Now.Date.Subtract(tempSpan)
                lastdate = firstdate

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                tempMonth = 1
                ' In January the month becomes 0, so it wraps to 12 and the year drops by one,
                ' giving the whole of the previous December.
                tempDate = Now.Month - 1
                If tempDate = 0 Then
                    tempDate = 12
                    tempYear = Now.Year - 1
                Else
                    tempYear = Now.Year
                End If
                firstdate = New Date(tempYear, tempDate, tempMonth)
                tempMonthDays = Date.DaysInMonth(tempYear, tempDate)
                lastdate = New Date(tempYear, tempDate, tempMonthDays)

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                firstdate = New Date(Now.Year, 1, 1)
                lastdate = New Date(Now.Year, 12, 31)

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                firstdate = New Date(Now.Year - 1, 1, 1)
                lastdate = New Date(Now.Year - 1, 12, 31)

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                firstdate = New Date(Now.Year, 1, 1)
                lastdate = System.DateTime.Today

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                firstdate = New Date(Now.Year - 1, 1, 1)
                ' This is today's month and day one year back. AddYears turns 29 February into 28
                ' February.
                lastdate = System.DateTime.Today.AddYears(-1)

                dtpFrom.Value = firstdate
                dtpTo.Value = lastdate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpFrom_CloseUp(sender As Object, e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' When the From calendar closes on a date after To, To is moved up to match.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If


        Catch ex As Exception

        End Try
    End Sub
    Private Sub dtpTo_CloseUp(sender As Object, e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            ' When the To calendar closes on a date before From, From is moved down to match.
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvInvoices_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvInvoices.KeyUp
        Try
            If e.KeyCode = Keys.Delete Then
                ' Goes through the button's click handler, so the same group and payment checks
                ' apply to the Delete key.
                tsBtnDeleteInvoice.PerformClick()
            End If
            ' Arrow keys change the selection without raising Click, so the click handler is run
            ' here to reload the fields. KeyUp comes after the selection has moved.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvInvoices_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As System.EventArgs) Handles btnRefresh.Click
        Try
            ' Only the dates are compared, so the same day with different times passes.
            If dtpFrom.Value.Date > dtpTo.Value.Date Then
                MsgBox("Search from minimum date to maximum date", vbInformation, "Search")
                Exit Sub
            End If
            Call Fill_List_Currency()
            ' The fill clears the list, so no row is selected: delete stays off until a row is
            ' clicked again.
            tsBtnDeleteInvoice.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsInvoicePayments_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Payments can only be viewed once the clicked row shows a paid amount above zero.
            If _amountpaid <= 0 Then
                MsgBox("No payment made", vbInformation, "Invoice")
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim uf As New UIInvoicePaymentCurrency(_invoiceid, _clientid, _ohseid)
            uf.Show()
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsReceivePayment_Click(sender As System.Object, e As System.EventArgs) Handles tsReceivePayment.Click
        ' Opens the default instance as a modal dialog, so this form waits until it is closed.
        frmAcceptUKFreightFees.ShowDialog()
    End Sub
    Private Sub tsAddBill_Click(sender As Object, e As System.EventArgs) Handles tsAddBill.Click
        ' Uses the VB default instance, so repeated clicks show the same form, unlike
        ' tsPrintInvoice, which creates a new one each time.
        UIFreightUKAdminInvoice.Show()
    End Sub
    Private Sub tsBtnDeleteInvoice_Click(sender As Object, e As System.EventArgs) Handles tsBtnDeleteInvoice.Click
        Try
            ' Under Mono, PerformClick (the Delete key's path) raises Click even while the button is
            ' disabled, so the handler follows the button's enable rule itself: user group, and a row
            ' clicked since the last refresh.
            If Not tsBtnDeleteInvoice.Enabled Then Exit Sub
            ' Any payment on the clicked row blocks the delete.
            If _amountpaid > 0 Then
                MsgBox("Part Payment Made, cannot delete invoice", vbInformation, "Cannot Delete")
                Exit Sub
            End If
            Dim pesan As String
            pesan = "Do you want to delete this invoice?"
            Try
                If Windows.Forms.MessageBox.Show(pesan, "Delete!", Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    ' Only the invoice id is filled in, and that id is all the delete call is
                    ' given.
                    Dim _del As New freightinvoice(_invoiceid, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, Nothing, 0, 0)
                    _del.deleteUKAdminFeeInvoice()
                    ' Runs only if the delete did not throw. A failure is swallowed by the inner
                    ' catch, and the list is left as it was.
                    btnRefresh.PerformClick()
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub
    Private Sub tsInvoiceNoRate_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Uses the same payment guard as tsPrintInvoice.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", vbInformation, "Invoice sent")
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim uf As New UIInvoiceCurrency1(_invoiceid, _clientid, _ohseid)
            ' Through showForm, an open UIInvoiceCurrency1 that is the active child is closed
            ' before the new one is shown.
            showForm(uf)
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub

End Class
