' Partial form class for recording and browsing petty cash expenses: editing or deleting a
' selected expense, paying an open bill, and topping up petty cash from another account. The
' caption of btnAdd drives the edit cycle: Add leads to Save, and Edit leads to Update. btnExit's
' caption decides between closing the form and cancelling back to browse mode. Fields such as
' transid, omid, customerAcc, oldamount, billid and the Cr* account fields are set by one handler
' and read by later ones. A row click must therefore come before edit, update or delete, and a
' transfer-account choice must come before increasePettyCash.
Imports LansaVex
Imports Janus.Windows.UI.Dock
Imports Spire.Barcode
Partial Public Class frmotherexpensesMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the open bills for the current expenseid in lvBills, with sub-items in the order
    ''' balance, date, id. paybill and the single-bill shortcut below read sub-items 1 and 3 by
    ''' position.
    ''' </summary>
    Private Sub fillBillList()
        Dim slno As Integer = 0
        Dim myBills As ArrayList
        Dim myBill As New bill
        lvBills.Items.Clear()
        ' Only the expense id matters for the lookup; the other constructor arguments are empty
        ' placeholders.
        myBill.Billchargetype = New charge(expenseid, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing)
        myBills = myBill.selectbillbyid
        If myBills.Count > 0 Then
            pnlBill.Visible = True
            For Each myBill1 As bill In myBills
                Dim lvi As New ListViewItem(myBill1.shippingagent.name)
                lvi.SubItems.Add(myBill1.billbalance)
                lvi.SubItems.Add(myBill1.BillDate)
                lvi.SubItems.Add(myBill1.Billid)
                lvBills.Items.Add(lvi)
            Next
            ' With exactly one open bill it is chosen automatically. Its balance becomes the old
            ' amount due, its id is stored in billid, and paying it is preselected. With two or
            ' more bills, nothing is chosen here.
            If (lvBills.Items.Count = 1) Then
                With lvBills.Items(0)
                    lblOldAmountDue.Text = .SubItems(1).Text
                    billid = CInt(.SubItems(3).Text)
                    rbPayBill.Checked = True
                End With
            End If
        Else
            pnlBill.Visible = False
        End If

    End Sub
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        btnPayVoucher.Enabled = True
        Try
            txtAmount.Visible = True
            ' These sub-item indexes must match the column order of lvResults. With nothing
            ' selected this throws and the catch ends the click, disabling btnPayVoucher again;
            ' an error on a selected row is reported.
            With lvResults.SelectedItems(0)
                cboExpDescription.Text = .Text
                txtAmount.Text = .SubItems(1).Text
                cboRecipient.Text = .SubItems(2).Text ' recipient
                cust = .SubItems(3).Text
                customerAcc = .SubItems(3).Text

                lblId.Text = .SubItems(5).Text
                transid = CInt(.SubItems(8).Text)
                omid = CInt(.SubItems(6).Text)
                txtHouseBL.Text = .SubItems(9).Text
                txtPettycashDescription.Text = .SubItems(10).Text
                txtVoucherNo.Text = .SubItems(11).Text
            End With
            ' A positive omid marks an expense linked to a customer. The client label is filled
            ' from the petty cash lookup, and the container lists are loaded.
            If omid > 0 Then
                pnlCustomerAccount.Visible = True
                Dim mycash As New pettycashtransaction
                mycash = mycash.selectpettycashcustomer(transid)
                ' Nothing means the lookup failed and has already said so.
                txtClientName.Text = If(mycash Is Nothing, "", mycash.customer.name + " [ " + mycash.customer.clientnumber + " ]")
                pnlCarNumbers.Visible = False
                If omid > 0 Then
                    fill_ListviewContainer()
                End If
                loadTransactionContainerList()
            End If
            ' These account names mark transport expenses. The same list appears in the Edit
            ' branch of btnAdd_Click, so the two lists must stay in step.
            If customerAcc = "Transport Expense" Or customerAcc = "Transport Expenses" Or customerAcc = "Transport Allowance" Or customerAcc = "Transport Bonus" Or customerAcc = "Transport Commission" Or customerAcc = "Driver Allowance" Or customerAcc = "Driver Bonus" Then
                pnlCustomerAccount.Visible = False
                Dim myTransport As New pettycashtransaction
                myTransport.pettycashtransid = transid
                Dim mytransporList As ArrayList = myTransport.selectTransportPettyCashList
                pnlCarNumbers.Visible = True
                ' The transport row is read by position (car, driver, destination, client id, BL,
                ' client, origin, ohid, omid, interchange). It overwrites omid before the
                ' container check below. An empty or missing list leaves the fields as they were.
                If mytransporList IsNot Nothing AndAlso mytransporList.Count > 0 Then
                    CboCarNumber.Text = mytransporList(0)
                    cboDriver.Text = mytransporList(1)
                    cboDestination.Text = mytransporList(2)
                    transCustID = CInt(mytransporList(3))
                    txtBLNo.Text = mytransporList(4)
                    cboTransClient.Text = mytransporList(5)
                    cboOrigin.Text = mytransporList(6)
                    ohid = CInt(mytransporList(7))
                    omid = CInt(mytransporList(8))
                    txtInterchange.Text = mytransporList(9)
                End If

                If omid > 0 Then
                    fill_ListviewContainer()
                End If
                loadTransactionContainerList()
            Else
                pnlCarNumbers.Visible = False
            End If
            ' A successful selection switches the buttons to edit mode, so the next btnAdd click
            ' runs the Edit branch.
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
            ' The reset to transid 0 is what makes lvResults_DoubleClick ignore the row.
            btnPayVoucher.Enabled = False
            btnDelete.Enabled = False
            btnAdd.Text = "&Add"
            transid = 0
            omid = 0
            If lvResults.SelectedItems.Count > 0 Then MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the selected petty cash transaction and returns the form to browse mode. oldamount
    ''' must already be set; btnDelete_Click sets it from txtAmount.
    ''' </summary>
    Private Sub deleteInfo()
        ' A recipient must be selected. Without one this throws, and btnDelete_Click reports it
        ' before anything is deleted.
        Dim myRec As New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
        Dim myPettyCash As New pettycashtransaction
        myPettyCash.pettycashtransid = transid
        myPettyCash.oldamount = oldamount
        myPettyCash.expensedate = dtpDate.Value.Date
        myPettyCash.recipient = myRec
        ' The description charge is an empty placeholder; the delete keys on pettycashtransid.
        myPettyCash.myexpensedescription = New charge(0, "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing)
        If myPettyCash.deletepettycashtransaction() = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        ' After the delete the list, the lock on pnlMain, the button captions and the balance are
        ' all refreshed. This leaves the form in the same state as a cancel.
        lvResults.Enabled = True
        fill_Listview()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        PettyCashBalance()
    End Sub
    ''' <summary>
    ''' Returns the entry area to a blank state. It reloads the employee, car, driver and vendor
    ''' combos and the result list, then clears transid and omid. Clearing them means no earlier row
    ''' is still targeted.
    ''' </summary>
    Private Sub cleaner()
        Dim myComboLoader As New loadsticombos
        myComboLoader.LoadAllEmployees(cboRecipient)
        myComboLoader.loadAllDBCarNumbers(CboCarNumber)
        myComboLoader.loadDriverEmployees(cboDriver)
        txtAmount.Text = ""
        txtHouseBL.Text = ""
        rbAgent.Checked = False
        rbShippingLine.Checked = False
        myComboLoader.myshippinglines(cboVendor, myuserid)
        loadshippinglines()
        fill_Listview()
        transid = 0
        omid = 0
        txtBLNo.Text = ""
        pnlCarNumbers.Visible = False
        pnlCustomerAccount.Visible = False
        lvContainers.Items.Clear()
    End Sub
    ''' <summary>
    ''' Pays the bill in billid from petty cash, capped at the old amount due. With 150 typed and
    ''' 100 due, 100 is paid; with 80 typed, 80 is paid.
    ''' </summary>
    Private Sub paybill()
        Dim mypayment As New billpayment
        Dim myBill As New bill(billid)
        mypayment.userdetail = auser
        If CDec(txtAmount.Text) > CDec(lblOldAmountDue.Text) Then
            mypayment.amountpaid = CDec(lblOldAmountDue.Text) 'old balance
        Else
            mypayment.amountpaid = CDec(txtAmount.Text.Trim)  'default to current us-bal
        End If
        mypayment.billamountdue = CDec(lblOldAmountDue.Text)
        mypayment.datepaid = dtpDate.Value.Date
        mypayment.mybill = myBill
        mypayment.paymentmode = "Petty Cash"
        ' With chequeNo empty, Val gives 0, so the payment is saved with cheque number 0 and bank
        ' 0.
        bankid = 0
        chequeNo = ""
        ' On success the bill panel is hidden, because the bill it showed is now paid.
        If mypayment.addbillpayment(CInt(Val(chequeNo)), bankid, billid) Then
            lvBills.Items.Clear()
            pnlBill.Visible = False
        End If
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Once the day is closed, no add, edit, save or update is allowed.
        If dayClosed = True Then
            MsgBox("Day Closed", vbExclamation, "Day Closed")
            Exit Sub
        End If
        Try
            ' The vendor id and type are taken from whichever radio button is chosen. If no vendor
            ' is selected, the cast throws and the empty catch leaves vendorid and vendortype
            ' unchanged.
            If rbShippingLine.Checked = True Then
                vendorid = CType(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"c
            Else
                vendorid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
        Catch ex As Exception

        End Try
        Try
            ' The button caption is the edit state: Add opens the form for a new entry, and Edit
            ' opens the selected row for changes.
            Select Case btnAdd.Text
                Case "&Add"
                    cboExpDescription.Enabled = True
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    DeleteContainerFlag = False
                    lblSaveResults.Text = ""
                    pnlTransferFrom.Visible = False
                Case "&Edit"
                    ' The amount is captured before the user changes it, so the update can use the
                    ' difference from the old value.
                    oldamount = CDec(txtAmount.Text)
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    ' Car details are shown only for transport accounts. DeleteContainerFlag is
                    ' then set, and the Add branch clears it.
                    If customerAcc = "Transport Expense" Or customerAcc = "Transport Expenses" Or customerAcc = "Transport Allowance" Or customerAcc = "Transport Bonus" Or customerAcc = "Transport Commission" Or customerAcc = "Driver Allowance" Or customerAcc = "Driver Bonus" Then
                        pnlCarNumbers.Visible = True
                        DeleteContainerFlag = True
                    Else
                        pnlCarNumbers.Visible = False
                    End If
                Case "&Update"
                    ' In an update of a customer-linked expense, a vendor must be chosen.
                    If cboVendor.Text = "" And pnlCustomerAccount.Visible Then
                        MsgBox("Please select shippingagent")
                        Exit Sub
                    End If
                    updateInfo()
                    PettyCashBalance()
                    lvResults.Enabled = True
                Case "&Save"
                    NewBillofLading = ""
                    ' A house BL entered without choosing agent or shipping line stops the save
                    ' before anything is written.
                    If txtHouseBL.TextLength > 0 And rbAgent.Checked = False And rbShippingLine.Checked = False Then
                        lblSaveResults.Text = "Please select shippingagent"
                        Exit Sub
                    End If
                    saveInfo()
                    fill_Listview()
                    PettyCashBalance()
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Acts as a one-shot timer: it clears the result labels once and then stops. btnDelete_Click
    ''' starts it after a delete.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick

        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' The caption tells the two modes apart. E&xit closes the form, and any other caption
            ' cancels the edit and returns to browse mode.
            Select Case btnExit.Text = "E&xit"
                Case True
                    Me.Close()
                Case False
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvResults.Enabled = True
                    DeleteContainerFlag = False
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim confirm As Integer = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
        If confirm = MsgBoxResult.Yes Then
            Try
                ' A non-numeric amount throws here, and the error is reported before deleteInfo
                ' runs.
                oldamount = CDec(txtAmount.Text)

                deleteInfo()
                worker.Start()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Exit Sub
        End If
    End Sub
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        ' A row whose click failed left transid at 0, so there is nothing to update.
        If transid = 0 Then Exit Sub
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
    ''' Shows the current petty cash balance. It also stores the balance record's id in
    ''' PettyCashAccountItemID for later use.
    ''' </summary>
    Private Sub PettyCashBalance()
        Dim mybalance As New cashtransactions
        mybalance = mybalance.selectPettyCashbalance(1)
        lblCurrentBalance.Text = mybalance.cashbalance
        PettyCashAccountItemID = mybalance.cashtransid
    End Sub
    ''' <summary>
    ''' Sets the date picker to the later of the last petty cash day and the last float day. This
    ''' date is always used, whether it falls before, on or after todayDate.
    ''' </summary>
    Private Sub selectLastDay()
        Dim mydate1 As New daystartamount
        da = mydate1.selectpettycashLastDay(CurrencyId).pettycashday
        da1 = mydate1.selectLastFloat().pettycashday
        ' When the float lookup returns this fixed placeholder date, da1 falls back to the
        ' picker's current date.
        If da1 = CDate("01-01-1990") Then
            da1 = dtpDate.Value.Date
        End If

        If da < da1 Then
            da2 = da1
        Else
            da2 = da
        End If
        If da2 = todayDate Then
            dtpDate.Value = todayDate
        ElseIf da2 < todayDate Then
            dtpDate.Value = da2
        ElseIf da2 > todayDate Then
            dtpDate.Value = da2
        End If
    End Sub
    ''' <summary>
    ''' Fills lvMultiExpenses with the list returned by ForMultiList.
    ''' </summary>
    Private Sub loadMulti()

        Dim mycash As New pettycashtransaction
        Dim mypettycash As ArrayList = mycash.ForMultiList()
        lvMultiExpenses.SetObjects(mypettycash)

    End Sub
    Private Sub Addotherexpenses_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If UserGroup = "Admin" Then
            btnAddExpenses.Visible = False
            btnDelete.Visible = False
            lnkBalance.Visible = False

        End If
        ' todayDate is captured before selectLastDay moves the picker, so it holds the date the
        ' form opened with.
        todayDate = dtpDate.Value.Date
        ' If any loading step fails, the remaining steps are skipped without any message.
        Try
            loadMulti()
            cb.LoadAllEmployees(cboRecipient)
            cb.loadAllDBCarNumbers(CboCarNumber)
            cb.loadDestinationSale(cboOrigin)
            cb.loadDestinationSale(cboDestination)
            cb.loadclients(cboTransClient)
            cb.loadDestinationSale(cboYardDestination)
            PettyCashBalance()
            selectLastDay()
            fill_Listview()
            PettyCashBalance()

            ' When a destination name has been passed in, the transport fields are prefilled from
            ' the shared values and the car panel is shown.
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

            cb.loadDestinationSale(cboYardDestination)
            loadTransferFrom()
            If companyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf companyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If
            ' A failure while loading drivers is ignored; the rest of the form is already loaded
            ' by then.
            Try
                cb.loadDriverEmployees(cboDriver)
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub
    Private Sub VoucherCheck()
        ErrorProvider1.SetError(txtBLNo, "Is Voucher No. Correct?")
    End Sub
    Private Sub loadTransferFrom()
        Dim myloader As New loadsticombos
        myloader.loadCurrentAssetsAndEquityAccount(cboCashTransfer, 1)
    End Sub
    ''' <summary>
    ''' Moves txtAmount from the bank in checkBankID into petty cash. It uses the credit account
    ''' fields set in cboCashTransfer_SelectedIndexChanged. On any error the user is sent to the
    ''' bank deposit dialog.
    ''' </summary>
    Private Sub increasePettyCash()
        Try
            Dim mybank As New bank(CInt(checkBankID))
            Dim banktrans As New banktransactions(0, CDec(txtAmount.Text), mybank, dtpDate.Value.Date, Nothing)
            If banktrans.IncreasePettyCash(myuserid, CrAccountID, CrAccountItemID, CraccType, CrAccountName) Then
                PettyCashBalance()
            End If
        Catch ex As Exception
            MsgBox("Please increse petty cash balance")
            addBankDeposit.ShowDialog()
        End Try

    End Sub
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' A zero amount ends the handler. An empty amount throws in CDbl, and the silent catch
            ' ends the handler too, so no transfer is made.
            If CDbl(txtAmount.Text) = 0 Or txtAmount.Text = "" Then
                Exit Sub
            End If
            Dim confirm As Integer = MsgBox("Is the amount correct?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm Amount")
            If confirm = MsgBoxResult.No Then
                Exit Sub
            End If
            ' The credit account fields are reset and then filled from the chosen account item;
            ' increasePettyCash reads them.
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId

            AccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName


            Dim myload As New loadsticombos

            ' Checking or bank accounts load the banks linked to that account. Savings loads the
            ' savings banks, and cash shows the cash-in-hand panel instead. Any other account
            ' clears the bank choice.
            If AccountItemName.ToUpper().Contains("CHECKING") = True Or AccountItemName.ToLower().Contains("bank") = True Or AccountName.ToLower.Contains("bank") = True Then
                myload.loadCheckingbanks(cboCashBank, 1, CrAccountID, CrAccountItemID)
                ' The first bank loaded is preselected. If the list is empty the user is told and no
                ' top-up happens.
                If cboCashBank.SelectedItem Is Nothing Then
                    MsgBox("No bank found for the selected account", MsgBoxStyle.Exclamation, "Transfer Not Made")
                    Exit Sub
                End If
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                myload.loadSavingsbanks(cboCashBank, 1)
                If cboCashBank.SelectedItem Is Nothing Then
                    MsgBox("No bank found for the selected account", MsgBoxStyle.Exclamation, "Transfer Not Made")
                    Exit Sub
                End If
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToLower = "Cash".ToLower Then
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
                checkBankID = 0
            End If
            ' The account item name is used when present; otherwise the parent account name is
            ' used.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If

            ' The top-up runs for every account except one named exactly "Checking Account" (in
            ' any case).
            If AccountItemName.ToUpper() <> "Checking Account".ToUpper Or AccountItemName.ToUpper = "Savings Account".ToUpper() Then
                increasePettyCash()
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
