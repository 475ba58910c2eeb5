' Supports paying invoices for several clients at once, with withholding tax and credit transfers
' between clients. Checking clients in lvClients drives fillMultiClient or fillMultiClientByDate:
' each resets the running totals and labels, adds up every client's credits and balance, loads
' that client's invoices into lvInvoiceList, then calls calc_totals to show the converted total
' due. Withholding tax is applied to, or reversed on, each selected invoice by building a
' clientinvoice that carries only a few ids and values, calling ApplyWHT or ReverseWHT, and then
' reloading the list. The combo-box handlers copy the chosen accounts' ids, types and names into
' form-level fields that ApplyWHT later receives, so those accounts must be picked before
' withholding tax is applied.
Imports LansaVex
Imports System.Net.Mail
Imports BrightIdeasSoftware
Imports System.Globalization

Partial Public Class AcceptPayment
    Inherits Form

    ''' <summary>
    ''' Applies the same entered WHT amount and paid date to every invoice selected in
    ''' lvInvoiceList, after a yes/no prompt. With 50 entered and three invoices selected, ApplyWHT
    ''' runs three times with 50 each.
    ''' </summary>
    Private Sub ApplyMultiWithholdingTax()
        ' Only empty text is rejected here. Non-numeric text reaches CDec below and throws there,
        ' with no handler in this method.
        If txtWHTAmount.Text = String.Empty Then
            MsgBox("Please enter WHT Amount")
            Exit Sub
        End If


        If MsgBox("Is the WHT Amount and Date Correct?", vbYesNo, "WHT") = vbYes Then
            For Each item As clientinvoice In lvInvoiceList.SelectedObjects
                With item
                    ' Only the invoice id, the WHT amount, the client id inside an otherwise empty
                    ' norrarix, the current user id and the paid date carry data into this
                    ' clientinvoice. Every other argument is an empty default.
                    Dim clinv As New clientinvoice(.clientinvoiceid, CDec(txtWHTAmount.Text),
                        New norrarix(0, New client(.client.clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        Nothing,
                        New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                        "", dtpDatePaid.Value.Date, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, Nothing, Nothing, 0, 0, Date.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing)
                    ' The debit side comes from the fields set in
                    ' cboWitholdingTaxAccount_SelectedIndexChanged, and the credit side from
                    ' whichever of cboCreditAccount or cboDepositAccount last set the Cr fields.
                    ' The rate is passed as the raw text of txtBillCurRate.
                    clinv.ApplyWHT(DrAccountID_WHT, DrAccountItemID_WHT, DraccType_WHT, DrAccountName_WHT, CrAccountID, CrAccountItemID, CraccType, CrAccountName, txtBillCurRate.Text, CurrencyId)
                    ' Reloads the invoices and totals after each posting, so the list and labels
                    ' show the balances left after that invoice's withholding.
                    fillMultiClient()
                End With
            Next
        End If


    End Sub
    ''' <summary>
    ''' Reverses withholding tax on every selected invoice without asking first. The amount is 0 and
    ''' the date is Date.MinValue because ReverseWHT takes no amount, date or accounts; only the ids
    ''' and the user matter.
    ''' </summary>
    Private Sub ApplyMultiReverseWithholdingTax()

        For Each item As clientinvoice In lvInvoiceList.SelectedObjects
            With item
                Dim clinv As New clientinvoice(.clientinvoiceid, 0,
                    New norrarix(0, New client(.client.clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                    Nothing,
                    New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                    "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, Nothing, Nothing, 0, 0, Date.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing)
                clinv.ReverseWHT()
                fillMultiClient()
            End With
        Next

    End Sub

    ''' <summary>
    ''' Looks up the house bill once the text is longer than five characters, and again on every
    ''' later keystroke. A result with no oceanmaster counts as not found: the not-found panel
    ''' shows, the amount box is disabled and HseFound becomes False. When found, the consignee is
    ''' shown as e.g. "name [1234 ]", and its client id is stored in clid for the payment.
    ''' </summary>
    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged
        If txtHouseBL.Text.Length > 5 Then
            hse = hse.selectHouseByHseLading(txtHouseBL.Text)
            If hse.oceanmaster Is Nothing Then
                Me.pnlHouseNotFound.Visible = True
                Me.txtHouseBL.Focus()
                Me.txtAmountPaid.Enabled = False
                pnlClientname.Visible = False
                HseFound = False

            Else
                txtClientName.Text = hse.consignee.name & " [" & hse.consignee.clientnumber & " ]"
                clid = hse.consignee.clientid
                Me.pnlClientname.Visible = True
                Me.pnlHouseNotFound.Visible = False
                Me.txtAmountPaid.Enabled = True
                Me.txtAmountPaid.Focus()
                HseFound = True
            End If

        End If
    End Sub


    ''' <summary>
    ''' Both branches uncheck everything, so switching the checkbox mode never leaves old checks
    ''' behind.
    ''' </summary>
    Private Sub chkbxSelectInvoices_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxSelectInvoices.CheckedChanged
        If chkbxSelectInvoices.Checked = True Then
            lvInvoiceList.CheckBoxes = True
            lvInvoiceList.UncheckAll()
        Else
            lvInvoiceList.CheckBoxes = False
            lvInvoiceList.UncheckAll()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the multi-client invoice view in the currency held by CurrencyId. In deposit mode
    ''' the loop loads no invoices and both totals stay 0, so only the reset labels and an empty
    ''' list remain. The wait cursor is restored before the Try, so it does not stay up while the
    ''' clients load.
    ''' </summary>
    Public Sub fillMultiClient()
        lvInvoiceList.Items.Clear()
        lvInvoiceList.ClearObjects()
        TotalBalance = 0
        TotalDeposits = 0
        TotalCredits = 0

        Cursor.Current = Cursors.WaitCursor

        lblAmountDue.Text = 0
        pnlAmountDue.Visible = False

        lblClientNo.Visible = True
        lblPayMode.Visible = False
        pnlAmtToPay.Visible = True

        txtAmountPaid.Text = ""
        depositpayment = 0
        discounttotal = 0
        If chkboxDeposit.Checked Then
            txtAmountPaid.Text = ""
            pnlAmountpaid.Visible = False
            lvInvoices.Items.Clear()

        End If

        Cursor.Current = Cursors.Default


        Try


            ' Only checked clients count. With none checked, the totals show 0.00 and calc_totals
            ' sees an empty list.
            For Each item As client In lvClients.CheckedObjects

                With item

                    Dim cls As New client(.clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)
                    If Not chkboxDeposit.Checked Then
                        ' Credits and balances add up across clients, e.g. two clients with
                        ' credits 100 and 50 give TotalCredits 150. calc_totals later subtracts
                        ' this total from the amount due.
                        TotalCredits += ClCredits(.clientid)

                        loadinvoices(.clientid, CurrencyId)
                        TotalBalance += ClBalance(.clientid)


                        ' With more than one invoice listed, the labels that track a single
                        ' payment are zeroed, but only while lblOldAmountdue reads 0. That label
                        ' text is converted to a number for the comparison, so non-numeric text
                        ' throws and lands in the Catch below.
                        If lvInvoiceList.Items.Count > 1 And lblOldAmountdue.Text = 0 Then
                            lblAmountPaid.Text = 0
                            lblAmountDue.Text = 0
                            lblOldAmountdue.Text = 0
                            lblCredits.Text = 0
                            lblPreviouscredit.Text = 0

                        End If
                        pnlAmountDue.Visible = True
                        pnlPrevoiuscredits.Visible = True

                    End If


                End With
            Next
            ' "#,0.00" with invariant culture gives comma grouping and two decimals, e.g. 1234.5
            ' shows as "1,234.50" and 5 shows as "5.00".
            lblDeposits.Text = TotalCredits.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblCurBal.Text = TotalBalance.ToString("#,0.00", CultureInfo.InvariantCulture)
            ' Runs after the loop so that lvInvoiceList holds every client's invoices and
            ' TotalCredits is final.
            calc_totals()


        Catch ex As Exception
            ' Any failure only shows its message, and the labels filled before the error keep
            ' their values.
            MsgBox(ex.Message)

        Finally

        End Try
    End Sub


    ''' <summary>
    ''' Same flow as fillMultiClient, but credits and invoices use the date from dtpInvoiceDate
    ''' through date overloads. The balance still comes from ClBalance without a date, and the
    ''' invoices are not filtered by CurrencyId.
    ''' </summary>
    Public Sub fillMultiClientByDate()
        lvInvoiceList.Items.Clear()
        lvInvoiceList.ClearObjects()
        TotalBalance = 0
        TotalDeposits = 0
        TotalCredits = 0

        Cursor.Current = Cursors.WaitCursor

        lblAmountDue.Text = 0
        pnlAmountDue.Visible = False

        lblClientNo.Visible = True
        lblPayMode.Visible = False
        pnlAmtToPay.Visible = True

        txtAmountPaid.Text = ""
        depositpayment = 0
        discounttotal = 0
        If chkboxDeposit.Checked Then
            txtAmountPaid.Text = ""
            pnlAmountpaid.Visible = False
            lvInvoices.Items.Clear()

        End If

        Cursor.Current = Cursors.Default


        Try


            For Each item As client In lvClients.CheckedObjects

                With item

                    Dim cls As New client(.clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0)
                    If Not chkboxDeposit.Checked Then
                        TotalCredits += ClCredits(.clientid, dtpInvoiceDate.Value.Date)

                        loadinvoicesByDate(.clientid, dtpInvoiceDate.Value.Date)
                        TotalBalance += ClBalance(.clientid)

                        If lvInvoiceList.Items.Count > 1 And lblOldAmountdue.Text = 0 Then
                            lblAmountPaid.Text = 0
                            lblAmountDue.Text = 0
                            lblOldAmountdue.Text = 0
                            lblCredits.Text = 0
                            lblPreviouscredit.Text = 0

                        End If
                        pnlAmountDue.Visible = True
                        pnlPrevoiuscredits.Visible = True

                    End If


                End With
            Next
            lblDeposits.Text = TotalCredits.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblCurBal.Text = TotalBalance.ToString("#,0.00", CultureInfo.InvariantCulture)

            calc_totals()

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally

        End Try
    End Sub


    ''' <summary>
    ''' Turning withholding mode on enables invoice checkboxes and unchecks chkbxAccount, so the two
    ''' modes are not active together. Turning it off clears every check.
    ''' </summary>
    Private Sub chkbxWithholdingInvoices_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxWithholdingInvoices.CheckedChanged
        If chkbxWithholdingInvoices.Checked = True Then
            lvInvoiceList.CheckBoxes = True
            chkbxAccount.Checked = False
        Else
            lvInvoiceList.CheckBoxes = False
            lvInvoiceList.UncheckAll()
        End If
    End Sub
    ''' <summary>
    ''' Reloads only when the calendar closes, not on each value change, whose handler does nothing.
    ''' Errors are swallowed here, and fillMultiClientByDate also catches its own.
    ''' </summary>
    Private Sub dtpInvoiceDate_CloseUp(sender As Object, e As EventArgs) Handles dtpInvoiceDate.CloseUp
        Try
            fillMultiClientByDate()
        Catch ex As Exception

        End Try
    End Sub



    Private Sub txtNotes_TextChanged(sender As Object, e As EventArgs) Handles txtNotes.TextChanged

    End Sub

    Private Sub lblCredits_Click(sender As Object, e As EventArgs) Handles lblCredits.Click

    End Sub

    Private Sub LoadSelectedClientInvoices()



    End Sub

    ''' <summary>
    ''' Keeps the target client's id and credit, then prefills the transfer amount as amount due
    ''' minus credit. For example, 500 due with 200 credit prefills 300.
    ''' </summary>
    Private Sub cboTransferTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransferTo.SelectedIndexChanged
        transferToClientID = DirectCast(cboTransferTo.SelectedItem, client).clientid
        ToDepAmt = DirectCast(cboTransferTo.SelectedItem, client).credit
        txtTransferAmount.Text = DirectCast(cboTransferTo.SelectedItem, client).AmountDue - ToDepAmt
    End Sub

    ''' <summary>
    ''' FromDepAmt is the source client's credit, which caps the transfer amount checked in
    ''' KryptonButton1_Click.
    ''' </summary>
    Private Sub cboTransferFrom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransferFrom.SelectedIndexChanged
        transferFromClientID = DirectCast(cboTransferFrom.SelectedItem, client).clientid
        FromDepAmt = DirectCast(cboTransferFrom.SelectedItem, client).credit
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click

        ' If the amount is not a number or the source client's credit is less than it, the
        ' transfer is skipped without a message.
        Dim transferAmount As Double
        If Not Double.TryParse(txtTransferAmount.Text, transferAmount) OrElse Convert.ToDouble(FromDepAmt) < transferAmount Then
            Exit Sub
        End If
        'credit transfer

        Dim trans As New clientrefundpayment(0, 0, Date.MinValue, Nothing,
            New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
            "", Nothing, Nothing, "")
        ' Passes the amount as text, not as the parsed value. The clients and both transfer combos
        ' are then reloaded, so the next selection picks up the credits as they stand after the
        ' transfer.
        trans.creditTransfer(txtTransferAmount.Text, transferFromClientID, transferToClientID)
        LoadClients1()

        cb.loadclients4Payment(cboTransferFrom)  'load clients
        cb.loadclients4Payment(cboTransferTo)  'load clients
    End Sub

    ''' <summary>
    ''' Converts each invoice's amount due into the local currency by its exchange rate and sums the
    ''' results. For example, 100 at rate 1.5 plus 200 at rate 1 gives 350. Discounts are summed
    ''' without conversion, and the net label subtracts TotalCredits as is. If anything fails, for
    ''' instance an invoice with no Currency, all three labels show 0.
    ''' </summary>
    Private Sub calc_totals()
        Try

            TotalDue = 0
            totalDiscount = 0
            Dim index As Integer = 1

            For Each clInvoice As clientinvoice In lvInvoiceList.Objects
                TotalDue += (clInvoice.amoundue * clInvoice.Currency.exchangerate)
                totalDiscount += clInvoice.Discount
            Next
            lblTotalDue.Text = localCur & " " & TotalDue.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblTotalDiscount.Text = totalDiscount.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblTotalInvDue.Text = (TotalDue - TotalCredits).ToString("#,0.00", CultureInfo.InvariantCulture)

        Catch ex As Exception
            lblTotalDue.Text = 0
            lblTotalDiscount.Text = 0
            lblTotalInvDue.Text = 0
        End Try
    End Sub


    ''' <summary>
    ''' For each group, adds up the invoice amount, amount due and discount, builds a summary row
    ''' for lvInvSummary, and rewrites the group header. For example, a group headed "USD" with 1000
    ''' invoiced and 400 due becomes "(Total Invoice=USD 1,000.00 | Total Amount Due = USD 400.00)",
    ''' formatted with the current culture. The currency symbol comes from the group's last item.
    ''' </summary>
    Private Sub lvInvoiceList_AboutToCreateGroups(sender As Object, e As CreateGroupsEventArgs) Handles lvInvoiceList.AboutToCreateGroups
        Dim totInvAmount As Decimal = 0
        Dim curSymbol As String = ""
        Dim lsClInvs As New ArrayList
        For Each grp As OLVGroup In e.Groups
            totInvAmount = 0

            ' These are the form-level totals, so after grouping they hold the last group's
            ' figures, not the grand total that calc_totals set.
            TotalDue = 0
            totalDiscount = 0
            For Each itm As OLVListItem In grp.Items
                Dim cl As clientinvoice = itm.RowObject
                totInvAmount += cl.invoiceamount
                TotalDue += cl.amoundue
                totalDiscount += cl.Discount
                curSymbol = cl.Currency.currencysymbol
            Next
            Dim clInv As New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0, TotalDue, "", 0, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, New freightcurrency(0, "", 0, curSymbol, Nothing, Date.MinValue, "", ""), Nothing, totalDiscount, 0, Date.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing)
            lsClInvs.Add(clInv)

            grp.Header = String.Format("(Total Invoice={0} {1:N} | Total Amount Due = {0} {2:N})", grp.Header, totInvAmount, TotalDue)
        Next
        lvInvSummary.SetObjects(lsClInvs)
    End Sub

    ''' <summary>
    ''' Changing the currency sets CurrencyId and the rate text, which also fires
    ''' txtBillCurRate_TextChanged. It then reloads the cash-transfer, deposit and receivable
    ''' account lists, and refreshes the invoices only when some client is checked.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            CurrencyId = DirectCast(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtBillCurRate.Text = DirectCast(cboCurrency.SelectedItem, freightcurrency).exchangerate

            loadCashTransferFrom()

            lblAmtPaid.Text = "Amount Paid (" & DirectCast(cboCurrency.SelectedItem, freightcurrency).currencysymbol & "):"


            loadCustomerDepositAccount()

            loadAccountReceivables()
            If lvClients.CheckedObjects.Count > 0 Then
                fillMultiClient()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Sets the credit account fields only outside deposit mode and while btnAdd is not in its
    ''' "Apply Deposit Payment" state. The ids are reset to 0 first, so an empty selection leaves
    ''' zeros. A non-empty item name takes the place of the account name. Exceptions are swallowed,
    ''' which can leave some fields set and others not.
    ''' </summary>
    Private Sub cboTransferFromAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCreditAccount.SelectedIndexChanged
        If Not chkboxDeposit.Checked Then
            Try
                CrAccountID = 0
                CrAccountItemID = 0

                If cboCreditAccount.Text <> "" And btnAdd.Text <> "Apply Deposit Payment" Then
                    CraccType = DirectCast(cboCreditAccount.SelectedItem, accountItem).Account.accountType
                    CrAccountID = DirectCast(cboCreditAccount.SelectedItem, accountItem).Account.accountId
                    CrAccountItemID = DirectCast(cboCreditAccount.SelectedItem, accountItem).AccountItemId
                    CraccountItemName = DirectCast(cboCreditAccount.SelectedItem, accountItem).AccountItemName
                    CrAccountName = DirectCast(cboCreditAccount.SelectedItem, accountItem).Account.accountName
                    If CraccountItemName <> "" Then
                        CrAccountName = CraccountItemName
                    End If


                End If
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub dtpInvoiceDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpInvoiceDate.ValueChanged

    End Sub

    ''' <summary>
    ''' The link's current text decides the action. The WHT amount box is cleared after the apply
    ''' path runs, even when the prompt was answered No or the amount was empty.
    ''' </summary>
    Private Sub lnkWithholdingTax_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWithholdingTax.LinkClicked
        If lnkWithholdingTax.Text = "Apply Withholding Tax" Then
            ApplyMultiWithholdingTax()
            txtWHTAmount.Text = ""
        ElseIf lnkWithholdingTax.Text = "Reverse Withholding Tax" Then
            ApplyMultiReverseWithholdingTax()

        End If

    End Sub

    ''' <summary>
    ''' Resets CrAccountID and CrAccountItemID to 0 on every change, outside deposit mode too, which
    ''' drops the ids chosen through cboCreditAccount. In deposit mode the chosen item becomes the
    ''' credit account. Whenever the text is not empty, the last block also sets the deposit debit
    ''' fields, whatever the mode or the btnAdd text.
    ''' </summary>
    Private Sub cboDepositAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDepositAccount.SelectedIndexChanged
        Try
            CrAccountID = 0
            CrAccountItemID = 0
            If cboDepositAccount.Text <> "" And chkboxDeposit.Checked Then
                CraccType = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountType
                CrAccountID = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = DirectCast(cboDepositAccount.SelectedItem, accountItem).AccountItemId
                CraccountItemName = DirectCast(cboDepositAccount.SelectedItem, accountItem).AccountItemName
                CrAccountName = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountName
                If CraccountItemName <> "" Then
                    CrAccountName = CraccountItemName
                End If
            ElseIf chkboxDeposit.Checked = False And btnAdd.Text = "Apply Deposit Payment" Then
                DraccType_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountType
                DrAccountID_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountId
                DrAccountItemID_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).AccountItemId
                DraccountItemName_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).AccountItemName
                DrAccountName_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountName

                If DraccountItemName_Dep <> "" Then
                    DrAccountName_Dep = DraccountItemName_Dep
                End If
            End If
            If cboDepositAccount.Text <> "" Then
                DraccType_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountType
                DrAccountID_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountId
                DrAccountItemID_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).AccountItemId
                DraccountItemName_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).AccountItemName
                DrAccountName_Dep = DirectCast(cboDepositAccount.SelectedItem, accountItem).Account.accountName
                If DraccountItemName_Dep <> "" Then
                    DrAccountName_Dep = DraccountItemName_Dep
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the debit forex rate equal to the bill rate while the billing currency matches the
    ''' debit account's currency (DrCurId). Otherwise txtDrForexRate is left unchanged.
    ''' </summary>
    Private Sub txtBillCurRate_TextChanged(sender As Object, e As EventArgs) Handles txtBillCurRate.TextChanged
        Try

            If CurrencyId = DrCurId Then
                txtDrForexRate.Text = txtBillCurRate.Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCurRate_Click(sender As Object, e As EventArgs) Handles btnCurRate.Click

    End Sub

    ''' <summary>
    ''' Stores the debit account that ApplyMultiWithholdingTax passes to ApplyWHT. A non-empty item
    ''' name takes the place of the account name. Unlike the other account handlers, this one has no
    ''' Try, so an empty selection throws from here.
    ''' </summary>
    Private Sub cboWitholdingTaxAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWitholdingTaxAccount.SelectedIndexChanged
        DraccType_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountType
        DrAccountID_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountId
        DrAccountItemID_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).AccountItemId
        DraccountItemName_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).AccountItemName
        DrAccountName_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountName
        If DraccountItemName_WHT <> "" Then
            DrAccountName_WHT = DraccountItemName_WHT
        End If
    End Sub

    Private Sub txtWHTAmount_TextChanged(sender As Object, e As EventArgs) Handles txtWHTAmount.TextChanged

    End Sub


End Class
