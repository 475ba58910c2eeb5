' Runs the expense and cheque payment form: the load handler fills the lookup combos, sets the
' default currency and the list, and the selection handlers copy the chosen item's ids into
' form-level fields such as the credit account, bank, debit account, charge, client and vendor.
' The expense pick decides which detail panels (car numbers, yard, customer account, bill) are
' visible. The Activated handler and the bill-of-lading lookups then fill those panels from values
' other forms leave in shared variables. The Exit/Cancel button and the double-click handler
' switch the form between its idle and edit states, using the button captions to tell which state
' it is in.
Imports FreightUI.modules
Imports FreightUI.ModMain

Imports LansaVex
Imports System.IO
Imports Path = System.IO.Path
Imports System.Runtime.CompilerServices
Imports Microsoft.Reporting.WinForms


Imports System.Drawing.Printing
Imports System.Threading.Tasks.Task
Imports System.Runtime.CompilerServices.RuntimeHelpers
Partial Public Class UIExpenseChequePayments
    Inherits System.Windows.Forms.Form

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            ' The caption is the state flag: "E&xit" means idle, so the form closes; any other
            ' caption (such as "&Cancel", set on entering edit mode) means an edit is open, and
            ' this branch clears it and restores the idle layout.
            Select Case btnExit.Text = "E&xit"
                Case True
                    Me.Close()
                Case False
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvAccountsCur.Enabled = True
                    ' Clearing the flag and disabling Delete keeps a later delete from acting on
                    ' the record that was just abandoned.
                    DeleteContainerFlag = False
                    btnDelete.Enabled = False

            End Select
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Nothing is deleted unless the user answers Yes; deleteInfo runs before worker is
        ' started, and any exception from either is swallowed.
        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then
            Try
                deleteInfo()
                worker.Start()
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Enters edit mode, the reverse of the Cancel branch of btnExit_Click: it unlocks the entry
    ''' panel, relabels Add and Exit, and locks the account list so the selection can't change while
    ''' editing.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs)
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            cboExpDescription.Focus()
            btnExit.Text = "&Cancel"
            lvAccountsCur.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub Addotherexpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The charge-adding button shows only when ModMain.ChartOfAccounts is True; an Admin user
        ' group hides it again further down.
        If ModMain.ChartOfAccounts = True Then
            btnAddExpenses.Visible = True
        Else
            btnAddExpenses.Visible = False
        End If
        loadcurrencies()

        Dim mycurr As New LansaVex.currency(0, "")
        ' Builds a User from ModMain.myuserid with fixed flags; the resulting client object is
        ' created here and is not used again in this handler.
        Dim myuser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        Dim mycustomeracc As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", myuser, "", 0D, False, "", "", Nothing, 0D)
        ' selectcurrency returns the currency object whose id and name become CurrencyId and the
        ' combo text; CurrencyId later filters the expense charges and pay-from accounts.
        mycurr = mycurr.selectcurrency()
        CurrencyId = mycurr.currencyid
        cboCurrency.Text = mycurr.currencyname
        If UserGroup = "Admin" Then
            btnRecipient.Visible = False
            btnAddExpenses.Visible = False
            btnDelete.Visible = False
        End If
        ' Saves only the date part of the picker, dropping the time of day.
        todayDate = dtpDate.Value.Date
        Try
            cb.LoadAllEmployees(cboRecipient)

            ' Drivers are loaded only if the company-truck box is already checked when the form
            ' loads; the box is then cleared.
            If chkbxCompanytruck.Checked = True Then
                cb.loadDriverEmployees(cboDriver)
            End If

            chkbxCompanytruck.Checked = False
            cb.loadOutSideCarNumbers(CboCarNumber)
            cb.loadDestinationSale(cboOrigin)
            cb.loadDestinationSale(cboDestination)
            cb.loadclients(cboTransClient)
            cb.loadDestinationSale(cboYardDestination)
            ' cboCurrency is reloaded here, so the default currency is applied again below to keep
            ' its text, CurrencyId and lblCur in step with the new list.
            cb.loadfreightcurrencies(cboCurrency)
            Dim mybtncur As New currency(0, "")
            CurrencyId = mybtncur.selectcurrency.currencyid
            cboCurrency.Text = mybtncur.selectcurrency.currencyname
            lblCur.Text = mybtncur.selectcurrency.currencyname
            fill_Listview()

            ''''''''transfer''''''''
            If destN.Length = 0 Then
                cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            Else
                pnlCarNumbers.Visible = True
                txtBLNo.Text = TransRef
                CboCarNumber.Text = vehNumber
                cboOrigin.Text = origN
                cboDestination.Text = destN
                cb.loadExpenseCharges(cboExpDescription, CurrencyId)

            End If

            cb.loadDestinationSale(cboYardDestination)
            ' Called after CurrencyId is set, because the pay-from accounts are filtered by it.
            loadTransferFrom()
            ' A sea-freight company default hides the airline option and an air-freight default
            ' hides the shipping-line option; any other value leaves both visible.
            If CompanyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf CompanyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If
        Catch ex As Exception
        End Try

    End Sub
    Private Sub VoucherCheck()
        ' Puts a reminder on txtBLNo whenever the amount box gets focus; the mark stays until
        ' myerrors or another SetError call replaces it.
        ErrorProvider1.SetError(txtBLNo, "Is Voucher No. Correct?")
    End Sub
    Private Sub loadTransferFrom()
        Dim loader As New loadsticombos
        loader.loadPayFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The credit ids are reset first, so an empty selection leaves them at zero rather
            ' than at the previous account's values.
            CrAccountID = 0
            CrAccountItemID = 0
            If cboCashTransfer.SelectedItem IsNot Nothing Then
                CraccType = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                CrAccountID = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                AccountItemName = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemName
                AccountName = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountName
                Dim loader As New loadsticombos
                ' Treated as a bank account if the item name has "CHECKING", "bank" or "account",
                ' the account name has "BANK", or the account type has "bank", in any case. For
                ' example an item named "Current Account" matches on "account" and loads checking
                ' banks.
                If AccountItemName.ToUpper.Contains("CHECKING") Or AccountName.ToUpper.Contains("BANK") Or CraccType.ToLower.Contains("bank") Or AccountItemName.ToLower.Contains("bank") Or AccountItemName.ToLower.Contains("account") Then
                    loader.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                    ' The first bank in the reloaded list sets checkBankID, bankid and bankCurID;
                    ' if the list leaves nothing selected the cast throws and the Catch skips the
                    ' rest, including CrAccountName.
                    checkBankID = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    bankid = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    bankCurID = DirectCast(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                    cboCashBank.Enabled = True
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                    loader.loadSavingsbanks(cboCashBank, CurrencyId)
                    checkBankID = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    bankCurID = DirectCast(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                    cboCashBank.Enabled = True
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                ElseIf AccountItemName.ToLower = "Cash".ToLower Or AccountName.ToLower.Contains("cash") Then
                    bankid = 0
                    checkBankID = 0
                    pnlCheque.Visible = False
                Else
                    cboCashBank.DataSource = Nothing
                    cboCashBank.Items.Clear()
                    cboCashBank.Enabled = False
                    checkBankID = 0
                End If
            End If
            ' The item name wins when present. Item "Petty Cash" under account "Cash" gives "Petty
            ' Cash"; an empty item name falls back to "Cash".
            If AccountItemName.Length > 0 Then CrAccountName = AccountItemName Else CrAccountName = AccountName
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each checked control gets a message when its text is exactly empty and has its mark cleared
    ''' otherwise; text of only spaces counts as filled.
    ''' </summary>
    Private Sub myerrors()
        If txtBLNo.Text = "" Then
            ErrorProvider1.SetError(txtBLNo, "Please enter BL No.")
        Else
            ErrorProvider1.SetError(txtBLNo, "")
        End If
        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If
        If cboExpDescription.Text = "" Then
            ErrorProvider1.SetError(cboExpDescription, "Please select expense")
        Else
            ErrorProvider1.SetError(cboExpDescription, "")
        End If
        If cboDriver.Text = "" Then
            ErrorProvider1.SetError(cboDriver, "Please select Driver")
        Else
            ErrorProvider1.SetError(cboDriver, "")
        End If
        If CboCarNumber.Text = "" Then
            ErrorProvider1.SetError(CboCarNumber, "Please select or enter car number")
        Else
            ErrorProvider1.SetError(CboCarNumber, "")
        End If
        If cboRecipient.Text = "" Then
            ErrorProvider1.SetError(cboRecipient, "Please select recipient")
        Else
            ErrorProvider1.SetError(cboRecipient, "")
        End If
        If cboDestination.Text = "" Then
            ErrorProvider1.SetError(cboDestination, "Please select Destination")
        Else
            ErrorProvider1.SetError(cboDestination, "")
        End If
    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvAccountsCur.KeyUp
        ' Arrow keys move the selection without clicking, so the click handler is replayed to keep
        ' the form in step with the highlighted row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvAccountsCur_Click(sender, e)
        End If
        If e.KeyCode = Keys.Delete Then
            ' PerformClick raises Click only when the button can be selected, so the key does
            ' nothing while Delete is disabled or hidden; otherwise the normal confirmation still
            ' appears.
            btnDelete.PerformClick()
        End If
    End Sub

    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click
        ' After the modal dialog closes the expense charges are reloaded for CurrencyId, so a
        ' charge added in the dialog appears in the list. Both branches make the same call.
        Dim UICharges As New UIAddcharges
        UICharges.ShowDialog()
        Dim loader As New loadsticombos
        If destN.Length > 0 Then
            loader.loadExpenseCharges(cboExpDescription, CurrencyId)
        Else
            loader.loadExpenseCharges(cboExpDescription, CurrencyId)
        End If

    End Sub

    ''' <summary>
    ''' This is bound to SelectedIndexChanged alone, so one pick runs it once. A SelectedItem of Nothing throws
    ''' at the first DirectCast, and the Catch leaves every field as it was.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpDescription.SelectedIndexChanged
        Try
            ' Copies the selected charge's id, type, account item id and account id into a new
            ' charge; only its chargeid and type are read back.
            Dim exp As New charge(DirectCast(cboExpDescription.SelectedItem, charge).chargeid, "", DirectCast(cboExpDescription.SelectedItem, charge).type, 0, 0D, Nothing, 0D, Nothing, Nothing, New accountItem(DirectCast(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId, "", "", 0D, Nothing, ""), New LansaVex.account(DirectCast(cboExpDescription.SelectedItem, charge).Account.accountId, "", "", 0D, Nothing, Nothing, "", "", 0D, 0D, Nothing, "", "", ""), "", "", Nothing, 0D, Nothing, "", False, Nothing)
            chrgID = exp.chargeid
            chargeType = exp.type
            DrAccountID = DirectCast(cboExpDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = DirectCast(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = DirectCast(cboExpDescription.SelectedItem, charge).taxable
            ' The house and master ids are zeroed on every pick, so they only hold values found by
            ' a bill-of-lading lookup made after this expense was chosen.
            ohid = 0
            myomid = 0
            customerAcc = DirectCast(cboExpDescription.SelectedItem, charge).Account.accountName
            customerAccItem = DirectCast(cboExpDescription.SelectedItem, charge).accountItem.AccountItemName
            expenseid = DirectCast(cboExpDescription.SelectedItem, charge).chargeid

            ' A billable charge outside transportation ticks the Billable box; otherwise vendorid
            ' is cleared, and the box keeps whatever state it had.
            If DirectCast(cboExpDescription.SelectedItem, charge).Billable = True And Not (customerAcc.ToUpper.Contains("TRANSPORTATION")) Then
                chkbxBillable.Checked = True
            Else
                vendorid = 0
            End If

            ' "TRANSPORT" also matches every "TRANSPORTATION" name; transport expenses hide the
            ' customer and bill panels, default the origin to "TEMA", and drop any client or house
            ' link.
            If customerAcc.ToUpper.Contains("TRANSPORTATION") Or customerAcc.ToUpper.Contains("TRANSPORT") Then
                pnlCustomerAccount.Visible = False
                pnlCarNumbers.Visible = True
                pnlBill.Visible = False
                cboOrigin.Text = "TEMA"
                txtHouseBL.Text = ""
                ohid = 0
                clientid = 0
                myomid = 0
            Else
                pnlCarNumbers.Visible = False
            End If
            ' Yard and operational checks use exact, case-sensitive account names, so "yard
            ' expenses" would not match.
            If customerAcc = "Yard Expenses" Or customerAcc = "Yard Expense" Then
                pnlYard.Visible = True
                loadYards()
            Else
                pnlYard.Visible = False
            End If
            If customerAcc = "Operational Expenses" Or customerAcc = "Operational Expense" Then
                pnlCustomerAccount.Visible = True
                pnlBill.Visible = False

            Else
                pnlOperationalExpenses.Visible = False
            End If

            ' Re-enables the amount box if an earlier step disabled it, and clears the house BL
            ' and not-found notice with it.
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
                txtHouseBL.Text = ""
                pnlHouseNotFound.Visible = False
            End If

            ' Any expense whose text has "container deposit" opens the deposit form modally before
            ' this handler returns.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                Dim addepositform As New UICompanyDeposit
                addepositform.ShowDialog()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtBOL_Leave(sender As Object, e As EventArgs) Handles txtHouseBL.LostFocus
        Try
            ' An empty box skips the lookup. A house with no ocean master counts as not found: the
            ' notice shows and focus goes back to the box.
            If txtHouseBL.Text.Length > 0 Then
                Dim myhouse As New norrarix
                myhouse = myhouse.selectHouseByHseLading(txtHouseBL.Text)
                If myhouse.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    txtClientName.Text = myhouse.consignee.name + " [" + myhouse.consignee.clientnumber + " ]"
                    clientid = myhouse.consignee.clientid
                    ohid = myhouse.norrarixid
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                End If
            End If
        Catch ex As Exception
        End Try
        ' Runs even when the lookup above was skipped or failed, so it searches with whatever ohid
        ' holds, zero included; myomid changes only when a master is returned.
        Try
            Dim myoc As New OceanMaster
            myoc = myoc.selectmasteridbyHBL(ohid)
            If Not myoc Is Nothing Then
                myomid = myoc.oceanmasterid
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCashFloat_Click(sender As Object, e As EventArgs) Handles btnCashFloat.Click
        addBankDeposit.ShowDialog()

    End Sub

    Private Sub frmotherexpenses_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        Dim myds As New daystartamount
        ' Other forms leave a new bill of lading here; it goes into whichever panels are visible,
        ' customer account before yard, and is cleared so it is applied only once.
        If NewBillofLading <> "" Then
            If pnlCustomerAccount.Visible Then
                txtHouseBL.Text = NewBillofLading
            ElseIf pnlYard.Visible Then
                txtBLYard.Text = NewBillofLading
            Else
                txtHouseBL.Text = ""
            End If
            If pnlCarNumbers.Visible Then
                txtBLNo.Text = NewBillofLading
            Else : txtBLNo.Text = ""
            End If

            If pnlOperationalExpenses.Visible Then
                txtOpExpensesBL.Text = NewBillofLading
            Else : txtOpExpensesBL.Text = ""
            End If
            NewBillofLading = ""
        End If
        ' An agent name left by another form fills the vendor text once and is then cleared.
        If NewAgentName <> "" Then
            cboVendor.Text = NewAgentName
            NewAgentName = ""
        End If
        ' A pending transfer amount fills the box only if it is still empty, and is reset to zero
        ' either way once used.
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = transAmount
            transAmount = 0D
        End If
    End Sub

    Private Sub btnChargesDescription_Click(sender As Object, e As EventArgs) Handles btnChargesDescription.Click
        ' Uses the form's default instance modally, then reloads the charges so new entries show.
        UIAddcharges.ShowDialog()
        Dim load As New loadsticombos
        load.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub

    Private Sub btnOfficeExpenses_Click(sender As Object, e As EventArgs) Handles btnOfficeExpenses.Click
        AddExpensesDescription.ShowDialog()
    End Sub

    Private Sub btnPayVoucher_Click(sender As Object, e As EventArgs) Handles btnPayVoucher.Click
        ' Opened modelessly, so this form stays usable while the voucher is open for transid and
        ' cust.
        Dim uipayvoucher As New UIPayVoucher(transid, cust)
        uipayvoucher.Show()
    End Sub

    Private Sub dtpDate_CloseUp(sender As Object, e As EventArgs) Handles dtpDate.CloseUp
        ' The list is refreshed through fill_Listview each time the date picker drop-down closes.
        fill_Listview()
    End Sub


    Private Sub txtHouseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtHouseBL.KeyUp
        Try
            ' Does the same house lookup as leaving the box, on Enter, and also records the
            ' master's shipping line name in shipline.
            If e.KeyCode = Keys.Enter Then

                If txtHouseBL.Text.Length > 0 Then
                    Dim myhouse As New norrarix
                    myhouse = myhouse.selectHouseByHseLading(txtHouseBL.Text)
                    If myhouse.oceanmaster Is Nothing Then
                        pnlHouseNotFound.Visible = True
                        txtHouseBL.Focus()
                        pnlClientname.Visible = False
                    Else
                        txtClientName.Text = myhouse.consignee.name + " [" + myhouse.consignee.clientnumber + " ]"
                        clientid = myhouse.consignee.clientid
                        ohid = myhouse.norrarixid
                        ' shipline is what rbShippingLine_CheckedChanged later writes into the
                        ' vendor combo.
                        shipline = myhouse.oceanmaster.shippingline.name
                        pnlClientname.Visible = True
                        pnlHouseNotFound.Visible = False
                    End If
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PayVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PayVoucherToolStripMenuItem.Click
        btnPayVoucher.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter in the amount box submits through the Add button and moves focus to it.
    ''' </summary>
    Private Sub txtAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Dim newentryz As New NewEntry
        newentryz.ShowDialog()
    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecipient.SelectedIndexChanged, cboRecipient.SelectionChangeCommitted
        'check if recipient based on employees or agents
        If rbOtherRecipient.Checked Then
            vendorid = DirectCast(cboRecipient.SelectedItem, shippingagent).shippingagentid
            vendortype = "a"c
        End If
    End Sub

    Private Sub lvBills_Click(sender As Object, e As EventArgs) Handles lvBills.Click
        Try
            ' Column 1 holds the amount due and column 3 the bill id; with no row selected the
            ' index throws and the Catch leaves billid unchanged.
            Dim item As ListViewItem = lvBills.SelectedItems(0)
            lblOldAmountDue.Text = item.SubItems(1).Text
            billid = item.SubItems(3).Text
            item = Nothing
            rbPayBill.Checked = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try
            ' A text with no matching item leaves SelectedItem as Nothing, the cast throws, and
            ' transCustID keeps its old value.
            transCustID = DirectCast(cboTransClient.SelectedItem, client).clientid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rbShippingLine_CheckedChanged(sender As Object, e As EventArgs) Handles rbShippingLine.CheckedChanged
        ' Runs when this option is checked or unchecked; on unchecking, the agent or airline list
        ' is loaded for whichever option took over, and rbAgent_CheckedChanged may load agents
        ' again.
        If rbShippingLine.Checked Then
            loadshippinglines()
            cboVendor.Text = shipline
        ElseIf rbAgent.Checked Then
            loadagents()
        ElseIf rbAirline.Checked Then
            loadAirlines()
        End If
    End Sub
    Private Sub loadshippinglines()
        cb.myshippinglines(cboVendor, myuserid)
    End Sub
    Private Sub loadAirlines()
        cb.LoadAirlines(cboVendor, myuserid)
    End Sub
    Private Sub loadagents()
        Dim loadacc As New loadsticombos
        loadacc.loadagents(cboVendor)
    End Sub
    Private Sub loadGeneralagents()
        Dim loadacc As New loadsticombos
        loadacc.loadagents(CboGeneralVendor)
    End Sub
    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            ' The vendor type is 's' for a shipping line and 'a' otherwise; the chosen name is
            ' then copied into the general vendor combo.
            If rbShippingLine.Checked Then
                vendorid = DirectCast(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"c
            Else
                vendorid = DirectCast(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
            CboGeneralVendor.Text = cboVendor.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub rbAgent_CheckedChanged(sender As Object, e As EventArgs) Handles rbAgent.CheckedChanged
        Try
            If rbAgent.Checked Then
                loadagents()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_TextChanged(sender As Object, e As EventArgs) Handles cboTransClient.TextChanged
        ' Clearing the client text reloads cboDestination with all clients and zeroes transCustID.
        If cboTransClient.Text = "" Then
            Dim loadclient As New loadsticombos
            loadclient.loadAllclients(cboDestination)
            cboDestination.Text = ""
            transCustID = 0
        End If
    End Sub

    Private Sub txtAmount_Enter(sender As Object, e As EventArgs) Handles txtAmount.GotFocus
        VoucherCheck()
    End Sub

    Private Sub lnkBalance_LinkClicked(sender As Object, e As EventArgs)

        Try
            ' Passes the click to the cash-float button, which opens the bank deposit dialog.
            btnCashFloat.PerformClick()
        Catch ex As Exception
        End Try

    End Sub
End Class
