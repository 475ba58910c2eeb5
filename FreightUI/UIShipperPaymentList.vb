' Windows form that lists shipper payments made between two picked dates and lets the user open a
' receipt for the selected one. Each reload goes through fill_Listview1, which fetches the
' payments for the From and To pickers and builds one row per payment. The load event, the Refresh
' button and each date preset in the combo box all reload through it. Selecting a row stores that
' row's payment id, shipping agent id, amount due, agent name and invoice id in the form's fields.
' The receipt buttons read those stored values, so a row must be selected first.
Imports LansaVex
Public Class UIShipperPaymentList
    Private Sub fill_Listview1(ByVal fromdate As Date, ByVal todate As Date)
        Dim count As Integer = 0
        ' This instance is built from empty arguments and is used only to call selectPaymentList.
        Dim paymentmade As New shipperpaymentmade(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "")
        lvPaymentList.Items.Clear()
        Dim pyslst As ArrayList = paymentmade.selectPaymentList(fromdate, todate)
        ' A null or empty result clears the list and shows "0 Records Found".
        If pyslst Is Nothing OrElse pyslst.Count = 0 Then
            tsLblNumber.Text = count & " Records Found"
            Exit Sub
        Else
            For Each py As shipperpaymentmade In pyslst
                ' The invoice number is the item text (index 0), so the subitem indices used on
                ' selection run 1 to 13 in the order added below: 9 is the amount due, 11 the
                ' payment id, 12 the shipping agent id and 13 the invoice id.
                Dim item As ListViewItem = New ListViewItem(py.invoice.invoicenumber)
                With item.SubItems
                    .Add(py.invoice.oceanmaster.billoflading)
                    .Add(py.invoice.shipper.shippingagentid)
                    .Add(py.invoice.shipper.name)
                    .Add(py.paymentmode)
                    .Add(py.invoice.invoiceamount)
                    .Add(py.datepaid)
                    .Add(py.amountpaid)
                    .Add(py.invoice.totalamountpaid)
                    .Add(py.invoice.amoundue)
                    .Add(py.invoice.oceanmaster.billoflading)
                    .Add(py.shipperpaymentid)
                    .Add(py.invoice.shipper.shippingagentid)
                    .Add(py.invoice.shipperinvoiceid)
                End With
                ' Tag keeps the whole payment object, although selection reads its values back
                ' from the subitem text.
                item.Tag = py
                lvPaymentList.Items.Add(item)
                count = count + 1
            Next
        End If
        ' Exactly one row gets the singular label; zero or several get "Records".
        If count = 1 Then
            tsLblNumber.Text = 1 & " Record Found"
        Else
            tsLblNumber.Text = count & " Records Found"
        End If
    End Sub
    ''' <summary>
    ''' These fields hold values from the last selected row and feed the receipt and edit handlers.
    ''' </summary>
    Dim _shippingagentid As Integer
    Dim _balance As Decimal
    Dim _shippingagentname As String
    Dim invid As Integer
    ''' <summary>
    ''' Wired to both SelectedIndexChanged and Click. SelectedItems(0) throws when nothing is
    ''' selected, and the empty catch then leaves the fields as they were. Text that does not
    ''' convert to a number throws the same way. The assignments run in order, so fields set before
    ''' the failing one keep their new values.
    ''' </summary>
    Private Sub lvpaymentlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPaymentList.SelectedIndexChanged, lvPaymentList.Click
        Try
            With lvPaymentList.SelectedItems(0)
                lblPaymentId.Text = .SubItems.Item(11).Text
                _shippingagentid = .SubItems.Item(12).Text
                _balance = .SubItems.Item(9).Text
                _shippingagentname = .SubItems.Item(3).Text
                invid = .SubItems.Item(13).Text
            End With
            ' The receipt button is enabled only after a row has been read without error.
            tsReceipt.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    Private Sub UIPaymentList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)

    End Sub

    Private Sub txtSearch_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyUp
        Try
            ' Finds the first row whose text or a subitem starts with the typed text
            ' (case-insensitive), searching from the top. When nothing matches, item is Nothing
            ' and the exception is swallowed.
            Dim item As ListViewItem = lvPaymentList.FindItemWithText(txtSearch.Text, True, 0)
            item.Selected = True
            lvPaymentList.EnsureVisible(item.Index)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrintReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintReceiptToolStripMenuItem.Click
        ' Unlike tsReceipt_Click, this opens the receipt as a free window rather than a maximized
        ' MDI child.
        Dim receipt As New UIShipperReceipt(lblPaymentId.Text, invid)

        receipt.Show()
    End Sub

    Private Sub tsEditPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' _balance is the amount due of the selected row.
        If _balance > 0 Then

        Else
            MsgBox("shippingagent balance is zero", , "No Balance")
        End If
    End Sub

    Private Sub tsAcceptPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks Refresh, so the list reloads with the new
    ''' range.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted

        Try

            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day As Integer = 1
                Dim DaysInDate As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim firstDay As DateTime = New DateTime(Now.Year, Now.Month, 1)
                Dim lastDay As DateTime = New DateTime(Now.Year, Now.Month, DaysInDate)

                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim day As Integer = 1
                Dim DaysInDate As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
                Dim firstDay As DateTime = New DateTime(Now.Year, Now.Month, 1)
                Dim lastDay As DateTime = System.DateTime.Today
                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim yesterday As New TimeSpan(1)
                ' Subtracting the span from today's midnight gives a moment on the previous day,
                ' and the reload keeps only its date part.
                Dim dateBefore As DateTime = Now.Date.Subtract(yesterday)
                dtpFrom.Value = dateBefore
                dtpTo.Value = dateBefore
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim day As Integer = 1
                Dim month As Integer
                Dim year As Integer
                ' In January this gives 0, which rolls over to December of the year before.
                month = Now.Month - 1
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                Dim firstDay As DateTime = New DateTime(year, month, 1)
                Dim DaysInDate As Integer = DateTime.DaysInMonth(year, month)
                Dim lastDay As DateTime = New DateTime(year, month, DaysInDate)


                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then

                Dim firstDay As DateTime = New DateTime(Now.Year, 1, 1)
                Dim lastDay As DateTime = New DateTime(Now.Year, 12, 31)


                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then

                Dim firstDay As DateTime = New DateTime(Now.Year - 1, 1, 1)
                Dim lastDay As DateTime = New DateTime(Now.Year - 1, 12, 31)


                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then

                Dim firstDay As DateTime = New DateTime(Now.Year, 1, 1)
                Dim lastDay As DateTime = System.DateTime.Today


                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then

                Dim firstDay As DateTime = New DateTime(Now.Year - 1, 1, 1)
                ' The range ends on today's month and day one year back. AddYears maps a leap day
                ' to the 28th of February.
                Dim lastDay As DateTime = System.DateTime.Today.AddYears(-1)


                dtpFrom.Value = firstDay
                dtpTo.Value = lastDay
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBox1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Try
            Dim item As ListViewItem = lvPaymentList.FindItemWithText(TextBox1.Text, True, 0)
            item.Selected = True
            lvPaymentList.EnsureVisible(item.Index)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Navigation keys are ignored so that moving through the rows does not re-run the search and
    ''' jump the selection back to the match.
    ''' </summary>
    Private Sub lvPaymentList_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvPaymentList.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End
                Exit Sub
        End Select
        Try
            ' Searches with TextBox1's text, not txtSearch's.
            Dim item As ListViewItem = lvPaymentList.FindItemWithText(TextBox1.Text, True, 0)
            item.Selected = True
            lvPaymentList.EnsureVisible(item.Index)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Keeps From on or before To by pulling To forward to the new From.
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpTo.Value = Me.dtpFrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                ' Mirror of the rule above: a To earlier than From pulls From back to it.
                Me.dtpFrom.Value = Me.dtpTo.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tsReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReceipt.Click
        ' The receipt uses the values stored by the last successful row selection.
        Dim receipt As New UIShipperReceipt(lblPaymentId.Text, invid)
        receipt.MdiParent = MainForm1
        receipt.WindowState = FormWindowState.Maximized
        receipt.Show()
    End Sub

    Private Sub tsAcceptPayment_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAcceptPayment.Click
        ' Shown modally, so this form waits until that dialog closes.
        AcceptShiperPayment.ShowDialog()
    End Sub
End Class
