' Drives a form that records expense payments made either by cheque from a bank account or from
' cash. The caption of btnAdd works as the form's mode (Add, Edit, Update, Save): it unlocks the
' entry panel, checks the inputs and calls saveInfo or updateInfo. The caption of btnExit chooses
' between closing the form and cancelling back to browse mode. Picking a credit account in
' cboCashTransfer sets up either the cheque path (bank list, bankid, bankCurID) or the cash path
' (pnlCashInHand shown, bankid zero), and the visibility of that panel later decides which Save
' checks apply. Form-level fields such as transNo, oldamount, bankid, CurrencyId and customerAcc
' are shared by these handlers and by the rest of the class.
Imports LansaVex
Imports FreightUI.ExchangeCurrency
Partial Public Class UIExpenseChequePaymentsMultiExpenses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a placeholder companyexpenses object only so it can call deleteChequetransaction for
    ''' transNo. oldamount is copied onto it first, so the object carries the amount being removed.
    ''' A return value of 0 is shown as failure and any other value as success. Either way, the form
    ''' then goes back to browse mode: the list is enabled and refilled, the entry panel is locked,
    ''' the captions return to Add and Exit, and Delete is disabled.
    ''' </summary>
    Private Sub deleteInfo()
        Dim com As New companyexpenses(0, Nothing, 0D, Nothing, 0, "", Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        com.oldamount = oldamount
        If com.deleteChequetransaction(transNo) = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        lvAccountsCur.Enabled = True
        fill_Listview()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Resets the entry controls for a new entry: Staff becomes the default recipient type, and the
    ''' vendor, shipping-line, list and general-agent data are reloaded. It also sets vendorid,
    ''' omid, transid and transNo back to zero, so a later Save or Delete cannot reuse the ids of
    ''' the previous record.
    ''' </summary>
    Private Sub cleaner()
        Dim cbx As New loadsticombos
        rbStaff.Checked = True
        txtAmount.Text = ""
        txtHouseBL.Text = ""
        txtClientName.Text = ""
        rbAgent.Checked = False
        rbShippingLine.Checked = False
        cbx.myshippinglines(cboVendor, myuserid)
        txtChequeNo.Text = ""
        loadshippinglines()
        fill_Listview()
        loadGeneralagents()
        vendorid = 0
        omid = 0
        transid = 0
        transNo = 0
        txtBLNo.Text = ""
        pnlCarNumbers.Visible = False
        pnlCustomerAccount.Visible = False
        chkbxCompanytruck.Checked = False

        cboDriver.Text = ""
    End Sub
    ''' <summary>
    ''' Records a petty-cash payment against bill billid, with the amount capped at what is still
    ''' due. For example, txtAmount 500 with lblOldAmountDue 320 pays 320, while txtAmount 200 pays
    ''' 200. CDec throws if either label or text box is empty or not numeric.
    ''' </summary>
    Private Sub paybill()
        Dim ac As New billpayment(0, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, "", "")
        Dim bil As New bill(billid, 0D, 0D, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", Date.MinValue, 0D, Nothing, 0, 0D, Nothing, Nothing, 0D)
        ac.userdetail = auser
        If CDec(txtAmount.Text) > CDec(lblOldAmountDue.Text) Then
            ac.amountpaid = CDec(lblOldAmountDue.Text)
        Else
            ac.amountpaid = CDec(txtAmount.Text.Trim)
        End If
        ac.billamountdue = CDec(lblOldAmountDue.Text)

        ac.datepaid = dtpDate.Value.Date
        ac.mybill = bil
        ac.paymentmode = "Petty Cash"
        ' bankid and chequeNo are cleared before the call, so the payment goes through with bank 0
        ' and cheque number 0.
        bankid = 0
        chequeNo = ""
        ' On success the bill list is emptied and the bill panel is hidden. On failure both stay
        ' as they were.
        If ac.addbillpayment(If(chequeNo = "", 0, CInt(chequeNo)), bankid, billid) Then
            lvBills.Items.Clear()
            pnlBill.Visible = False
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The button caption is the state machine. Its text must match these literals exactly,
            ' including the ampersand, or no Case runs.
            Select Case btnAdd.Text
                Case "&Add"
                    cboExpDescription.Enabled = True
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False
                    DeleteContainerFlag = False
                    lblSaveResults.Text = ""
                Case "&Edit"
                    ' Keeps the amount from before the edit. deleteInfo passes oldamount on with
                    ' the delete call.
                    oldamount = txtAmount.Text
                    DeleteContainerFlag = True
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False
                    ' customerAcc is set by the expense-charge handler. The car-number panel
                    ' appears in Edit only when that account name contains "transport".
                    If customerAcc.ToLower.Contains("transport") Then
                        pnlCarNumbers.Visible = True
                        DeleteContainerFlag = True
                    Else
                        pnlCarNumbers.Visible = False
                    End If
                Case "&Update"
                    ' A vendor is required only while the customer-account panel is shown.
                    If cboVendor.Text = "" And pnlCustomerAccount.Visible Then
                        MsgBox("Please select shippingagent")
                        Exit Sub
                    ElseIf txtChequeNo.Text = "" And Not pnlCashInHand.Visible Or cboRecipient.Text = "" Then
                        MsgBox("Please enter Cheque Number and Select Recipient")
                        Exit Sub
                    End If
                    updateInfo()
                    DeleteContainerFlag = False
                    lvAccountsCur.Enabled = True
                Case "&Save"
                    NewBillofLading = ""
                    ' If a house BL has been entered, the user must also choose agent or shipping
                    ' line.
                    If txtHouseBL.TextLength > 0 And Not rbAgent.Checked And Not rbShippingLine.Checked Then
                        lblSaveResults.Text = "Please select shippingagent"
                        Exit Sub
                    ElseIf bankid = 0 And Not pnlCashInHand.Visible Then
                        MsgBox("Please select bank")
                        Exit Sub
                    End If
                    ' The confirmation comes before the currency and cheque checks, so the user
                    ' can answer Yes and still be stopped. For example, CurrencyId 1 with
                    ' bankCurID 2 on the cheque path is rejected after the prompt.
                    If MsgBox("Is the Amount, Cheque No and Bank correct?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm Amount") = MsgBoxResult.No Then
                        Exit Sub
                    ElseIf CurrencyId <> bankCurID And Not pnlCashInHand.Visible Then
                        MsgBox("Bank Currency different from transaction Currency", MsgBoxStyle.Information, "Currency")
                        Exit Sub
                    ElseIf txtChequeNo.Text = "" And Not pnlCashInHand.Visible Or cboRecipient.Text = "" Then
                        MsgBox("Please enter Cheque Number and Select Recipient")
                        Exit Sub
                    End If
                    ' The list is refilled after saveInfo so the new record shows, and the list is
                    ' unlocked again for selection.
                    saveInfo()

                    fill_Listview()
                    lvAccountsCur.Enabled = True
                    btnDelete.Enabled = False
                    DeleteContainerFlag = False
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One-shot timer: it clears both result labels on its first tick and then stops itself.
    ''' btnDelete starts it after a delete so the message fades out.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' "E&amp;xit" closes the form. Any other caption (the Cancel state) throws away the entry
    ''' through cleaner and puts back the browse-mode captions and control states.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            Select Case btnExit.Text
                Case "E&xit"
                    Me.Close()

                Case Else
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvAccountsCur.Enabled = True
                    DeleteContainerFlag = False
                    btnDelete.Enabled = False
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletion happens only after the Yes answer. The timer then clears the result message shown
    ''' by deleteInfo.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
                worker.Start()
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Switches to Update mode without changing any loaded values, unlocking the panel and locking
    ''' the list.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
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

    ''' <summary>
    ''' The default currency from selectcurrency sets CurrencyId. The expense charges and
    ''' transfer-from accounts are filtered by that value, so it must be set before
    ''' loadExpenseCharges and loadTransferFrom run.
    ''' </summary>
    Private Sub Addotherexpenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadcurrencies()

        Dim c As New currency(0, "")
        Dim d As New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D)
        c = c.selectcurrency()
        CurrencyId = c.currencyid
        cboCurrency.Text = c.currencyname
        ' Admin users get the recipient, add-expense and delete buttons hidden.
        If UserGroup = "Admin" Then
            btnRecipient.Visible = False
            btnAddExpenses.Visible = False
            btnDelete.Visible = False

        End If
        todayDate = dtpDate.Value.Date
        Try
            cb.LoadAllEmployees(cboStaff)
            ' Drivers are loaded only if the checkbox was already ticked at load time. The
            ' checkbox is then cleared.
            If (chkbxCompanytruck.Checked) Then
                cb.loadDriverEmployees(cboDriver)
            End If
            chkbxCompanytruck.Checked = False
            cb.loadOutSideCarNumbers(cboCarNumberToUse)
            cb.loadDestinationSale(cboTruckOrigin)
            cb.loadDestinationSale(cboTruckDestination)
            cb.loadclients(cboTransClient)
            cb.loadfreightcurrencies(cboCurrency)
            Dim defualtCurrency As New currency(0, "")
            ' Each selectcurrency call fills a different target: the currency id, the combo text
            ' and the currency label.
            CurrencyId = defualtCurrency.selectcurrency().currencyid
            cboCurrency.Text = defualtCurrency.selectcurrency().currencyname
            lblCur.Text = defualtCurrency.selectcurrency().currencyname
            fill_Listview()
            cb.loadExpenseCharges(cboExpenseDescriptions, CurrencyId)
            loadTransferFrom()
            ' Hides the transport-mode option that does not apply to the company's default freight
            ' type.
            If companyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf companyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub VoucherCheck()
        ' Only shows a warning marker on txtBLNo. It does not block anything.
        ErrorProvider1.SetError(txtBLNo, "Is Voucher No. Correct?")
    End Sub
    ''' <summary>
    ''' Loads only the credit accounts for the current CurrencyId, so CurrencyId must already be
    ''' set.
    ''' </summary>
    Private Sub loadTransferFrom()
        Dim cb As New loadsticombos
        cb.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The credit ids are reset first, so a Nothing selection leaves them at zero instead
            ' of keeping the previous account.
            CrAccountID = 0
            CrAccountItemID = 0
            If (cboCashTransfer.SelectedItem IsNot Nothing) Then
                CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType

                CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                AccountItemName = (CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName)
                AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

                Dim loader As New loadsticombos
                ' The order of the branches matters: any bank or checking match is tested first,
                ' so an account whose names contain both "bank" and "cash" takes the cheque path.
                If AccountItemName.ToUpper.Contains("CHECKING") Or (AccountName.ToUpper.Contains("BANK")) Or CraccType.ToLower.Contains("bank") Or AccountItemName.ToLower.Contains("bank") Then
                    loader.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                    ' This cast assumes the bank list loaded at least one item. An empty list
                    ' makes it throw, the Catch swallows the error, and the panels stay as they
                    ' were.
                    checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                    bankid = CType(cboCashBank.SelectedItem, bank).bankid
                    bankCurID = CType(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                    cboCashBank.Enabled = True
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                    ' In the savings branch only checkBankID and bankCurID are taken from the
                    ' selected bank. bankid keeps whatever value it had before.
                    loader.loadSavingsbanks(cboCashBank, CurrencyId)
                    checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                    bankCurID = CType(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                    cboCashBank.Enabled = True
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                ElseIf AccountItemName.ToLower = "Cash".ToLower() Or AccountName.ToLower.Contains("cash") Then
                    ' The cash path sets bankid to 0, and Save treats that as valid only because
                    ' pnlCashInHand is made visible here.
                    bankid = 0
                    checkBankID = 0
                    cashBalance()
                    pnlCashInHand.Visible = True
                    pnlCheque.Visible = False
                Else
                    ' Any other account type empties and disables the bank combo without changing
                    ' bankid.
                    cboCashBank.DataSource = Nothing
                    cboCashBank.Items.Clear()
                    cboCashBank.Enabled = False
                    checkBankID = 0
                End If
            End If
            ' CrAccountName takes the item name when there is one, and otherwise the account name.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Marks each empty required field and clears the mark once the field has text. It only shows
    ''' indicators and does not stop a save.
    ''' </summary>
    Private Sub myerrors()

        If (txtBLNo.Text = "") Then
            ErrorProvider1.SetError(txtBLNo, "Please enter BL No.")
        Else
            ErrorProvider1.SetError(txtBLNo, "")
        End If

        If (txtAmount.Text = "") Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If

        If (cboExpDescription.Text = "") Then
            ErrorProvider1.SetError(cboExpDescription, "Please select expense")
        Else
            ErrorProvider1.SetError(cboExpDescription, "")
        End If

        If (cboDriver.Text = "") Then
            ErrorProvider1.SetError(cboDriver, "Please select Driver")
        Else
            ErrorProvider1.SetError(cboDriver, "")
        End If

        If (CboCarNumber.Text = "") Then
            ErrorProvider1.SetError(CboCarNumber, "Please select or enter car number")
        Else
            ErrorProvider1.SetError(CboCarNumber, "")
        End If

        If (cboRecipient.Text = "") Then
            ErrorProvider1.SetError(cboRecipient, "Please select recipient")
        Else
            ErrorProvider1.SetError(cboRecipient, "")
        End If
        If (cboDestination.Text = "") Then
            ErrorProvider1.SetError(cboDestination, "Please select Destination")
        Else
            ErrorProvider1.SetError(cboDestination, "")
        End If
    End Sub
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvAccountsCur.KeyUp
        ' Arrow keys run the click handler again, so moving through the list with the keyboard
        ' loads the record just as a mouse click does.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvAccountsCur_Click(sender, e)
        End If
        If e.KeyCode = Keys.Delete Then
            ' The Delete key goes through btnDelete, so the same confirmation prompt applies.
            btnDelete.PerformClick()
        End If
    End Sub
    Private Sub btnAddExpenses_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddExpenses.Click
        ' The dialog is modal, so the charges are reloaded only after it closes, which lets any
        ' newly added charge appear.
        Dim ac As New UIAddcharges
        ac.ShowDialog()
        Dim cb As New loadsticombos
        If destN.Length > 0 Then
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
        Else
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
        End If

    End Sub
    ''' <summary>
    ''' This handler fires on SelectedIndexChanged, once a pick, and also when the list is repopulated. A
    ''' Nothing SelectedItem makes the cast throw, and the Catch ignores it.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboExpDescription.SelectedIndexChanged
        Try
            ' The charge id and type are copied into form fields, and the debit account and item
            ' ids come from the selected charge.
            Dim c As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", CType(cboExpDescription.SelectedItem, charge).type, 0S, 0D, Nothing, 0D, Nothing, Nothing, New accountItem(CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId, "", "", 0D, Nothing, ""), New account(CType(cboExpDescription.SelectedItem, charge).Account.accountId, "", "", 0D, Nothing, Nothing, "", "", 0D, 0D, Date.MinValue, "", "", ""), "", "", Nothing, 0D, Nothing, "", False, Nothing)
            chrgID = c.chargeid
            chargeType = c.type

            DrAccountID = CType(cboExpDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(cboExpDescription.SelectedItem, charge).taxable
            ohid = 0
            myomid = 0
            customerAcc = CType(cboExpDescription.SelectedItem, charge).Account.accountName
            customerAccItem = (CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemName)

            expenseid = (CType(cboExpDescription.SelectedItem, charge).chargeid)
            ' vendorid is kept only for billable charges whose account is not transportation.
            ' Otherwise it is set to zero.
            If (CType(cboExpDescription.SelectedItem, charge).Billable) And (Not customerAcc.ToUpper.Contains("TRANSPORTATION")) Then

            Else
                vendorid = 0
            End If
            ' The "TRANSPORT" test also matches "TRANSPORTATION". Transport charges clear the
            ' house BL link (ohid, clientid, myomid) and preset the origin.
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
            ' Unlocks the amount that txtBOL_Leave locks after a failed house lookup, and clears
            ' the house BL that was not found.
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
                txtHouseBL.Text = ""
                pnlHouseNotFound.Visible = False
            End If
            ' Any charge whose text contains "container deposit" also opens the deposit form as a
            ' modal dialog.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                Dim ac As New UICompanyDeposit
                ac.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub txtBOL_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHouseBL.LostFocus
        Try
            ' When the house BL box loses focus, the house is looked up by its text. A result
            ' without oceanmaster counts as not found: focus goes back to the box and the amount
            ' stays locked until a new charge is picked.
            If txtHouseBL.Text.Length > 0 Then
                Dim ho As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ho = ho.selectHouseByHseLading(txtHouseBL.Text)
                If ho.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                    txtAmount.Enabled = False
                Else
                    ' The consignee is shown as name followed by its client number in brackets.
                    ' clientid and ohid are stored for the save.
                    txtClientName.Text = ho.consignee.name & " [" & ho.consignee.clientnumber & " ]"
                    clientid = ho.consignee.clientid
                    ohid = ho.norrarixid
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
        ' This second block runs even if the lookup failed or the box was empty, so it uses
        ' whatever ohid currently holds. A Nothing result leaves myomid unchanged.
        Try
            Dim om As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            om = om.selectmasteridbyHBL(ohid)
            If om IsNot Nothing Then
                myomid = om.oceanmasterid
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCashFloat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashFloat.Click
        addBankDeposit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs each time the form regains focus, for example after a dialog closes. It picks up
    ''' NewAgentName and transAmount set elsewhere and then clears them, so each value is applied
    ''' only once.
    ''' </summary>
    Private Sub frmotherexpenses_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim start As New daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        If NewAgentName <> "" Then
            cboVendor.Text = NewAgentName
            NewAgentName = ""
        End If
        ' A passed-in amount fills the box only if the box is still empty, so it never overwrites
        ' text the user typed.
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = transAmount
            transAmount = 0
        End If
    End Sub

    Private Sub btnChargesDescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChargesDescription.Click
        ' Charges are reloaded after the modal dialog closes so any new charge shows in the list.
        UIAddcharges.ShowDialog()
        Dim cb As New loadsticombos
        cb.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub

    Private Sub btnOfficeExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOfficeExpenses.Click
        AddExpensesDescription.ShowDialog()
    End Sub


    Private Sub btnPayVoucher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPayVoucher.Click
        ' Opens the voucher form without blocking, for the current transid and cust.
        Dim payments As New UIPayVoucher(transid, cust)
        payments.Show()
    End Sub

    Private Sub dtpDate_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDate.CloseUp
        ' Refills the list each time a date is picked.
        fill_Listview()
    End Sub

End Class
