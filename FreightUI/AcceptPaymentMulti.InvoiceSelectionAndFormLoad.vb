' Lets the user pick an invoice from lvInvoices and enter a payment against it, and fills the form
' on load. Clicking a row, or moving to one with the Up or Down arrow, copies that row's columns
' into labels and into shared fields (InvoiceId, HouseID, clid, _whtAmt). It then runs the
' discount, credit and currency lookups for that invoice and shows its charge lines as a tooltip.
' Typing in txtAmountPaid works out the amount still to receive from the amount already paid, the
' new amount, previous credit and discount, and sets the text and state of btnAdd. Form load sets
' CurrencyId before filling the account combos that depend on it, and the house bill of lading
' lookups set clid and HseFound.
Imports LansaVex
Imports FreightUI.ModMain
Imports FontAwesome.Sharp
Imports System.Data.SqlClient
Imports System.Deployment.Application
Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row's columns are read by position: 2 invoice amount, 3 amount due, 4 amount paid, 7
    ''' invoice id, 8 house id, 9 notes, 10 withholding tax and 12 client id, so any change to the
    ''' column order of lvInvoices must be matched here.
    ''' </summary>
    Private Sub lvInvoices_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvInvoices.Click
        If chkbxAccount.Checked = True Then
            Exit Sub
        Else
            txtAmountPaid.Enabled = False
            pnlMain.Enabled = True
            creditFlag = True
            txtAmountPaid.Text = ""
            ErrorProvider1.SetError(txtAmountPaid, "")

            ' With no row selected, SelectedItems(0) throws. The Catch then leaves the
            ' fields cleared above, disables the payment panel and skips the rest.
            Try
                Dim lv As ListViewItem = Me.lvInvoices.SelectedItems(0)
                ' Both labels start from column 3, but only lblAmountToReceive is later rewritten
                ' by the amount handlers; lblAmountdue keeps the original due, which the deposit
                ' check in txtAmountPaid_KeyUp compares against.
                lblAmountToReceive.Text = (CDec(lv.SubItems(3).Text).ToString("N"))
                lblAmountdue.Text = (CDec(lv.SubItems(3).Text).ToString("N"))
                lblAmountPaid.Text = (CDec(lv.SubItems(4).Text).ToString("N"))
                txtNotes.Text = (lv.SubItems(9).Text)
                ' InvoiceId has to be set before totalinvoicediscounts, loadInvoiceCurrency and
                ' the detail lookup below, because each of them builds a clientinvoice from it.
                InvoiceId = CInt(lv.SubItems(7).Text)
                lblInvoiceNo.Text = (lv.SubItems(7).Text)
                invid = lv.SubItems(7).Text
                HouseID = CInt(lv.SubItems(8).Text)
                lblInvoiceAmount.Text = CDec(lv.SubItems(2).Text).ToString("N")
                ' Any cell here that CDec or CInt cannot parse, such as a blank withholding
                ' amount, throws and ends in the Catch, so the rest of the setup is skipped.
                _whtAmt = CDec(lv.SubItems(10).Text)
                lblWHTAmount.Text = CStr(_whtAmt)
                clid = CInt(lv.SubItems(12).Text)
                lv = Nothing
                ' A positive withholding amount means tax is already applied, so the link offers
                ' to reverse it; zero or less offers to apply it.
                If _whtAmt > 0 Then
                    lnkWithholdingTax.Text = "Reverse Withholding Tax"
                Else
                    lnkWithholdingTax.Text = "Apply Withholding Tax"
                End If
                lnkWithholdingTax.Enabled = True
                btnAdd.Text = "&Save Payment"
                ' totalinvoicediscounts has to run first, because it fills lblInvoiceDiscount,
                ' which the visibility test further down reads with CDbl.
                totalinvoicediscounts()
                managecredit()
                If CDbl(lblAmountPaid.Text) > 0 Then
                    pnlAmountpaid.Visible = True
                Else
                    pnlAmountpaid.Visible = False
                End If
                pnlMain.Enabled = True
                pnlAmountDue.Enabled = True
                txtAmountPaid.Enabled = False
                ' This repeats the rule in lblInvoiceDiscount_TextChanged, so the discount label's
                ' visibility is also set when the new text equals the old one and that event does
                ' not fire.
                If CDbl(lblInvoiceDiscount.Text) = 0 Then
                    Label23.Visible = False : lblInvoiceDiscount.Visible = False
                Else
                    Label23.Visible = True : lblInvoiceDiscount.Visible = True
                End If

                loadInvoiceCurrency()
                ' The detail object is built around a clientinvoice for InvoiceId, and the list it
                ' returns is iterated as invoicedetail items.
                Dim invdetail As New invoicedetail(0, 0, 0, 0, New clientinvoice(InvoiceId))
                Dim clist As ArrayList = invdetail.selectclientinvoicedetail()
                Dim chls As String = ""
                If clist.Count = 0 Then
                    ToolTip1.SetToolTip(Me.lvInvoices, "No Details Retrieved")
                Else
                    For Each item As invoicedetail In clist

                        Dim chg As New charge(item.mycharge.chargeid, "", item.mycharge.type)
                        ' Each line adds "name | amount" and, only when the tax is above zero, "
                        ' (Tax:x)", for example "Freight | 500 (Tax:80)".
                        chls = chls & vbCrLf & (item.mycharge.chargename & " | " & item.chargeamount) &
                        (IIf(item.chargetax > 0, ((" (Tax:" & item.chargetax) & ")"), ""))
                        ' Only charges of type "c" look up a withholding percentage. When several
                        ' such charges exist, whtaxPercent keeps the value from the last one that
                        ' returned a charge.
                        If item.mycharge.type = "c" Then
                            chg = chg.selectwhtPercent

                            If chg IsNot Nothing Then
                                whtaxPercent = chg.wihtax
                            End If

                        End If
                    Next
                    ToolTip1.SetToolTip(Me.lvInvoices, chls & vbCrLf)
                End If
            Catch ex As Exception
                pnlMain.Enabled = False
                btnAdd.Enabled = False
            End Try

        End If

    End Sub
    ''' <summary>
    ''' The currency collection is read by position: 0 name, 1 symbol, 2 rate. With no rows the rate
    ''' becomes 1 and the symbol and name are empty. An exception leaves the values from the
    ''' previously selected invoice in place.
    ''' </summary>
    Private Sub loadInvoiceCurrency()
        Try
            Dim myinvoice As New clientinvoice(InvoiceId)
            Dim coll As ArrayList = myinvoice.ClientinvoiceCurrency()
            If coll.Count > 0 Then
                CurRate = coll(2)
                CurSymbol = coll(1)
                curName = coll(0)
            ElseIf coll.Count = 0 Then
                CurRate = 1
                CurSymbol = ""
                curName = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvInvoices.KeyUp
        ' KeyUp fires after the arrow key has already moved the selection, so the click handler
        ' loads the row that is now selected.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvInvoices_Click(sender, e)
        End If
    End Sub
    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            If chkboxDeposit.Checked = False And chkbxAccount.Checked = False Then

                ' Empty text in either box counts as 0. Example: paid 300, typed 700, invoice
                ' 1,000, discount 0 gives 300 + 700 - 1,000 = 0, which is not negative, so the
                ' amount to receive becomes 0.
                If (CDec(lblAmountPaid.Text) + CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) - (CDec(lblInvoiceAmount.Text) - CDec(IIf(lblInvoiceDiscount.Text = "", 0, lblInvoiceDiscount.Text)))) >= 0 _
                    And chkbxSelectInvoices.Checked = False Then
                    lblAmountToReceive.Text = 0
                End If
            End If
            ' This line runs only when the conversions above succeed; text that cannot be parsed
            ' throws into the empty Catch and leaves btnAdd as it was.
            btnAdd.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtAmountPaid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmountPaid.KeyUp
        Try

            If chkboxDeposit.Checked = False And chkbxAccount.Checked = False Then
                If txtAmountPaid.Text = "" Then
                    ' An empty box is set to 0 so that the CDec calls below can parse it. Setting
                    ' Text here also raises txtAmountPaid_TextChanged.
                    txtAmountPaid.Text = 0
                    btnAdd.Enabled = False
                Else
                    btnAdd.Enabled = True
                End If

                ' A depositpayment of zero or less takes the invoice path; a positive
                ' depositpayment is checked against the original amount due instead.
                If depositpayment <= 0 Then

                    ' Overpayment guard that counts previous credit. Example: paid 300, typed 800,
                    ' credit 0, invoice 1,000 gives 100 > 0, so focus goes back to the box and the
                    ' labels and btnAdd are not changed.
                    If (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) + CDec(lblPreviouscredit.Text)) - (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text)) > 0 Then

                        txtAmountPaid.Focus()
                        Exit Sub
                    End If

                    ' Because the guard above has already left on any positive result, this branch
                    ' is taken only when the total is exactly zero.
                    If (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) + CDec(lblPreviouscredit.Text)) - (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text)) >= 0 Then
                        lblAmountToReceive.Text = 0
                    ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) < (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text)) Then
                        If chkbxSelectInvoices.Checked = False Then
                            lblAmountToReceive.Text = (CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text)) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))

                        End If
                    End If
                Else

                    If chkbxAccount.Checked = False Then

                        ' Example: due 1,000, credit 200, typed 900 gives 1,100 > 1,000, so a
                        ' message is shown and the button state below is not updated.
                        If CDec(txtAmountPaid.Text) + CDec(IIf(lblPreviouscredit.Text = "", 0, lblPreviouscredit.Text)) > CDec(IIf(lblAmountdue.Text = "", 0, lblAmountdue.Text)) Then
                            MsgBox("Please check amount")
                            Exit Sub
                        End If
                    End If

                End If
            End If

            ' In deposit or account mode the checks above are skipped and control comes straight
            ' here. A zero or negative entry enables "Apply Deposit Payment" only when lblCredits
            ' is positive and the amount to receive is not negative; otherwise the button is
            ' disabled. Any positive entry enables "Accept Payment".
            If CDec(txtAmountPaid.Text) <= 0 Then
                If CDbl(lblCredits.Text) > 0 And CDbl(lblAmountToReceive.Text) >= 0 Then
                    btnAdd.Enabled = True
                    btnAdd.Text = "Apply Deposit Payment"

                Else
                    btnAdd.Text = "Accept Payment"
                    btnAdd.Enabled = False
                End If

            Else
                btnAdd.Enabled = True
                btnAdd.Text = "Accept Payment"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AcceptPayment_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' NewBillofLading is cleared after the lookup, so later activations of the form do not run
        ' the lookup again.
        If NewBillofLading <> "" Then
            txtHouseBL.Text = NewBillofLading
            LookClient()
            NewBillofLading = ""
        End If
    End Sub
    Private Sub LookClient()
        If txtHouseBL.Text.Length > 0 Then
            ' The form-level hse is replaced by the result. A result whose oceanmaster is Nothing
            ' counts as not found; a found house sets clid from the consignee and shows "name
            ' [number ]".
            hse = hse.selectHouseByHseLading(txtHouseBL.Text)

            If hse.oceanmaster Is Nothing Then
                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False
            Else
                txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                clid = hse.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                txtAmountPaid.Enabled = False
                txtAmountPaid.Focus()
                HseFound = True
            End If
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        cleaner()
    End Sub

    ''' <summary>
    ''' loadcurrencies must run first, and CurrencyId must be set from selectcurrency before
    ''' loadCashTransferFrom and loadWithholdingTaxAccount, because both pass CurrencyId to their
    ''' combo loaders.
    ''' </summary>
    Private Sub AcceptPayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadcurrencies()
        Dim currency1 As New currency


        Dim mc As New client

        Dim freightcur As currency
        freightcur = currency1.selectcurrency()
        CurrencyId = freightcur.currencyid
        cboCurrency.Text = freightcur.currencyname
        localCur = freightcur.currencyname
        lblAmtPaid.Text = lblAmtPaid.Text & " (" & freightcur.currencyname & "):"
        loadCashTransferFrom()
        loadAccountReceivables()
        LoadClients1()
        cb.loadclients4Payment(cboTransferFrom)
        cb.loadclients4Payment(cboTransferTo)
        loadWithholdingTaxAccount()
        ' Invoices are loaded only when HouseID was already set before the form loaded. A
        ' non-empty hseBL switches the form to deposit mode and fills in the bill number.
        If HouseID > 0 Then
            loadinvoices(clid, HouseID)
        End If
        If hseBL.Length > 0 Then
            chkboxDeposit.Checked = True
            txtHouseBL.Text = hseBL
        End If
    End Sub
    Private Sub LoadClients1()
        Dim clie As New client
        Dim cliset As ArrayList = clie.selectclient4payment
        Me.lvClients.SetObjects(cliset)
    End Sub
    ''' <summary>
    ''' Returns False when the day is closed or the user answers No. Returns True when the latest
    ''' recorded day equals the payment date or the user agrees to carry the balance forward. When
    ''' that day is later than the payment date, or on an exception, no Return runs and the Boolean
    ''' default False comes back.
    ''' </summary>
    Private Function checkPettyCash() As Boolean
        Try
            PettyCashBalance()
            ' todayDate is read before selectLastDay runs, because selectLastDay compares against
            ' it and can move the date picker.
            todayDate = dtpDatePaid.Value.Date
            Dim mydayclose As New daystartamount
            dayClosed = mydayclose.PettyCashDayClose(dtpDatePaid.Value.Date)
            If dayClosed = True Then
                MsgBox("Petty cash for this day closed")
                Return False

            End If
            selectLastDay()
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" & vbCrLf & "Current Balance: " & pettycashBal & " all previous days will be closed.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Petty Cash Balance") = vbYes Then
                    ' Answering Yes puts the picker back on todayDate, undoing the move that
                    ' selectLastDay made.
                    dtpDatePaid.Value = todayDate
                    Return True
                Else
                    Return False
                End If

            ElseIf da2 = todayDate Then
                Return True
            End If
        Catch ex As Exception

        End Try
    End Function
    Private Sub PettyCashBalance()
        Dim mycashtr As New cashtransactions
        mycashtr = mycashtr.selectPettyCashbalance(CurrencyId)
        pettycashBal = mycashtr.cashbalance

    End Sub
    Private Sub selectLastDay()
        Try
            Dim d As New daystartamount
            da = d.selectpettycashLastDay(CurrencyId).pettycashday
            da1 = d.selectLastFloat().pettycashday
            ' The value 01-01-1990 is treated as "no float day" and is replaced by the payment
            ' date. da2 becomes the later of the two looked-up days.
            If da1 = CDate("01-01-1990") Then da1 = dtpDatePaid.Value.Date
            If da < da1 Then
                da2 = da1
            Else
                da2 = da
            End If

            ' Every branch leaves the picker on da2, since in the first branch da2 equals
            ' todayDate.
            If da2 = todayDate Then
                dtpDatePaid.Value = todayDate
            ElseIf da2 < todayDate Then
                dtpDatePaid.Value = da2
            ElseIf da2 > todayDate Then
                dtpDatePaid.Value = da2
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cashBalance()
        Dim cashaccount As New accountItem
        cashaccount = cashaccount.selectcashbalance(CurrencyId)


        ' Shows the cash balance of the account item for the current CurrencyId.
        lblCashInHand.Text = (cashaccount.AccountItemBalance)
    End Sub
    Private Sub loadCashTransferFrom()

        cb.loadTransferFromAccount(cboCashTransfer, CurrencyId)

    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub loadCustomerDepositAccount()
        cb.SelectCustomerDepositAccount(cboDepositAccount, CurrencyId)
    End Sub
    Private Sub loadWithholdingTaxAccount()

        cb.loadWithholdingAccounts(cboWitholdingTaxAccount, CurrencyId)
    End Sub
    ''' <summary>
    ''' Although named Enter, this handles LostFocus. It declares its own local hse, so the
    ''' form-level hse used by LookClient and txtHouseBL_KeyUp is not updated, and it does not move
    ''' focus to txtAmountPaid.
    ''' </summary>
    Private Sub txtHouseBL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.LostFocus
        If txtHouseBL.Text.Length > 0 Then
            Dim hse As New norrarix
            hse = hse.selectHouseByHseLading(txtHouseBL.Text)

            If hse.oceanmaster Is Nothing Then
                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False
            Else
                txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                clid = hse.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                txtAmountPaid.Enabled = False
                HseFound = True
            End If
        End If

    End Sub

    Private Sub txtHouseBL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        ' Only the Enter key runs the lookup; it uses the form-level hse, as LookClient does.
        If e.KeyCode = Keys.Enter Then
            If txtHouseBL.Text.Length > 0 Then
                hse = hse.selectHouseByHseLading(txtHouseBL.Text)

                If hse.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    txtAmountPaid.Enabled = False
                    pnlClientname.Visible = False
                    HseFound = False
                Else
                    txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                    clid = hse.consignee.clientid
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    txtAmountPaid.Enabled = False
                    txtAmountPaid.Focus()
                    HseFound = True
                End If
            End If
        End If
    End Sub

    Private Sub lnkCustomerCredits_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCustomerCredits.LinkClicked
        ' ShowDialog blocks this form until ClientRefunds is closed.
        ClientRefunds.ShowDialog()
    End Sub
    ''' <summary>
    ''' Returns the open discount total for the client. On any exception, Exit Function returns the
    ''' Decimal default of 0. discounttotal is set to zero here but not filled with the result.
    ''' </summary>
    Private Function totaldiscounts(ByVal vClientID As Integer) As Decimal
        Try

            Dim discount As New clientdiscount
            discounttotal = 0
            discount.myclient = New client(vClientID)
            discount = discount.selecttotalopendiscounts1
            Return discount.discountamount
        Catch ex As Exception
            Exit Function
        End Try

    End Function
    Private Sub totalinvoicediscounts()
        Try
            Dim mydiscount As New clientdiscount
            ' Reset first so a failed lookup leaves invoicediscount and the label at 0.
            invoicediscount = 0
            mydiscount.invoice = New clientinvoice(InvoiceId)
            mydiscount = mydiscount.selecttotalinvoicediscounts()

            invoicediscount = mydiscount.discountamount
            ' Any exception is caught below, so this label always ends up showing a number, either
            ' the new total or 0.
            lblInvoiceDiscount.Text = CStr(invoicediscount)
        Catch ex As Exception
            lblInvoiceDiscount.Text = CStr(invoicediscount)
        End Try

    End Sub


    Private Sub lblInvoiceDiscount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInvoiceDiscount.TextChanged
        ' Label23 is shown and hidden together with the discount value. CDbl here requires the
        ' text to be numeric.
        If CDbl(lblInvoiceDiscount.Text) = 0 Then
            Label23.Visible = False : lblInvoiceDiscount.Visible = False
        Else
            Label23.Visible = True : lblInvoiceDiscount.Visible = True
        End If
    End Sub

    Private Sub lblAmountDue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAmountToReceive.TextChanged
        Try

        Catch ex As Exception

        End Try
    End Sub

End Class
