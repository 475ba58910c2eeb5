' Handles invoice selection and payment entry on the payment form. Clicking an invoice, or
' arrowing to it, copies the row's amounts, ids and notes into labels and shared fields, refreshes
' discounts, credits and currency, and builds a tooltip of the invoice's charge lines. Typing an
' amount recalculates change and amount due from those label values. The key-up handler also
' decides whether the save button is enabled and what it says. Loading fills the lookup lists and,
' when a house id is already set, its credits and invoices, while petty-cash helpers choose the
' working date from the last entry and float days.
Imports LansaVex

Partial Public Class AcceptPayment
    Inherits Form

    Private Sub lvInvoices_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvInvoices.Click
        ' While the account checkbox is ticked, list clicks change nothing, so the state set for
        ' account mode is kept.
        If chkbxAccount.Checked = True Then Exit Sub
        txtAmountPaid.Enabled = False
        pnlMain.Enabled = True
        creditFlag = True
        pnlChange.Visible = False
        ' Change and typed amount are reset before the new row is read, so figures from the
        ' previously selected invoice do not carry into the next calculation.
        txtChange.Text = 0
        txtAmountPaid.Text = ""
        ErrorProvider1.SetError(txtAmountPaid, "")
        Try
            Dim myLvItems As ListViewItem
            ' SelectedItems(0) throws when nothing is selected, and the catch below then ends the
            ' handler with only the resets above applied.
            myLvItems = lvInvoices.SelectedItems(0)

            ' Sub-item columns read: 2 invoice amount, 3 amount due, 4 amount paid, 7 invoice
            ' number, 8 house id, 9 notes, 10 withholding tax, 12 client id. The due goes into two
            ' labels because lblOldAmountdue keeps the row's due while lblAmountDue is rewritten
            ' as the user types.
            lblAmountDue.Text = myLvItems.SubItems(3).Text
            lblOldAmountdue.Text = myLvItems.SubItems(3).Text
            lblAmountPaid.Text = myLvItems.SubItems(4).Text
            txtNotes.Text = myLvItems.SubItems(9).Text
            ' The invoice number is stored in both InvoiceId and invid, and InvoiceId is the field
            ' loadInvoiceCurrency and the detail lookup below use.
            InvoiceId = myLvItems.SubItems(7).Text
            lblInvoiceNo.Text = myLvItems.SubItems(7).Text
            invid = myLvItems.SubItems(7).Text
            HouseID = myLvItems.SubItems(8).Text
            lblInvoiceAmount.Text = myLvItems.SubItems(2).Text
            _whtAmt = myLvItems.SubItems(10).Text
            lblWHTAmount.Text = _whtAmt
            clid = myLvItems.SubItems(12).Text
            myLvItems = Nothing
            ' An invoice that already carries withholding tax offers reversal, and any other
            ' amount offers applying it, e.g. 15 gives Reverse, 0 gives Apply.
            If _whtAmt > 0 Then
                lnkWithholdingTax.Text = "Reverse Withholding Tax"
            Else
                lnkWithholdingTax.Text = "Apply Withholding Tax"
            End If
            lnkWithholdingTax.Enabled = True

            btnAdd.Text = "&Save Payment"

            ' These calls run before the discount checks below, which read lblTotalDiscount and
            ' lblInvoiceDiscount as they stand after them.
            totalinvoicediscounts()
            loadclienthousecredits()
            managecredit()

            ' The label text is compared to 0 by implicit conversion, and the paid panel is only
            ' ever shown here, never hidden, so it stays visible after an earlier partly paid
            ' invoice.
            If lblAmountPaid.Text > 0 Then
                pnlAmountpaid.Visible = True
            End If

            pnlMain.Enabled = True
            pnlAmountDue.Enabled = True

            txtAmountPaid.Enabled = False
            ' A zero discount hides both the value and its caption, e.g. "0" hides them and "12.5"
            ' shows them.
            If lblTotalDiscount.Text = 0 Then
                lblTotalDiscount.Visible = False
                Label25.Visible = False
            Else
                lblTotalDiscount.Visible = True
                Label25.Visible = True
            End If

            If lblInvoiceDiscount.Text = 0 Then
                Label23.Visible = False
                lblInvoiceDiscount.Visible = False
            Else
                Label23.Visible = True
                lblInvoiceDiscount.Visible = True
            End If
            ' Currency is loaded only after InvoiceId is set, because loadInvoiceCurrency looks
            ' the invoice up by that field.
            loadInvoiceCurrency()
            'load invoice details
            Dim invd As New invoicedetail(0, 0, 0, 0, New clientinvoice(InvoiceId))
            Dim arrd As ArrayList = invd.selectclientinvoicedetail()
            Dim details As String = ""
            ' An empty result still replaces the tooltip, so the previous invoice's charge lines
            ' are not left showing.
            If arrd.Count = 0 Then
                Me.ToolTip1.SetToolTip(lvInvoices, "No Details Retrieved")
            Else
                For Each myinvoicedetail As invoicedetail In arrd

                    Dim myCharge As New charge(myinvoicedetail.mycharge.chargeid, "", myinvoicedetail.mycharge.type)

                    ' Each charge adds a line "name | amount", plus " (Tax:x)" only when tax is
                    ' positive, e.g. 100 with tax 16 gives "name | 100 (Tax:16)". Each line starts
                    ' with a line break, so the tooltip opens with an empty line.
                    details = details + vbNewLine + myinvoicedetail.mycharge.chargename + " | " + CStr(myinvoicedetail.chargeamount) & IIf(myinvoicedetail.chargetax > 0, " (Tax:" + CStr(myinvoicedetail.chargetax) + ")", "")
                    ' With several charges of type "c", whtaxPercent ends with the last percentage
                    ' found, and a Nothing result keeps the earlier value.
                    If myinvoicedetail.mycharge.type = "c" Then
                        myCharge = myCharge.selectwhtPercent()
                        If myCharge IsNot Nothing Then
                            whtaxPercent = myCharge.wihtax
                        End If
                    End If
                Next
                Me.ToolTip1.SetToolTip(lvInvoices, details + vbNewLine + "")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadInvoiceCurrency()
        Try
            Dim inv As New clientinvoice(InvoiceId)
            Dim invoice As ArrayList = inv.ClientinvoiceCurrency()
            ' With rows, index 0 is the name, 1 the symbol and 2 the rate; with none, the rate
            ' becomes 1 and symbol and name are blank.
            If invoice.Count > 0 Then
                CurRate = invoice(2)
                CurSymbol = invoice(1)
                curName = invoice(0)
            ElseIf invoice.Count = 0 Then
                CurRate = 1
                CurSymbol = ""
                curName = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvInvoices_KeyUp(sender As Object, e As KeyEventArgs) Handles lvInvoices.KeyUp
        ' Arrow keys move the selection without a click, so the click handler is rerun to load the
        ' newly highlighted invoice.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvInvoices_Click(sender, e)
        End If
    End Sub

    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            ' In deposit or account mode nothing is recalculated and only btnAdd is enabled.
            If chkboxDeposit.Checked = False And chkbxAccount.Checked = False Then
                If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) + CDec(IIf(lblPreviouscredit.Text = "", 0, lblPreviouscredit.Text)) + CDec(If(lblOldAmountdue.Text = "", 0, lblOldAmountdue.Text)) > 0 Then
                    If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) + CDec(IIf(lblPreviouscredit.Text = "", 0, lblPreviouscredit.Text)) + CDec(If(lblOldAmountdue.Text = "", 0, lblOldAmountdue.Text)) > 0 Then
                        pnlChange.Visible = True
                        ' lblAmountDue here still holds the value from the previous keystroke,
                        ' because it is recomputed only further down; e.g. due 300 with 250 typed
                        ' shows change 50, and a zero result hides the panel.
                        txtChange.Text = CDec(lblAmountDue.Text) - CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))
                        If txtChange.Text = 0 Then pnlChange.Visible = False
                    Else
                        pnlChange.Visible = False
                        txtChange.Text = "0"


                    End If
                End If
                ' Once paid plus typed covers invoice minus discount the due shows 0, e.g. invoice
                ' 1000, discount 100, paid 400, typed 500 gives 900 >= 900.
                If CDec(lblAmountPaid.Text) + CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) >= CDec(lblInvoiceAmount.Text) - CDec(IIf(lblInvoiceDiscount.Text = "", 0, lblInvoiceDiscount.Text)) Then
                    lblAmountDue.Text = 0
                ElseIf CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) + CDec(lblAmountPaid.Text) < CDec(lblInvoiceAmount.Text) - CDec(IIf(lblInvoiceDiscount.Text = "", 0, lblInvoiceDiscount.Text)) Then
                    ' The due is shown unrounded, as in the KeyUp handler. Example:
                    ' invoice 1000, discount 100, credit 50, paid 400, typed 200.6 gives 249.4,
                    ' shown as 249.4.
                    lblAmountDue.Text = CDec(lblInvoiceAmount.Text) - CDec(IIf(lblInvoiceDiscount.Text = "", 0, lblInvoiceDiscount.Text)) - CDec(IIf(lblPreviouscredit.Text = "", 0, lblPreviouscredit.Text)) - (CDec(lblAmountPaid.Text) + CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)))

                End If
            End If
            btnAdd.Enabled = True


        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtAmountPaid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmountPaid.KeyUp
        Try

            If chkboxDeposit.Checked = False And chkbxAccount.Checked = False Then
                ' An emptied box is set back to 0, which raises TextChanged again, and saving is
                ' disabled until a value is typed.
                If txtAmountPaid.Text = "" Then
                    txtAmountPaid.Text = 0
                    btnAdd.Enabled = False
                Else
                    btnAdd.Enabled = True
                End If
                ' With depositpayment at or below zero the normal checks run; otherwise only a
                ' surplus over the row's original due is shown.
                If depositpayment <= 0 Then
                    ' Previous credit counts toward the total here, e.g. invoice 1000, discount
                    ' 100, paid 400, credit 50, typed 500 gives 950 > 900, so change is 500 + 50 -
                    ' 500 old due = 50.
                    If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) + CDec(lblPreviouscredit.Text) > CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then
                        pnlChange.Visible = True
                        lblPayMode.Visible = False
                        txtChange.Text = CDec(txtAmountPaid.Text) + CDec(lblPreviouscredit.Text) - CDec(lblOldAmountdue.Text)

                    Else
                        pnlChange.Visible = False
                        txtChange.Text = "0"
                    End If
                    If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) + CDec(lblPreviouscredit.Text) >= CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then

                        lblAmountDue.Text = 0

                    ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) < CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) Then

                        lblAmountDue.Text = CDec(lblInvoiceAmount.Text) - CDec(lblInvoiceDiscount.Text) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))

                    End If
                    ' Any positive change rejects the entry: a message is shown, saving is
                    ' disabled, and Exit Sub skips the button logic at the end, so this path never
                    ' accepts an overpayment.
                    If CDec(txtChange.Text) > 0 Then
                        MsgBox("Cannot accept amount more than amount due", MsgBoxStyle.Information, "Payment")
                        txtAmountPaid.Focus()
                        pnlChange.Visible = False
                        btnAdd.Enabled = False
                        Exit Sub

                    End If
                Else
                    If chkbxAccount.Checked = False Then
                        ' In deposit-payment mode a surplus of typed plus credit over the original
                        ' due is shown as change without blocking the save, e.g. 600 + 0 - 500
                        ' shows 100.
                        If CDec(txtAmountPaid.Text) + CDec(If(lblPreviouscredit.Text = "", 0, lblPreviouscredit.Text)) - CDec(If(lblOldAmountdue.Text = "", 0, lblOldAmountdue.Text)) > 0 Then
                            pnlChange.Visible = True
                            lblPayMode.Visible = False
                            txtChange.Text = CDec(txtAmountPaid.Text) + CDec(If(lblPreviouscredit.Text = "", 0, lblPreviouscredit.Text)) - CDec(If(lblOldAmountdue.Text = "", 0, lblOldAmountdue.Text))
                        End If
                    End If
                End If
            End If
            ' With nothing typed, a positive previous credit and a non-negative due turn the
            ' button into applying the credit as a deposit payment; otherwise the button is
            ' disabled and change cleared.
            If CDec(txtAmountPaid.Text) <= 0 Then
                If lblPreviouscredit.Text > 0 And lblAmountDue.Text >= 0 Then
                    btnAdd.Enabled = True
                    btnAdd.Text = "Apply Deposit Payment"
                Else
                    btnAdd.Text = "Accept Payment"
                    btnAdd.Enabled = False
                End If
                txtChange.Text = 0
                pnlChange.Visible = False
            Else
                btnAdd.Enabled = True
                btnAdd.Text = "Accept Payment"
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AcceptPayment_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' NewBillofLading is cleared after use, so the lookup runs once per value and not on every
        ' reactivation.
        If NewBillofLading <> "" Then
            txtHouseBL.Text = ModMain.NewBillofLading
            LookClient()
            NewBillofLading = ""
        End If
    End Sub

    Private Sub LookClient()

        ' An empty bill of lading leaves the form untouched. A result without an ocean master
        ' counts as not found and disables amount entry, while a found house makes its consignee
        ' the paying client.
        If txtHouseBL.Text.Length > 0 Then
            hse = hse.selectHouseByHseLading(txtHouseBL.Text)
            If hse.oceanmaster Is Nothing Then
                pnlHouseNotFound.Visible = True
                txtHouseBL.Focus()
                txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False
            Else
                txtClientName.Text = hse.consignee.name + " [" + hse.consignee.clientnumber + " ]"
                clid = hse.consignee.clientid
                pnlClientname.Visible = True
                pnlHouseNotFound.Visible = False
                txtAmountPaid.Enabled = True
                txtAmountPaid.Focus()
                HseFound = True
            End If
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cleaner()
    End Sub

    Private Sub AcceptPayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Currencies load first because the selected currency sets CurrencyId, which the
        ' cash-transfer and withholding-tax account lists below are filtered by, so those calls
        ' must stay after it.
        loadcurrencies()

        Dim currencyname As New currency, myclient As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Date.MinValue, 0)
        currencyname = currencyname.selectcurrency()
        CurrencyId = currencyname.currencyid
        Me.cboCurrency.Text = currencyname.currencyname
        localCur = currencyname.currencyname
        ' The currency name is appended to the existing caption text, so each Load adds one more
        ' suffix.
        Me.lblAmtPaid.Text = Me.lblAmtPaid.Text + " (" + currencyname.currencyname + "):"
        Me.lblCurrency.Text = currencyname.currencyname

        loadCashTransferFrom()
        loadAccountReceivables()
        LoadClients1()
        cb.loadclients4Payment(Me.cboTransferFrom)
        cb.loadclients4Payment(Me.cboTransferTo)
        loadWithholdingTaxAccount()
        ' A preset HouseID loads its credits and invoices at once, and a preset hseBL switches the
        ' form into deposit mode with that bill filled in.
        If HouseID > 0 Then
            loadclienthousecredits()
            loadinvoices(clid, HouseID)
        End If
        If hseBL.Length > 0 Then
            Me.chkboxDeposit.Checked = True
            Me.txtHouseBL.Text = hseBL
        End If
    End Sub

    Private Sub LoadClients1()
        Dim myclient As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Date.MinValue, 0), myclientArray As ArrayList
        myclientArray = myclient.selectclient4payment()
        lvClients.SetObjects(myclientArray)
    End Sub
    ''' <summary>
    ''' Returns True only when the payment date may take petty cash. The balance is read first so
    ''' the prompt can show it, and todayDate is set before selectLastDay, which compares against
    ''' it. A closed day, a declined prompt, an exception or a last day after today all end with
    ''' False.
    ''' </summary>
    Private Function checkPettyCash() As Boolean
        Try
            PettyCashBalance()
            todayDate = dtpDatePaid.Value.Date
            Dim d1 As New daystartamount 'To Find out if the day has not been closed
            dayClosed = d1.PettyCashDayClose(dtpDatePaid.Value.Date)
            If dayClosed = True Then
                MsgBox("Petty cash for this day closed")
                Return False
            End If
            selectLastDay()
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" + vbNewLine + "Current Balance: " & pettycashBal & " all previous days will be closed.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Petty Cash Balance") = MsgBoxResult.Yes Then
                    ' Yes puts the picker back on today, since selectLastDay moved it to the last
                    ' day.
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
        Dim c As New cashtransactions
        c = c.selectPettyCashbalance(CurrencyId)
        pettycashBal = c.cashbalance
    End Sub
    Private Sub selectLastDay()
        Try
            Dim d As New daystartamount

            da = d.selectpettycashLastDay(CurrencyId).pettycashday ' get the last day with entries
            da1 = d.selectLastFloat().pettycashday ' get the last day that cash was floated

            ' When the last float day equals the fixed date checked here, the picker's current
            ' date is used in its place.
            If CDate(da1) = CDate("01-01-1990") Then da1 = dtpDatePaid.Value.Date


            ' The later of the last entry day and the last float day becomes the reference day,
            ' e.g. entries up to day 3 and a float on day 5 give day 5.
            If CDate(da) < CDate(da1) Then
                da2 = da1

            Else
                da2 = da
            End If

            ' All three branches leave the picker on the reference day, including when it is later
            ' than today.
            If CDate(da2) = todayDate Then
                dtpDatePaid.Value = todayDate
            ElseIf CDate(da2) < todayDate Then
                dtpDatePaid.Value = da2
            ElseIf CDate(da2) > todayDate Then
                dtpDatePaid.Value = da2
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub cashBalance()
        Dim c As New accountItem
        c = c.selectcashbalance(CurrencyId)
        ' The label shows the cash balance for the currency chosen at load.
        lblCashInHand.Text = c.AccountItemBalance
    End Sub

    Private Sub loadCashTransferFrom()
        ' Like the deposit and withholding loaders below, this filters by CurrencyId, so it gives
        ' the right list only after Load has set that field.
        cb.loadPayFromAccount(Me.cboCashTransfer, CurrencyId)
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(Me.cboCurrency)
    End Sub
    Private Sub loadCustomerDepositAccount()
        cb.SelectCustomerDepositAccount(cboDepositAccount, CurrencyId)
    End Sub
    Private Sub loadWithholdingTaxAccount()
        cb.loadWithholdingAccounts(cboWitholdingTaxAccount, CurrencyId)
    End Sub
End Class
