' Handles petty cash work in one currency: loading the form, choosing expenses, moving cash in
' from other accounts, and looking up bills of lading. Load finds the currency and sets which
' buttons show from ModMain flags. It then fills the combos and reads the balance and last working
' day into form fields (Currencyid, todayDate, da2), which later handlers reuse. Picking an
' expense stores its debit account and shows the panel that matches its account name. Picking a
' transfer source stores the credit account and, for items that are not bank accounts, posts the
' increase at once. Activated copies values left in NewBillofLading and transAmount back into the
' form.
Imports LansaVex
Partial Public Class UIPettyCashCurrency
    Inherits System.Windows.Forms.Form

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                ' The amount is read before deleteInfo runs. A non-numeric amount throws here, so
                ' nothing is deleted and the error is shown.
                oldamount = CDec(txtAmount.Text)
                ' worker is started only when deleteInfo returns without throwing; an exception
                ' from either call is shown in a message box and stops the rest.
                Call deleteInfo()
                worker.Start()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Puts the form in edit mode: it relabels Add and Exit and disables the list, so no other row
    ''' can be picked while editing. Any exception is ignored.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            cboExpDescription.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Relies on Currencyid, which Load sets before its first call; the balance object's
    ''' cashtransid is kept in PettyCashAccountItemID.
    ''' </summary>
    Private Sub PettyCashBalance()
        Dim pettycash As New cashtransactions(0, 0, Nothing)
        pettycash = pettycash.selectPettyCashbalance(Currencyid)
        lblCurrentBalance.Text = pettycash.cashbalance
        PettyCashAccountItemID = pettycash.cashtransid
    End Sub

    ''' <summary>
    ''' Works out the date the form should use: the later of the currency's last petty cash day (da)
    ''' and the last float day (da1), stored in da2. Example: if da is three days before today and
    ''' da1 is one day before, da2 is da1, so the picker moves to yesterday.
    ''' </summary>
    Private Sub selectLastDay()
        Dim dayamt As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        da = dayamt.selectpettycashLastDay(Currencyid).pettycashday
        da1 = dayamt.selectLastFloat.pettycashday
        ' When the float query returns this fixed date, the picker's current date stands in for
        ' da1.
        If da1 = CDate("01-01-1990") Then
            da1 = dtpDate.Value.Date
        End If
        If da < da1 Then
            da2 = da1
        Else
            da2 = da
        End If
        ' Every branch sets the picker to da2, because when da2 equals todayDate the two values
        ' are the same.
        If da2 = todayDate Then
            dtpDate.Value = todayDate
        ElseIf da2 < todayDate Then
            dtpDate.Value = da2
        ElseIf da2 > todayDate Then
            dtpDate.Value = da2
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: Currencyid is fetched before PettyCashBalance and selectLastDay query by
    ''' it, and todayDate is read from the picker before selectLastDay compares against it.
    ''' </summary>
    Private Sub Addotherexpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim petty As New currency(0, "")
        petty = petty.selectcurrency
        Currencyid = petty.currencyid
        ' Hides the recipient, add-expense, delete and balance controls from users who are not
        ' authorizers. The next block then sets btnAddExpenses from ChartOfAccounts alone, which
        ' overrides this choice for that button.
        If ModMain.AccountingAuthorizer = False Then
            btnRecipient.Visible = False
            btnAddExpenses.Visible = False
            btnDelete.Visible = False
            lnkBalance.Visible = False
        End If
        If ModMain.ChartOfAccounts = True Then
            btnAddExpenses.Visible = True
        Else
            btnAddExpenses.Visible = False
        End If
        todayDate = dtpDate.Value.Date
        Try
            cb.loademployees(cboRecipient)
            cb.loadDriverEmployees(cboDriver)
            cb.loadCarNumbers(Me.CboCarNumber)
            cb.loadDestinationSale(cboOrigin)
            cb.loadDestinationSale(cboDestination)
            cb.loadclients(cboTransClient)
            cb.loadDestinationSale(cboYardDestination)
            ' PettyCashBalance runs again after fill_Listview so the label shows the figure read
            ' last.
            Call PettyCashBalance()
            Call selectLastDay()
            Call fill_Listview()
            Call PettyCashBalance()
            ' When destN holds text, the car panel is shown and prefilled from TransRef,
            ' vehNumber, origN and destN. Both branches load the same expense list with argument
            ' 1.
            If destN.Length = 0 Then
                cb.loadExpenseCharges(cboExpDescription, 1)
            Else
                pnlCarNumbers.Visible = True
                txtBLNo.Text = TransRef
                CboCarNumber.Text = vehNumber
                cboOrigin.Text = origN
                cboDestination.Text = destN
                cb.loadExpenseCharges(cboExpDescription, 1)
            End If
            cb.loadDestinationSale(Me.cboYardDestination)
            Call loadTransferFrom()
            ' Hides the radio button for the freight mode the company does not use.
            If ModMain.companyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf ModMain.companyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub VoucherCheck()
        Me.ErrorProvider1.SetError(txtBLNo, "Is Voucher No. Correct?")
    End Sub
    Private Sub loadTransferFrom()
        Dim esc As New loadsticombos
        esc.loadCurrentAssetsAndEquityAccount(cboCashTransfer, 1)
    End Sub
    ''' <summary>
    ''' Builds a bank transaction for the entered amount on the picked date, using the bank in
    ''' checkBankID, and posts it against the credit account fields that cboCashTransfer filled. The
    ''' balance label refreshes only when the post returns True. A non-numeric amount, or any other
    ''' exception, shows a prompt and opens the deposit dialog.
    ''' </summary>
    Private Sub increasePettyCash()
        Try
            Dim ctrans As New banktransactions(0, CDec(txtAmount.Text), New bank(checkBankID, "", "", 0, Nothing, "", Nothing, "", "", False, "", ""), dtpDate.Value.Date, Nothing)
            If ctrans.IncreasePettyCash(myuserid, CrAccountID, CrAccountItemID, CraccType, CrAccountName) Then
                Call PettyCashBalance()
            End If
        Catch ex As Exception
            MsgBox("Please increse petty cash balance")
            addBankDeposit.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a transfer source is picked. It leaves when the amount is zero or the user says
    ''' the amount is wrong; otherwise it reads the type, ids and names from the selected
    ''' accountItem.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            If CDbl(txtAmount.Text) = 0 Or txtAmount.Text = "" Then Exit Sub
            If MsgBox("Is the amount correct?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm Amount") = MsgBoxResult.No Then Exit Sub
            ' The credit ids are reset first, so a failing cast below leaves them at zero rather
            ' than holding a previous selection's values.
            CrAccountID = 0
            CrAccountItemID = 0

            CraccType = CType(Me.cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(Me.cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(Me.cboCashTransfer.SelectedItem, accountItem).AccountItemId
            AccountItemName = CType(Me.cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(Me.cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim cTrans As New loadsticombos
            ' Checking and savings items load their banks and take the id of the bank selected
            ' after loading. These name tests ignore case.
            If AccountItemName.ToUpper = "Checking Account".ToUpper Then
                cTrans.loadCheckingbanks(cboCashBank, 1, CrAccountID, CrAccountItemID)
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                Me.pnlCheque.Visible = True
                Me.pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                cTrans.loadSavingsbanks(cboCashBank, 1)
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                Me.pnlCheque.Visible = True
                Me.pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToLower = "Cash".ToLower Then

                Call cashBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = False
            Else
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
                checkBankID = 0
            End If
            ' Example: an item named Cash gives CrAccountName "Cash"; an empty item name falls
            ' back to the account name.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If

            ' Only items that are not bank accounts post straight away; checking and savings stop
            ' at showing the cheque panel.
            If AccountItemName.ToUpper <> "Checking Account".ToUpper And AccountItemName.ToUpper <> "Savings Account".ToUpper Then
                Call increasePettyCash()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Marks each empty required field and clears the mark on filled ones, so calling it again
    ''' after edits removes stale errors. It only sets indicators; it returns nothing and blocks
    ''' nothing.
    ''' </summary>
    Private Sub myerrors()
        If txtBLNo.Text = "" Then
            Me.ErrorProvider1.SetError(txtBLNo, "Please enter BL No.")
        Else
            Me.ErrorProvider1.SetError(txtBLNo, "")
        End If
        If txtAmount.Text = "" Then
            Me.ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            Me.ErrorProvider1.SetError(txtAmount, "")
        End If
        If cboExpDescription.Text = "" Then
            Me.ErrorProvider1.SetError(cboExpDescription, "Please select expense")
        Else
            Me.ErrorProvider1.SetError(cboExpDescription, "")
        End If
        If cboDriver.Text = "" Then
            Me.ErrorProvider1.SetError(cboDriver, "Please select Driver")
        Else
            Me.ErrorProvider1.SetError(cboDriver, "")
        End If
        If CboCarNumber.Text = "" Then
            Me.ErrorProvider1.SetError(CboCarNumber, "Please select or enter car number")
        Else
            Me.ErrorProvider1.SetError(CboCarNumber, "")
        End If
        If cboRecipient.Text = "" Then
            Me.ErrorProvider1.SetError(cboRecipient, "Please select recipient")
        Else
            Me.ErrorProvider1.SetError(cboRecipient, "")
        End If
        If cboDestination.Text = "" Then
            Me.ErrorProvider1.SetError(cboDestination, "Please select Destination")
        Else
            Me.ErrorProvider1.SetError(cboDestination, "")
        End If


    End Sub

    ''' <summary>
    ''' The arrow keys rerun the click handler so details follow keyboard selection. Delete goes
    ''' through btnDelete, so the confirmation still appears.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
        If e.KeyCode = Keys.Delete Then
            Call btnDelete.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' After the charges dialog closes, the expense combo is reloaded so new charges appear. The
    ''' transport list is used when destN has text.
    ''' </summary>
    Private Sub btnAddExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExpenses.Click
        Dim addChrgs As New UIAddcharges
        addChrgs.ShowDialog()
        Dim cbc As New loadsticombos
        If destN.Length > 0 Then
            cbc.loadTransportExpenseCharges(cboExpDescription)

        Else

            cbc.loadExpenseCharges(cboExpDescription, 1)
        End If
    End Sub

    ''' <summary>
    ''' Remembers which container-deposit item has already opened the deposit dialog. The handler
    ''' below fires on two events for one pick, and the item is compared by reference.
    ''' </summary>
    Private depositPromptItem As Object

    ''' <summary>
    ''' On each pick it refreshes the working date and copies the charge's id, type, debit account,
    ''' item and taxable flag into form fields. The account-name tests that follow are exact and
    ''' case-sensitive, each with a singular and a plural spelling.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboExpDescription.SelectedIndexChanged, _
                    cboExpDescription.SelectionChangeCommitted
        Try
            Call selectLastDay()
            txtHouseBL.Text = ""
            Dim chrg As New charge(CType(Me.cboExpDescription.SelectedItem, charge).chargeid, "", CType(Me.cboExpDescription.SelectedItem, charge).type, 0, 0, Nothing, 0, Nothing, Nothing, New accountItem(CType(Me.cboExpDescription.SelectedItem, charge).accountItem.AccountItemId, "", "", 0, Nothing, ""), New account(CType(Me.cboExpDescription.SelectedItem, charge).Account.accountId, "", "", 0, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", "", ""), "", "", Nothing, 0, Nothing, "", False, Nothing)
            chrgID = chrg.chargeid
            chargeType = chrg.type
            DrAccountID = CType(Me.cboExpDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = CType(Me.cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(Me.cboExpDescription.SelectedItem, charge).taxable
            pnlClientname.Visible = False
            ' ohid and myomid are cleared so ids from an earlier house lookup don't carry over to
            ' the new expense.
            ohid = 0
            myomid = 0
            customerAcc = CType(Me.cboExpDescription.SelectedItem, charge).Account.accountName
            customerAccItem = CType(Me.cboExpDescription.SelectedItem, charge).accountItem.AccountItemName

            expenseid = CType(Me.cboExpDescription.SelectedItem, charge).chargeid
            If customerAcc = "Customer Expense" Or customerAcc = "Current Assets" Or customerAcc = "Customer Expenses" Then
                pnlCustomerAccount.Visible = True
                pnlBill.Visible = False
            Else
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                vendorid = 0
            End If
            If customerAcc = "Transport Expense" Or customerAcc = "Transport Expenses" Then
                pnlCarNumbers.Visible = True

                pnlBill.Visible = False
            Else
                pnlCarNumbers.Visible = False
            End If
            If customerAcc = "Yard Expenses" Or customerAcc = "Yard Expense" Then
                pnlYard.Visible = True
                Call loadYards()
            Else
                pnlYard.Visible = False
            End If
            If customerAcc = "Operational Expenses" Or customerAcc = "Operational Expense" Then
                pnlOperationalExpenses.Visible = True
                pnlBill.Visible = False
            Else
                pnlOperationalExpenses.Visible = False
            End If

            ' The amount box is disabled only after a failed house lookup. This block runs after
            ' the account-name checks, so in that case it also hides the customer panel, even for
            ' customer accounts.
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                Me.pnlHouseNotFound.Visible = False
            End If

            ' The dialog opens once for each selected deposit item. After a pick that is not a
            ' deposit clears depositPromptItem, choosing the deposit again opens it again.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                If Not cboExpDescription.SelectedItem Is depositPromptItem Then
                    depositPromptItem = cboExpDescription.SelectedItem
                    Dim compDeposit As New UICompanyDeposit("PettyCash")
                    compDeposit.ShowDialog()
                End If
            Else
                depositPromptItem = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the house BL box loses focus and holds text, it looks up the house. If no ocean master
    ''' comes back, the not-found panel shows and the amount stays disabled until a later match or
    ''' another expense pick.
    ''' </summary>
    Private Sub txtBOL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.LostFocus
        Try
            If txtHouseBL.Text.Length > 0 Then
                Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                oh = oh.selectHouseByHseLading(txtHouseBL.Text)
                If oh.oceanmaster Is Nothing Then
                    Me.pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                    ' The amount stays disabled until a later match here re-enables it, or until
                    ' another expense is picked.
                    txtAmount.Enabled = False
                Else
                    txtClientName.Text = oh.consignee.name + " [" + oh.consignee.clientnumber + " ]"

                    clientid = oh.consignee.clientid
                    ohid = oh.norrarixid
                    txtAmount.Enabled = True
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                End If
            End If

        Catch ex As Exception

        End Try
        ' Runs even when the box was empty or the lookup failed, so the master query uses whatever
        ' ohid holds, including zero. A Nothing result leaves myomid unchanged.
        Try

            Dim mster As New OceanMaster(0, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, False, Nothing, Nothing, False, Nothing, Nothing, Nothing, False, Nothing, "", 7)

            mster = mster.selectmasteridbyHBL(ohid)
            If Not mster Is Nothing Then
                myomid = mster.oceanmasterid
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCashFloat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashFloat.Click
        addBankDeposit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs each time the form regains focus. NewBillofLading goes into every BL box whose panel is
    ''' visible, and into the house box only if the yard panel isn't the one shown; the field is
    ''' then cleared so the value is used once.
    ''' </summary>
    Private Sub frmotherexpenses_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Dim petty As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        Call PettyCashBalance()
        If NewBillofLading <> "" Then
            If pnlCustomerAccount.Visible = True Then
                txtHouseBL.Text = NewBillofLading
            ElseIf Me.pnlYard.Visible = True Then
                txtBLYard.Text = NewBillofLading
            Else
                txtHouseBL.Text = ""
            End If
            If pnlCarNumbers.Visible = True Then
                txtBLNo.Text = NewBillofLading
            Else
                txtBLNo.Text = ""
            End If
            If pnlOperationalExpenses.Visible = True Then
                txtOpExpensesBL.Text = NewBillofLading
            Else
                txtOpExpensesBL.Text = ""
            End If
            NewBillofLading = ""
        End If
        ' transAmount is copied only into an empty amount box and then zeroed; if the box already
        ' has text, the value stays pending.
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = transAmount
            transAmount = 0
        End If

    End Sub

    Private Sub btnChargesDescription_Click(sender As Object, e As EventArgs) Handles btnChargesDescription.Click
        UIAddcharges.ShowDialog()
        Dim ComboB As New loadsticombos
        ComboB.loadExpenseCharges(cboExpDescription, 1)
    End Sub



    Private Sub btnOfficeExpenses_Click(sender As Object, e As EventArgs) Handles btnOfficeExpenses.Click
        AddExpensesDescription.ShowDialog()
    End Sub

    Private Sub btnPayVoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayVoucher.Click

        Dim PayVoucher As New UIPayVoucher(transid, cust)
        PayVoucher.Show()

    End Sub
    ''' <summary>
    ''' Sets todayDate to the picked date, stores the day-close check in dayClosed, and recomputes
    ''' da2. If da2 is earlier than the pick, the user either resets the petty cash balance or is
    ''' moved back to da2. The list and balance reload afterward.
    ''' </summary>
    Private Sub dtpDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.CloseUp
        Try
            todayDate = dtpDate.Value.Date
            Dim daystart As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
            dayClosed = daystart.PettyCashDayClose(dtpDate.Value.Date)
            Call selectLastDay()
            If da2 < todayDate Then
                Dim prompt As MsgBoxResult = MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Petty Cash Date")
                If prompt = MsgBoxResult.Yes Then
                    Call ResetPettyCash()
                Else
                    dtpDate.Value = da2
                End If
            End If

            Call fill_Listview()
            Call PettyCashBalance()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enter runs the same lookup as losing focus, but it doesn't disable the amount on a miss. On
    ''' a match it also stores shipline.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                If txtHouseBL.Text.Length > 0 Then

                    Dim oh As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    oh = oh.selectHouseByHseLading(txtHouseBL.Text)
                    If oh.oceanmaster Is Nothing Then
                        Me.pnlHouseNotFound.Visible = True
                        txtHouseBL.Focus()
                        pnlClientname.Visible = False
                        Exit Sub
                    Else
                        txtClientName.Text = oh.consignee.name + " [" + oh.consignee.clientnumber + " ]"
                        clientid = oh.consignee.clientid
                        ohid = oh.norrarixid
                        ' rbShippingLine_CheckedChanged writes shipline into cboVendor when
                        ' shipping line is chosen.
                        shipline = oh.oceanmaster.shippingline.name
                        pnlClientname.Visible = True
                        pnlHouseNotFound.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PayVoucherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayVoucherToolStripMenuItem.Click
        btnPayVoucher.PerformClick()
    End Sub
    ''' <summary>
    ''' Enter in the amount box submits through btnAdd.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim newEntry As New NewEntry
        newEntry.ShowDialog()

    End Sub
    ''' <summary>
    ''' Reloads employees on every click, so the list reflects current data before a pick.
    ''' </summary>
    Private Sub cboRecipient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipient.Click
        Dim emp As New loadsticombos
        emp.loademployees(cboRecipient)
    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipient.SelectedIndexChanged
        cboDriver.Text = cboRecipient.Text
    End Sub

    ''' <summary>
    ''' Reads the amount due from subitem 1 and the bill id from subitem 3 of the first selected
    ''' row. With no selection the index throws, the exception is ignored, and nothing changes, not
    ''' even rbPayBill.
    ''' </summary>
    Private Sub lvBills_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvBills.Click
        Try
            With lvBills.SelectedItems(0)
                lblOldAmountDue.Text = .SubItems(1).Text

                billid = .SubItems(3).Text
            End With
            rbPayBill.Checked = True
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A selection that is not a client makes the cast throw; the exception is ignored and
    ''' transCustID keeps its previous value.
    ''' </summary>
    Private Sub cboTransClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try
            transCustID = CType(cboTransClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only rbShippingLine's event is handled here. The agent and airline branches run when that
    ''' event fires while one of those options is checked.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShippingLine.CheckedChanged
        If rbShippingLine.Checked = True Then
            loadshippinglines()
            cboVendor.Text = shipline
        ElseIf rbAgent.Checked = True Then
            loadagents()
        ElseIf rbAirline.Checked = True Then
            loadAirlines()
        End If
    End Sub
    Private Sub loadshippinglines()
        cb.myshippinglines(cboVendor, myuserid)

    End Sub
    Private Sub loadAirlines()
        cb.LoadAirlines(Me.cboVendor, myuserid)
    End Sub
    Private Sub loadagents()
        Dim loader As New loadsticombos
        loader.loadagents(cboVendor)
    End Sub


End Class
