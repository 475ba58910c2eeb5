Imports System.Globalization
Imports LansaVex
Imports BrightIdeasSoftware
Partial Public Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

#Region "Payment Variables"

#End Region

#Region "Procedures and functions"

    ''' <summary>
    ''' Rebuilds the invoice list for every checked client as of the picker's date. For each client
    ''' it adds that client's credits to TotalCredits, loads its invoices and adds its balance to
    ''' TotalBalance. It then writes both totals to labels and reruns calc_totals. In deposit mode
    ''' the loop adds nothing, so both labels show 0.00.
    ''' </summary>
    Sub fillMultiClientByDate()

        ' Items.Clear empties the visible rows and ClearObjects empties the model list that
        ' calc_totals later walks, so invoices from the previous fill are not counted again.
        lvInvoiceList.Items.Clear()
        lvInvoiceList.ClearObjects()
        'invoices are translated using current rate. to avoid incorrect values after fill income
        TotalBalance = 0
        TotalDeposits = 0
        TotalCredits = 0
        Cursor.Current = Cursors.WaitCursor
        lblAmountToReceive.Text = 0
        pnlAmountDue.Visible = False
        lblClientNo.Visible = True
        lblPayMode.Visible = False
        pnlAmtToPay.Visible = True
        txtAmountPaid.Text = ""
        depositpayment = 0
        discounttotal = 0
        ' Deposit mode also hides the amount-paid panel and empties the separate lvInvoices list.
        If chkboxDeposit.Checked Then
            txtAmountPaid.Text = ""
            pnlAmountpaid.Visible = False
            lvInvoices.Items.Clear()
        End If
        Cursor.Current = Cursors.Default

        Try


            For Each Cl As client In lvClients.CheckedObjects
                Dim cl2 As New client(Cl.clientid)
                If chkboxDeposit.Checked = False Then

                    ' Only the date part of the picker is passed, so the time of day never changes
                    ' which credits or invoices are picked up.
                    TotalCredits += ClCredits(Cl.clientid, dtpInvoiceDate.Value.Date)
                    loadinvoicesByDate(Cl.clientid, dtpInvoiceDate.Value.Date)

                    TotalBalance += ClBalance(Cl.clientid)
                    ' lvInvoiceList keeps growing as each client is loaded, so this count covers
                    ' all clients loaded so far, not just the current one.
                    If lvInvoiceList.Items.Count > 1 And lblAmountdue.Text = 0 Then
                        lblAmountPaid.Text = 0
                        lblAmountToReceive.Text = 0
                        lblAmountdue.Text = 0
                        lblCredits.Text = 0
                        lblPreviouscredit.Text = 0
                    End If
                    pnlAmountDue.Visible = True
                    pnlPrevoiuscredits.Visible = True

                End If
            Next
            ' Invariant culture keeps the label format fixed on any machine, e.g. 1234.5 shows as
            ' "1,234.50".
            lblDeposits.Text = TotalCredits.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblCurBal.Text = TotalBalance.ToString("#,0.00", CultureInfo.InvariantCulture)
            ' An exception before this point ends the fill with a message, leaving the deposit
            ' and balance labels unchanged.
            Call calc_totals()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try



    End Sub

    ''' <summary>
    ''' Turning withholding mode on makes invoice rows checkable and unchecks chkbxAccount, so the
    ''' two options are never on together. Turning it off hides the boxes and clears every row
    ''' check, so CheckedObjects is empty for later totals.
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
    ''' The refill runs on CloseUp rather than on ValueChanged, whose handler is empty. The list is
    ''' therefore rebuilt once when the calendar closes, and not while the value changes.
    ''' </summary>
    Private Sub dtpInvoiceDate_CloseUp(sender As Object, e As EventArgs) Handles dtpInvoiceDate.CloseUp
        Try
            Call fillMultiClientByDate()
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
    ''' Records the receiving client and its credit. It proposes a transfer amount equal to that
    ''' client's amount due minus its credit, e.g. due 800 and credit 300 give 500.
    ''' </summary>
    Private Sub cboTransferTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransferTo.SelectedIndexChanged
        transferToClientID = CType(cboTransferTo.SelectedItem, client).clientid
        ToDepAmt = CType(cboTransferTo.SelectedItem, client).credit

        txtTransferAmount.Text = CType(cboTransferTo.SelectedItem, client).AmountDue - ToDepAmt
    End Sub

    ''' <summary>
    ''' FromDepAmt holds the giving client's credit and is the upper limit the transfer button
    ''' checks against.
    ''' </summary>
    Private Sub cboTransferFrom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransferFrom.SelectedIndexChanged
        transferFromClientID = CType(cboTransferFrom.SelectedItem, client).clientid
        FromDepAmt = CType(cboTransferFrom.SelectedItem, client).credit
    End Sub

    ''' <summary>
    ''' Stops without a message when the amount is not a number or is more than the giving client's
    ''' credit, e.g. credit 200 and amount 250. Otherwise it performs the transfer and reloads the
    ''' client list and both combos so the new credit figures appear.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Dim transferAmount As Double
        ' OrElse skips the credit comparison when parsing fails. Parsing uses the current culture.
        If Not Double.TryParse(txtTransferAmount.Text, transferAmount) OrElse Convert.ToDouble(FromDepAmt) < transferAmount Then
            Exit Sub
        End If

        ' Built with zero and empty fields plus a User for myuserid; only its creditTransfer
        ' method is used here.
        Dim ccp = New clientrefundpayment(0, 0, Nothing, Nothing, New User(myuserid), "", Nothing, Nothing, "")
        ccp.creditTransfer(txtTransferAmount.Text, transferFromClientID, transferToClientID)
        LoadClients1()
        cb.loadclients4Payment(cboTransferFrom)
        cb.loadclients4Payment(cboTransferTo)

    End Sub

