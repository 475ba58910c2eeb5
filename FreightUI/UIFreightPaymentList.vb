' Shows freight payments whose dates fall in the range picked on the two date pickers, and lets
' the user open a receipt for a payment or delete one. Loading the form, the refresh button and
' each date preset all end in fill_Listview1, which reads both pickers' dates. The paymentID field
' links the list to its actions: it is reset on every load, set by clicking a row, and read again
' from the selected row's sub-item 10 before a receipt is opened or a payment is deleted.
Imports LansaVex

Public Class UIFreightPaymentList

    Private Sub UIFreightPaymentList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub
    ''' <summary>
    ''' Set by clicking a row, and read again from the selected row when printing or deleting; each
    ''' list load resets it to 0.
    ''' </summary>
    Dim paymentID As Integer
    ''' <summary>
    ''' Clears the list, zeroes paymentID and disables the receipt button before querying, so an ID
    ''' from the earlier list can't be acted on. The freightpayment built from zeros and Nothing is
    ''' only used to call selectPaymentList.
    ''' </summary>
    Private Sub fill_Listview1(ByVal fromdate As Date, ByVal todate As Date)
        Dim count As Integer
        Try
            count = 0
            Dim payment As New freightpayment(0, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, Nothing, "")
            lvPaymentList.Items.Clear()
            paymentID = 0
            tsReceipt.Enabled = False
            Dim c As ArrayList = payment.selectPaymentList(fromdate, todate)
            ' With a null or empty result the label reads "0 Records Found" and the list stays
            ' empty.
            If c Is Nothing OrElse c.Count = 0 Then
                tsLblNumber.Text = 0 & " Records Found"
                Exit Sub
            End If
            For Each X As freightpayment In c
                Dim it As New ListViewItem(X.invoice.Freight.myfreightcurrency.currencysymbol)
                With it.SubItems
                    .Add(X.datepaid)
                    .Add(X.invoice.invoicenumber)
                    .Add(X.invoice.norrarix.oceanmaster.bookingnumber)
                    .Add(X.invoice.norrarix.billoflading)
                    .Add(X.invoice.client.name)
                    .Add(X.invoice.freightcharge)
                    .Add(X.paymentmode)
                    .Add(X.amountpaid)
                    .Add(X.invoice.amoundue)
                    ' The item text is sub-item 0, so the payment ID lands at index 10; the
                    ' receipt, click and delete handlers read SubItems(10), so adding or moving a
                    ' column above here changes what they read.
                    .Add(X.freightpaymentid)
                    .Add(X.invoice.client.clientid)
                    .Add(X.invoice.freightinvoiceid)
                End With
                it.Tag = X
                lvPaymentList.Items.Add(it)
                count += 1
            Next

            ' Only a count of exactly one gets the singular wording.
            If count = 1 Then
                tsLblNumber.Text = 1 & " Record Found"
            Else
                tsLblNumber.Text = count & " Records Found"
            End If
        Catch ex As Exception
            ' If an exception is thrown part-way through the rows, the rows already added stay in
            ' the list and the count label keeps its previous text.
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Each known preset sets both pickers and then clicks refresh to reload; any other text
    ''' changes nothing. For "Last month" in January, iMonth becomes 0, so it wraps to 12 of the
    ''' previous year, giving December 1 to 31 of that year.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim iMonth, iStart, iLastDay As Integer
            Dim dtStartDate, dtEndDate As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                iStart = 1
                iLastDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                dtStartDate = New DateTime(Now.Year, Now.Month, 1)
                dtEndDate = New DateTime(Now.Year, Now.Month, iLastDay)
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                iStart = 1
                iLastDay = DateTime.DaysInMonth(Now.Year, Now.Month)
                dtStartDate = New DateTime(Now.Year, Now.Month, 1)
                dtEndDate = System.DateTime.Today
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' A one-tick TimeSpan puts the start just before midnight on the previous day; the
                ' list load uses .Value.Date of both pickers, so the range becomes that whole day.
                Dim ts As TimeSpan = New TimeSpan(1)
                dtStartDate = Now.Date.Subtract(ts)
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtStartDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                iStart = 1
                iMonth = Now.Month - 1
                Dim iYear As Integer
                If iMonth = 0 Then
                    iMonth = 12
                    iYear = Now.Year - 1
                Else
                    iYear = Now.Year
                End If
                dtStartDate = New DateTime(iYear, iMonth, 1)
                iLastDay = DateTime.DaysInMonth(iYear, iMonth)
                dtEndDate = New DateTime(iYear, iMonth, iLastDay)
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                dtStartDate = New DateTime(Now.Year, 1, 1)
                dtEndDate = New DateTime(Now.Year, 12, 31)
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                dtStartDate = New DateTime(Now.Year - 1, 1, 1)
                dtEndDate = New DateTime(Now.Year - 1, 12, 31)
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                dtStartDate = New DateTime(Now.Year, 1, 1)
                dtEndDate = System.DateTime.Today
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                dtStartDate = New DateTime(Now.Year - 1, 1, 1)
                ' The end date is today's month and day one year back; from February 29 AddYears
                ' gives February 28.
                dtEndDate = System.DateTime.Today.AddYears(-1)
                dtpFrom.Value = dtStartDate
                dtpTo.Value = dtEndDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps From no later than To by moving To forward; the list is not reloaded until refresh.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        'check that fromdate is less than to date otherwise fromdate=todate
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same rule from the other side: moving To before From pulls From back to match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            'check that from date is less than to date otherwise todate=fromdate
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReceipt.Click
        ' With no row selected, the last clicked ID is used, which is 0 right after a reload; the
        ' sub-item text is converted to Integer implicitly.
        If lvPaymentList.SelectedItems.Count > 0 Then paymentID = lvPaymentList.SelectedItems(0).SubItems(10).Text
        Dim f As UIFreightReceipt = New UIFreightReceipt(paymentID)
        f.Show()
    End Sub

    Private Sub lvpaymentlist_click(ByVal sender As Object, ByVal e As EventArgs) Handles lvPaymentList.Click
        Try
            ' A click with nothing selected throws here; the empty Catch ignores it, so paymentID
            ' and the receipt button keep their current state.
            With lvPaymentList.SelectedItems(0)
                paymentID = .SubItems(10).Text

            End With
            tsReceipt.Enabled = True
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    Private Sub tsAcceptPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAcceptPayment.Click
        ' Opened modally; the list is not reloaded afterwards, so a newly accepted payment shows
        ' only after refresh.
        frmAcceptFreight.ShowDialog()
    End Sub

    Private Sub cmnuDeletePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDeletePayment.Click

        If lvPaymentList.SelectedItems.Count > 0 Then paymentID = lvPaymentList.SelectedItems(0).SubItems(10).Text
        ' Only the ID is filled in; the other constructor arguments are placeholders for
        ' deletefreightpayment.
        Dim a As New freightpayment(paymentID, 0D, 0D, 0D, Date.MinValue, Nothing, "", Nothing, Nothing, Nothing, "")
        Dim con As Integer
        con = MsgBox("This payment will be deleted", MsgBoxStyle.OkCancel, "Delete Payment")
        If con = vbOK Then
            ' The list reloads only when deletefreightpayment returns 1; any other result gives no
            ' message.
            If a.deletefreightpayment = 1 Then
                MsgBox("Deleted")
                fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
            End If
        End If
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Try
            ' Searches item text and sub-items from index 0 for text that begins with what was
            ' typed. With no match Lvl is Nothing and the exception is swallowed. Selecting here
            ' does not set paymentID, but the receipt and delete handlers read the ID from the
            ' selected row.
            Dim Lvl As ListViewItem = lvPaymentList.FindItemWithText(TextBox1.Text, True, 0)
            Lvl.Selected = True
            lvPaymentList.EnsureVisible(Lvl.Index)

        Catch ex As Exception

        End Try
    End Sub
End Class
