' Shows client payments in a list view, filtered either by a date range or by a search string, and
' runs receipt, delete and date-change actions on one payment. Clicking a row copies that
' payment's IDs, balance, client details, payment mode and transaction number into form fields.
' The action handlers read those fields, not the list's current selection, so they act on the last
' clicked row. Each date preset sets both pickers and then clicks btnRefresh, which reloads
' through fill_Listview1, as delete and date-change also do after they succeed.
Imports LansaVex

Public Class UIPaymentList
    Dim _clientid As Integer
    Dim _balance As Decimal
    Dim _clientname As String
    ''' <summary>
    ''' Replaces the whole list with the payments returned for the date range and updates the status
    ''' label. One row gives "1 Record Found" and zero gives "0 Records Found". If the query throws,
    ''' SetObjects is never reached, so the old rows stay and only a message box appears.
    ''' </summary>
    Private Sub fill_Listview1(fromdate As Date, todate As Date)
        Try
            Dim slt As Integer = 0
            Dim dtpv As ArrayList
            ' This instance exists only so that selectPaymentList can be called on it.
            Dim pv As New clientpaymentmade(0, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, 0D, "", "", 0D, "", Nothing, "", Nothing, Nothing, "")
            dtpv = pv.selectPaymentList(fromdate, todate)
            lvInvoiceList.SetObjects(dtpv)
            slt = lvInvoiceList.GetItemCount
            If slt = 1 Then
                tsLblNumber.Text = 1 & " Record Found"
            Else
                tsLblNumber.Text = slt & " Records Found"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Works like fill_Listview1 but queries by the search text and ignores both date pickers.
    ''' </summary>
    Private Sub fill_ListviewSearch(srh As String)
        Try
            Dim slt As Integer = 0
            Dim dtpv As ArrayList
            Dim pv As New clientpaymentmade(0, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, 0D, "", "", 0D, "", Nothing, "", Nothing, Nothing, "")
            dtpv = pv.selectPaymentBySearch(srh)
            lvInvoiceList.SetObjects(dtpv)
            slt = lvInvoiceList.GetItemCount
            If slt = 1 Then
                tsLblNumber.Text = 1 & " Record Found"
            Else
                tsLblNumber.Text = slt & " Records Found"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly, "Error")
        End Try
    End Sub
    Private Sub UIPaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The warehouse receipt button is shown only in these two warehouse modes; otherwise it
        ' keeps its designer visibility.
        If WarehouseUse = "WarehouseExclusive" Or WarehouseUse = "WarehouseClearing" Then
            tsWarehouseReceipt.Visible = True
        End If
        ' Passing .Date drops the time part the pickers may carry.
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)

    End Sub


    ''' <summary>
    ''' Jumps to the first row, from index 0, whose text or subitem text begins with the typed text.
    ''' When nothing matches, item is Nothing and the resulting exception is swallowed. Selecting a
    ''' row this way does not fill payID and the other fields, because only a click does that.
    ''' </summary>
    Private Sub txtSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyUp
        Try
            Dim item As ListViewItem = lvInvoiceList.FindItemWithText(txtSearch.Text, True, 0)
            item.Selected = True
            lvInvoiceList.EnsureVisible(item.Index)


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Set in GetLvInvoiceObjects and read by the receipt, delete and date-change handlers. They
    ''' stay 0 until a row is clicked.
    ''' </summary>
    Dim payID, invid As Integer


    ''' <summary>
    ''' Handles both the menu item and the toolbar button. Only this receipt form also receives the
    ''' transaction number.
    ''' </summary>
    Private Sub PrintReceiptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintReceiptToolStripMenuItem.Click, tsReceipt.Click
        Dim obj As New UIReceipt(payID, invid, payTransNo)
        obj.MdiParent = MainForm1
        obj.WindowState = FormWindowState.Maximized
        obj.Show()

    End Sub

    ''' <summary>
    ''' Only the zero-or-negative balance case does anything here, and that is to show a message.
    ''' </summary>
    Private Sub tsEditPayment_Click(sender As Object, e As EventArgs)

        If _balance > 0 Then

        Else

            MsgBox("Client balance is zero", vbOKOnly, "No Balance")
        End If
    End Sub

    Private Sub tsAcceptPayment_Click(sender As Object, e As EventArgs) Handles tsAcceptPayment.Click
        ' The dialog is modal, and the list is not reloaded after it closes.
        AcceptPaymentMulti.ShowDialog()

    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires on user choices only, so setting the pickers here does not
    ''' re-enter this handler. Unknown combo text changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then

                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim i As Integer = 1
                ' DaysInMonth gives the last day of the month, e.g. 29 for February in a leap
                ' year, so the range runs from the 1st to the 29th.
                Dim db As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim dfrom As New Date(Now.Year, Now.Month, 1)
                Dim dto As New Date(Now.Year, Now.Month, db)

                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                Dim i As Integer = 1
                Dim db As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim dfrom As New Date(Now.Year, Now.Month, 1)
                Dim dto As Date = Date.Today
                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so the result is 23:59:59.9999999 on the previous day.
                ' The loader's .Date turns that back into yesterday's date.
                Dim ts As New TimeSpan(1)
                Dim ddate As Date = Now.Date.Subtract(ts)
                dtpFrom.Value = ddate
                dtpTo.Value = ddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim i As Integer = 1
                ' In January m becomes 0, so the range wraps to 1 to 31 December of the previous
                ' year.
                Dim m As Integer = Now.Month - 1
                Dim y As Integer
                If m = 0 Then
                    m = 12
                    y = Now.Year - 1

                Else
                    y = Now.Year
                End If

                Dim dfrom As New Date(y, m, 1)
                Dim db As Integer = DateTime.DaysInMonth(y, m)
                Dim dto As New Date(y, m, db)
                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim dfrom As New Date(Now.Year, 1, 1)
                Dim dto As New Date(Now.Year, 12, 31)
                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim dfrom As New Date(Now.Year - 1, 1, 1)
                Dim dto As New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim dfrom As New Date(Now.Year, 1, 1)
                Dim dto As Date = Date.Today
                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim dfrom As New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February gives 28 February of the previous year.
                Dim dto As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = dfrom
                dtpTo.Value = dto
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the range ordered: if From has moved past To, To is pulled up to match. CloseUp fires
    ''' only when the calendar drop-down closes, so typed edits skip this check.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then

                dtpTo.Value = dtpFrom.Value
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of dtpFrom_CloseUp: if To has moved before From, From is pulled back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try

            If dtpTo.Value < dtpFrom.Value Then

                dtpFrom.Value = dtpTo.Value


            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsReceiptLX300_Click(sender As Object, e As EventArgs) Handles tsReceiptLX300.Click
        ' This receipt form gets only the payment and invoice IDs.
        Dim obj As New UIReceiptLX300(payID, invid)

        obj.MdiParent = MainForm1
        obj.WindowState = FormWindowState.Maximized
        obj.Show()
    End Sub

    Private Sub tsDeletePayment_Click(sender As Object, e As EventArgs) Handles tsDeletePayment.Click
        Dim del As MsgBoxResult
        del = MsgBox("Are you sure you want to delete this payment receipt?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If del = MsgBoxResult.Yes Then
            ' Only the payment ID is set before deleting. The result of deleteclientpayment is not
            ' checked, and the list reloads with the current range.
            Dim obj As New clientpaymentmade(payID, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, 0D, "", "", 0D, "", Nothing, "", Nothing, Nothing, "")
            obj.deleteclientpayment()
            fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
        Else

            Exit Sub
        End If
    End Sub

    Private Sub tsEditPaymentDate_Click(sender As Object, e As EventArgs) Handles tsEditPaymentDate.Click
        ' The panel is hidden again only after a successful date change.
        pnlDate.Visible = True
    End Sub

    Private Sub btnChangeDate_Click(sender As Object, e As EventArgs) Handles btnChangeDate.Click
        Try
            Dim newpay As New clientpaymentmade(payID, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, 0D, "", "", 0D, "", Nothing, "", Nothing, Nothing, "")
            ' Only the ID and the new date are set before saving. On failure the panel stays open
            ' for another attempt.
            newpay.datepaid = dtpNewDate.Value
            If Not newpay.editclientpaymentDate() Then
                MsgBox("The payment date was not changed", vbOKOnly, "Error")
                Exit Sub
            End If
            pnlDate.Visible = False
            ' Moving both pickers to the new date makes the re-dated payment appear after the
            ' refresh.
            dtpFrom.Value = dtpNewDate.Value
            dtpTo.Value = dtpNewDate.Value
            btnRefresh.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly, "Error")
        End Try
    End Sub

    Private Sub tsWarehouseReceipt_Click(sender As Object, e As EventArgs) Handles tsWarehouseReceipt.Click

        Dim obj As New UIWarehouseClientPaymentReceipt(payID, invid)
        obj.MdiParent = MainForm1
        obj.WindowState = FormWindowState.Maximized
        obj.Show()
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Searching ignores the date range, and the next Refresh returns to date filtering.
        fill_ListviewSearch(txtSearch.Text)
    End Sub
    ''' <summary>
    ''' The 10 ms await gives control back to the UI message loop before SelectedObjects is read. If
    ''' several rows are selected, the last one's values win. If none is selected, the fields and
    ''' buttons are left unchanged. The returned "OK" is constant and unused.
    ''' </summary>
    Private Async Function GetLvInvoiceObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        For Each obj As clientpaymentmade In lvInvoiceList.SelectedObjects
            With obj
                payID = .clientpaymentid
                _clientid = .Client.clientid
                _balance = .balance
                _clientname = .Client.name
                invid = .invoice.clientinvoiceid
                paymode = .paymentmode
                payTransNo = .invoice.PaymentTransactionNo
            End With

            tsReceipt.Enabled = True
            ' Withholding Tax payments cannot be deleted from here, so the delete button is
            ' disabled for them.
            If paymode = "Withholding Tax" Then

                tsDeletePayment.Enabled = False
            Else
                tsDeletePayment.Enabled = True
            End If
            tsWarehouseReceipt.Enabled = True

        Next
        Return "OK"
    End Function
    ''' <summary>
    ''' Filled per click in GetLvInvoiceObjects. payTransNo is passed only to UIReceipt.
    ''' </summary>
    Dim paymode As String
    Dim payTransNo As Integer

    Private Async Sub lvInvoiceList_Click(sender As Object, e As EventArgs) Handles lvInvoiceList.Click
        Await GetLvInvoiceObjects()
    End Sub
End Class