#End Region

#Region "Invoices"


    ''' <summary>
    ''' Walks every invoice in the list, checked or not, and converts due and invoice amounts with
    ''' each invoice's own exchange rate. For example, due 100 at rate 1.5 adds 150. Discounts are
    ''' added unconverted. An exception stops the loop and keeps the partial sums.
    ''' </summary>
    Private Sub calc_totals()
        Try
            TotalDue = 0
            totalDiscount = 0
            TotalInvoiceAmount = 0
            Dim index As Integer = 1
            For Each anInvoice As clientinvoice In lvInvoiceList.Objects

                TotalDue += anInvoice.amoundue * anInvoice.Currency.exchangerate
                TotalInvoiceAmount += anInvoice.invoiceamount * anInvoice.Currency.exchangerate
                totalDiscount += anInvoice.Discount

            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs before the list draws its groups. For each group it totals invoice amounts, due net of
    ''' credit payments, discounts, credits and amounts paid. It adds one summary row per group to
    ''' lvInvSummary. Because TotalDue, totalDiscount, TotalCredits and TotalAmountPaid are form
    ''' fields reset per group, they end up holding only the last group's figures.
    ''' </summary>
    Private Sub lvInvoiceList_AboutToCreateGroups(sender As Object, e As CreateGroupsEventArgs) Handles lvInvoiceList.AboutToCreateGroups
        Dim totalAmount As Decimal = 0
        Dim name As String = ""
        Dim tempSummaryList As New ArrayList
        For Each gr As BrightIdeasSoftware.OLVGroup In e.Groups
            totalAmount = 0
            TotalDue = 0
            totalDiscount = 0
            TotalCredits = 0
            TotalAmountPaid = 0
            For Each item As OLVListItem In gr.Items
                Dim inv As clientinvoice = CType(item.RowObject, clientinvoice)
                totalAmount += inv.invoiceamount

                ' Credit already paid is taken off the due figure, e.g. due 400 with 100 credit
                ' paid adds 300.
                TotalDue += inv.amoundue - inv.Credit.amountpaid
                totalDiscount += inv.Discount
                ' The currency symbol comes from the last item in the group and is used for that
                ' group's summary row.
                name = inv.Currency.currencysymbol
                TotalCredits += inv.Credit.amountpaid
                TotalAmountPaid += inv.totalamountpaid

            Next
            ' The summary row carries only the group totals: invoice amount, amount paid, amount
            ' due, discount, a currency holding just the symbol, and a credit payment holding
            ' TotalCredits. Every other argument is empty or zero.
            Dim invsum As New clientinvoice(0, totalAmount, Nothing, Nothing, Nothing, "", Nothing, "", "", TotalAmountPaid, TotalDue, "", Nothing, Nothing,
                                        Nothing, Nothing, Nothing, Nothing, Nothing, New freightcurrency(0, "", 0, name, Nothing, Nothing, "", ""), Nothing, totalDiscount, Nothing, Nothing,
                                        New clientcreditpayment(0, TotalCredits, Nothing, Nothing, Nothing, "", Nothing, Nothing, ""), Nothing, Nothing, "", 0, False, Nothing)
            tempSummaryList.Add(invsum)
            ' {0} is the group's existing header. A group headed "USD" with 1500 invoiced and 300
            ' due becomes "(Total Invoice=USD 1,500.00 | Total Amount Due = USD 300.00)", with N
            ' formatting in the current culture.
            gr.Header = String.Format("(Total Invoice={0} {1:N} | Total Amount Due = {0} {2:N})", gr.Header, totalAmount, TotalDue)

        Next
        ' SetObjects replaces the whole summary list with one row per group.
        lvInvSummary.SetObjects(tempSummaryList)
    End Sub

#End Region

#Region "Accounts"



    ''' <summary>
    ''' CurrencyId is set before the rate text changes, so txtBillCurRate's TextChanged handler
    ''' compares the new id with DrCurId. The account lists are then reloaded for the currency, and
    ''' the invoice list is refilled only when at least one client is checked.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtBillCurRate.Text = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
            loadCashTransferFrom()
            lblCurrency.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
            lblAmtPaid.Text = "Amount Received (" & CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol & "):"
            loadCustomerDepositAccount()
            loadAccountReceivables()
            If lvClients.CheckedObjects.Count > 0 Then
                fillMultiClient()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Applies only outside deposit mode. Both ids are zeroed first, so an empty combo or "Apply
    ''' Deposit Payment" mode leaves them at 0. A non-empty item name replaces the account name.
    ''' </summary>
    Private Sub cboTransferFromAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCreditAccount.SelectedIndexChanged
        If chkboxDeposit.Checked = False Then
            Try
                CrAccountID = 0 : CrAccountItemID = 0
                If cboCreditAccount.Text <> "" And btnAdd.Text <> "Apply Deposit Payment" Then
                    CraccType = CType(cboCreditAccount.SelectedItem, accountItem).Account.accountType
                    CrAccountID = CType(cboCreditAccount.SelectedItem, accountItem).Account.accountId
                    CrAccountItemID = CType(cboCreditAccount.SelectedItem, accountItem).AccountItemId
                    CraccountItemName = CType(cboCreditAccount.SelectedItem, accountItem).AccountItemName
                    CrAccountName = CType(cboCreditAccount.SelectedItem, accountItem).Account.accountName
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
    ''' The link's current text decides whether withholding is applied or reversed. Only applying
    ''' clears the amount box afterwards.
    ''' </summary>
    Private Sub lnkWithholdingTax_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkWithholdingTax.LinkClicked
        If lnkWithholdingTax.Text = "Apply Withholding Tax" Then
            Call ApplyMultiWithholdingTax()
            txtWHTAmount.Text = ""
        ElseIf lnkWithholdingTax.Text = "Reverse Withholding Tax" Then
            Call ApplyMultiReverseWithholdingTax()
        End If
    End Sub

    ''' <summary>
    ''' In deposit mode the selection fills the Cr* fields; otherwise the Cr ids stay 0. The last
    ''' block sets the _Dep fields whenever the combo has text, whatever the mode, so those fields
    ''' always follow the current selection.
    ''' </summary>
    Private Sub cboDepositAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDepositAccount.SelectedIndexChanged
        Try
            CrAccountID = 0 : CrAccountItemID = 0
            If cboDepositAccount.Text <> "" And chkboxDeposit.Checked Then

                CraccType = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountType
                CrAccountID = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemId
                CraccountItemName = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemName
                CrAccountName = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountName
                If CraccountItemName <> "" Then
                    CrAccountName = CraccountItemName
                End If
            ElseIf chkboxDeposit.Checked = False And btnAdd.Text = "Apply Deposit Payment" Then
                'Direct
                DraccType_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountType
                DrAccountID_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountId
                DrAccountItemID_Dep = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemId
                DraccountItemName_Dep = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemName
                DrAccountName_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountName
                If DraccountItemName_Dep <> "" Then
                    DrAccountName_Dep = DraccountItemName_Dep
                End If
            End If
            If cboDepositAccount.Text <> "" Then
                'Direct
                DraccType_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountType
                DrAccountID_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountId
                DrAccountItemID_Dep = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemId
                DraccountItemName_Dep = CType(cboDepositAccount.SelectedItem, accountItem).AccountItemName
                DrAccountName_Dep = CType(cboDepositAccount.SelectedItem, accountItem).Account.accountName
                If DraccountItemName_Dep <> "" Then
                    DrAccountName_Dep = DraccountItemName_Dep
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The debit forex rate follows the billing rate only while the billing currency equals
    ''' DrCurId.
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
    ''' Records the withholding-tax debit account. A non-empty item name replaces the account name
    ''' shown.
    ''' </summary>
    Private Sub cboWitholdingTaxAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWitholdingTaxAccount.SelectedIndexChanged

        'Direct
        DraccType_WHT = CType(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountType
        DrAccountID_WHT = CType(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountId
        DrAccountItemID_WHT = CType(cboWitholdingTaxAccount.SelectedItem, accountItem).AccountItemId
        DraccountItemName_WHT = CType(cboWitholdingTaxAccount.SelectedItem, accountItem).AccountItemName
        DrAccountName_WHT = CType(cboWitholdingTaxAccount.SelectedItem, accountItem).Account.accountName
        If DraccountItemName_WHT <> "" Then
            DrAccountName_WHT = DraccountItemName_WHT
        End If
    End Sub

    Private Sub txtWHTAmount_TextChanged(sender As Object, e As EventArgs) Handles txtWHTAmount.TextChanged
    End Sub

    ''' <summary>
    ''' Checks and applies edits to the paid and wht columns and keeps amount due consistent. Edits
    ''' cancelled by the checks exit before the totals rerun. Every other edit, including
    ''' non-numeric text and other columns, still reruns InvoiceItemSelections.
    ''' </summary>
    Private Sub lvInvoiceList_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvInvoiceList.CellEditFinishing
        If TypeOf e.RowObject Is clientinvoice Then
            Dim inv As clientinvoice = CType(e.RowObject, clientinvoice)
            If e.Column.AspectName = "totalamountpaid" Then
                Dim NewCost As Decimal
                If Decimal.TryParse(e.Control.Text, NewCost) Then
                    'handle changes

                    If NewCost > inv.invoiceamount Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    inv.totalamountpaid = NewCost
                    If chkbxUseAmtDueAsWHT.Checked = True Then
                        inv.wht = inv.invoiceamount - NewCost
                        inv.amoundue = inv.invoiceamount - (NewCost + inv.wht)
                    Else
                        inv.amoundue = inv.invoiceamount - NewCost
                    End If

                    ' Refreshes every row, not just the edited one, so the recalculated due and
                    ' wht values are redrawn.
                    lvInvoiceList.RefreshObjects(lvInvoiceList.Objects)
                End If
            End If

            If e.Column.AspectName = "wht" Then
                Dim newWHT As Decimal
                If Decimal.TryParse(e.Control.Text, newWHT) Then
                    ' This test adds back the stored wht and takes off the new value.
                    If 0 > inv.amoundue + inv.wht - newWHT Then
                        e.Cancel = True

                        Exit Sub
                    End If
                    'handle changes
                    ' Example: due 500, entering wht 50 leaves due 450 and wht 50.
                    inv.amoundue = inv.amoundue + inv.wht - newWHT
                    inv.wht = newWHT

                    lvInvoiceList.RefreshObjects(lvInvoiceList.Objects)
                End If
            End If
        End If
        InvoiceItemSelections()
    End Sub

    Private Sub lvInvoiceList_CellEditStarting(sender As Object, e As CellEditEventArgs) Handles lvInvoiceList.CellEditStarting

        ' The invoice amount column is read-only: the editor never opens for it.
        If e.Column.AspectName = "invoiceamount" Then
            e.Cancel = True
        End If

    End Sub


    Private Sub cboHouseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHouseBL.SelectedIndexChanged
        txtHouseBL.Text = cboHouseBL.Text
    End Sub


    Private Sub lvInvoiceList_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvInvoiceList.ItemChecked
        InvoiceItemSelections()
    End Sub

    ''' <summary>
    ''' Totals the checked invoice rows into the labels and payment fields. In select-invoices mode
    ''' it adds up amounts, paid, wht and house credits, and joins each row's bill of lading into
    ''' the notes. Otherwise it only adds wht into _whtAmt and enables the withholding link. In that
    ''' case the other totals stay 0, so amount to receive shows 0.00.
    ''' </summary>
    Private Sub InvoiceItemSelections()
        Try
            Dim notes As String = ""
            Dim whtAmount As Decimal = 0, inkID As Integer

            TotalAmountDue = 0
            TotalInvoiceAmount = 0
            TotalAmountPaid = 0
            TotalHouseCredits = 0
            Dim invCurSymbol As String = ""
            _whtAmt = 0
            For Each inv As clientinvoice In lvInvoiceList.CheckedObjects
                With inv

                    ' The mode is read inside the loop, so with no checked rows neither branch
                    ' runs and the link's enabled state is left as it was.
                    If chkbxSelectInvoices.Checked = True Then
                        lnkWithholdingTax.Enabled = False
                        TotalInvoiceAmount += .invoiceamount
                        ' Amount due already holds the figure net of withholding tax, so wht is
                        ' not taken off again.
                        TotalAmountDue += .amoundue
                        TotalAmountPaid += .totalamountpaid
                        TotalHouseCredits += ClHouseCredits(inv.norrarix.norrarixid)
                        btnAdd.Text = "&Save Payment"
                        whtAmount += .wht
                        If TotalAmountPaid > 0 Then
                            pnlAmountpaid.Visible = True
                        End If
                        pnlMain.Enabled = True
                        pnlAmountDue.Enabled = True
                        txtAmountPaid.Enabled = True
                        ' Bills of lading are joined with single spaces, e.g. two rows give "BL1
                        ' BL2".
                        If notes = "" Then
                            notes = inv.norrarix.billoflading
                        Else
                            notes &= " " & inv.norrarix.billoflading
                        End If
                        inkID = .Currency.freightcurrencyid
                        invCurSymbol = .Currency.currencysymbol
                    Else
                        lnkWithholdingTax.Enabled = True
                        _whtAmt += .wht
                    End If
                End With
            Next
            ' Currency id and symbol come from the last checked invoice, so with mixed currencies
            ' the last one wins. With no checked rows they become 0 and empty.
            CurrencyId = inkID
            cboCurrency.Text = invCurSymbol
            ' Outside select mode whtAmount stays 0 and the box shows 0, while the withholding sum
            ' is held in _whtAmt instead.
            txtWHTAmount.Text = whtAmount
            txtPayNotes.Text = notes
            lblCredits.Text = TotalHouseCredits.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblAmountdue.Text = TotalAmountDue.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblInvoiceAmount.Text = TotalInvoiceAmount.ToString("#,0.00", CultureInfo.InvariantCulture)
            lblAmountPaid.Text = TotalAmountPaid.ToString("#,0.00", CultureInfo.InvariantCulture)
            If chkbxSelectInvoices.Checked = True Then
                ' In select mode the amount to receive equals the total already entered as paid.
                ' The other branch subtracts paid and house credits from the invoice total.
                lblAmountToReceive.Text = TotalAmountPaid.ToString("#,0.00", CultureInfo.InvariantCulture)
                txtAmountPaid.Text = TotalAmountPaid
            Else
                lblAmountToReceive.Text = (TotalInvoiceAmount - TotalAmountPaid - TotalHouseCredits).ToString("#,0.00", CultureInfo.InvariantCulture)
            End If
        Catch ex As Exception

        End Try

    End Sub


#End Region

End Class
