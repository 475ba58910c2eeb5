' Runs part of a petty-cash request form: it loads the screen, switches the entry buttons between
' modes, deletes requests, and pays an outstanding bill from petty cash. The form's fields carry
' state between handlers. Picking an expense sets expenseid, which fillBillList uses to find
' bills; fillBillList then sets billid and lblOldAmountDue, which paybill reads. The btnAdd
' caption acts as the form's mode. The Cancel branch of btnExit and deleteInfo both return the
' form to Add mode. The worker timer clears the result labels once after a delete.
Imports LansaVex
Partial Public Class UIPettyCashRequest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the bills for the current expense by agent name, balance, date and id, and hides the
    ''' bill panel when there are none. When exactly one bill comes back it is preselected for
    ''' payment. With several bills, nothing is chosen here.
    ''' </summary>
    Private Sub fillBillList()
        Dim j As Integer = 0
        Dim myBilllist As System.Collections.ArrayList
        Dim mBill As New bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
        Dim item As ListViewItem
        lvBills.Items.Clear()
        ' The lookup object is blank apart from its charge, which carries the current expenseid;
        ' selectbillbyid is called on that object.
        mBill.billchargetype = New charge(expenseid, "", "", 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
        myBilllist = mBill.selectbillbyid
        If myBilllist.Count > 0 Then
            pnlBill.Visible = True
            Dim rowBill As bill
            For Each rowBill In myBilllist
                item = New ListViewItem(rowBill.shippingagent.name)
                item.SubItems.Add(rowBill.billbalance)
                item.SubItems.Add(rowBill.BillDate)
                item.SubItems.Add(rowBill.Billid)
                lvBills.Items.Add(item)
            Next
            ' Subitem indexes follow the Add order above: 1 is the balance and 3 is the bill id. A
            ' single bill with balance 250 and id 17 gives lblOldAmountDue "250" and billid 17.
            If lvBills.Items.Count = 1 Then
                Dim mylist As ListViewItem = lvBills.Items(0)
                lblOldAmountDue.Text = mylist.SubItems(1).Text
                billid = mylist.SubItems(3).Text
                rbPayBill.Checked = True
            End If
        Else
            pnlBill.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Builds a transaction from transid, oldamount, the picked date and the recipient, then asks
    ''' for its deletion. A return of 0 counts as failure. The form is reset to Add mode whatever
    ''' the result.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            ' With no recipient selected, the cast gives Nothing and the exception is caught.
            ' The delete then never runs and a failure message is shown.
            Dim mydriver As New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

            Dim mypettycash As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing)
            mypettycash.pettycashtransid = transid
            ' oldamount is set by btnDelete_Click from the amount box just before this method
            ' runs.
            mypettycash.oldamount = oldamount
            mypettycash.expensedate = dtpDate.Value.Date
            mypettycash.recipient = mydriver
            mypettycash.myexpensedescription = New charge(0, "", "", 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            If mypettycash.deletepettycashRequest = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
            Else
                lblSaveResults.Text = "Delete Successful"

            End If
            ' Same reset as the Cancel branch of btnExit: the list is re-enabled, entries are
            ' cleared, the panel is disabled and the captions are restored.
            lvAccountsCur.Enabled = True
            cleaner()
            fill_Listview()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"

            btnDelete.Enabled = False

        Catch ex As Exception
            MsgBox("Delete Unsuccessful", MsgBoxStyle.Exclamation, "Delete")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the recipient, car and driver combos, the agents and the user's shipping lines, and
    ''' clears the amount, house BL and vendor choice. Resetting depositPromptItem lets the
    ''' container-deposit dialog show again on the next selection.
    ''' </summary>
    Private Sub cleaner()
        Dim cb As New loadsticombos
        cb.loademployees(cboRecipient)
        cb.loadCarNumbers(CboCarNumber)
        cb.loadDriverEmployees(cboDriver)

        txtAmount.Text = ""

        txtHouseBL.Text = ""
        rbAgent.Checked = False
        rbShippingLine.Checked = False
        txtClientName.Text = ""
        pnlClientname.Visible = False
        loadagents()
        cb.myshippinglines(cboVendor, myuserid)
        loadshippinglines()
        fill_Listview()
        depositPromptItem = Nothing
    End Sub

    ''' <summary>
    ''' Records a petty-cash payment against billid, capped at the amount due. With 300 typed and
    ''' 250 due, 250 is paid; with 100 typed, 100 is paid. Non-numeric text makes CType throw, and
    ''' nothing here catches it.
    ''' </summary>
    Private Sub paybill()
        Dim mybillpayment As New billpayment(0, Nothing, 0, 0, Nothing, Nothing, 0, "", "")
        Dim mybill As New bill(billid, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)

        mybillpayment.userdetail = auser
        If CType(txtAmount.Text, Decimal) > CType(lblOldAmountDue.Text, Decimal) Then
            mybillpayment.amountpaid = CType(lblOldAmountDue.Text, Decimal)
        Else
            mybillpayment.amountpaid = CType(txtAmount.Text.Trim, Decimal)
        End If
        mybillpayment.billamountdue = CType(lblOldAmountDue.Text, Decimal)

        mybillpayment.datepaid = dtpDate.Value.Date
        mybillpayment.mybill = mybill
        mybillpayment.paymentmode = "Petty Cash"

        ' Petty cash has no bank or cheque, so both are zeroed; Val of the empty cheque string
        ' gives 0.
        bankid = 0
        chequeNo = ""
        ' The bill list is cleared and its panel hidden only when the payment is stored. On
        ' failure both stay as they were.
        If mybillpayment.addbillpayment(CInt(Val(chequeNo)), bankid, billid) Then
            lvBills.Items.Clear()
            pnlBill.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A closed day blocks every mode. Otherwise the vendor id and type come from cboVendor
    ''' according to the checked radio: "s" for a shipping line or airline, "a" for an agent. If
    ''' nothing is selected, or the item is of the other type, the exception is swallowed and the
    ''' previous vendorid and vendortype stay.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If dayClosed = True Then
            MsgBox("Day Closed", MsgBoxStyle.Exclamation, "Day Closed")
            Exit Sub
        End If
        Try
            If rbShippingLine.Checked = True Or rbAirline.Checked = True Then
                vendorid = CType(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"c
            ElseIf rbAgent.Checked = True Then
                vendorid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
        Catch ex As Exception

        End Try

        Try
            ' The caption is the state. Add opens the panel and becomes Save. Edit opens the panel
            ' with the expense locked and becomes Update. Update runs updateInfo and Save runs
            ' saveInfo.
            Select Case btnAdd.Text
                Case "&Add"
                    cboExpDescription.Enabled = True
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False
                    lblSaveResults.Text = ""

                Case "&Edit"
                    ' Keeps the amount from before the edit; an empty box counts as 0.
                    oldamount = CType(IIf(txtAmount.Text = "", 0, txtAmount.Text), Decimal)
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False
                    ' Only these transport and driver account names show the car-number panel.
                    If Me.customerAcc = "Transport Expense" Or Me.customerAcc = "Transport Expenses" Or Me.customerAcc = "Transport Allowance" Or Me.customerAcc = "Transport Bonus" Or Me.customerAcc = "Transport Commission" Or Me.customerAcc = "Driver Allowance" Or Me.customerAcc = "Driver Bonus" Or Me.customerAcc = "Driver Commission" Then
                        pnlCarNumbers.Visible = True
                    Else
                        pnlCarNumbers.Visible = False
                    End If

                Case "&Update"
                    ' A vendor is required only while the customer-account panel is visible, which
                    ' the expense selection does for billable charges.
                    If cboVendor.Text = "" And pnlCustomerAccount.Visible = True Then
                        MsgBox("Please Select shippingagent")
                        Exit Sub
                    End If
                    updateInfo()

                    lvAccountsCur.Enabled = True

                Case "&Save"
                    NewBillofLading = ("")
                    ' A house BL needs a vendor kind. Only the agent and shipping-line options
                    ' count in this check.
                    If txtHouseBL.TextLength > 0 And rbAgent.Checked = False And rbShippingLine.Checked = False Then
                        lblSaveResults.Text = "Please Select shippingagent"
                        Exit Sub
                    End If
                    saveInfo()
                    fill_Listview()
                    lvAccountsCur.Enabled = True

                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Started after a delete, it clears the result labels once and stops itself, so each start
    ''' gives a single tick.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        lblResultsText.Text = ""
        worker.Stop()
    End Sub


    ''' <summary>
    ''' With the Exit caption the form closes. Any other caption acts as Cancel: the entries are
    ''' discarded and the form returns to Add mode.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            Select Case btnExit.Text = "E&xit"
                Case True
                    Me.Close()
                Case False
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvAccountsCur.Enabled = True
                    btnDelete.Enabled = False
            End Select

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim deletepettycash As MsgBoxResult
        deletepettycash = MsgBox("Are you sure you want To delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
        If deletepettycash = MsgBoxResult.Yes Then
            Try
                ' Read before deleteInfo runs. Non-numeric text throws here and shows the error,
                ' and the delete and the timer are both skipped.
                oldamount = CType(txtAmount.Text, Decimal)
                deleteInfo()
                worker.Start()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the list each time the form regains focus. A pending transAmount fills an empty
    ''' amount box and is then zeroed, so it is used only once.
    ''' </summary>
    Private Sub UIPettyCashRequest_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        fill_Listview()
        Dim mydaystart As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = CType(transAmount, String)
            transAmount = 0
        End If
    End Sub

    ''' <summary>
    ''' Moves the date picker to the later of the last petty-cash day for the currency and the last
    ''' float day. The sentinel date means there is no float, so the picker's current date stands
    ''' in. Every branch below sets the picker to da2; when the float day is two days after the
    ''' petty-cash day, the float day wins.
    ''' </summary>
    Private Sub selectLastDay()
        Dim mypettycash As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        da = mypettycash.selectpettycashLastDay(CurrencyId).pettycashday
        da1 = mypettycash.selectLastFloat().pettycashday
        If da1 = CDate("01-01-1990") Then
            da1 = dtpDate.Value.Date
        End If
        If da < da1 Then
            da2 = da1
        Else : da2 = da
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
    ''' Saves the displayed current balance as the petty-cash amount for todayDate. On success it
    ''' realigns the picker through selectLastDay.
    ''' </summary>
    Private Sub ResetPettyCash()
        Dim mydaystartamount As New daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        mydaystartamount.pettycashamount = CType(lblCurrentBalance.Text, Decimal)
        mydaystartamount.pettycashday = todayDate
        If mydaystartamount.resetPettyCash Then
            selectLastDay()
        End If

    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub


    ''' <summary>
    ''' Fills the recipient with the employee linked to the logged-in user. Any failure leaves the
    ''' recipient text unchanged, with no message.
    ''' </summary>
    Private Sub employeeRecipient()
        Try
            Dim mydriver As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            mydriver = mydriver.selectemployeebyUserid(ModMain.myuserid)
            cboRecipient.Text = mydriver.CompleteName
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' todayDate is taken from the picker's initial value before anything changes it; selectLastDay
    ''' and ResetPettyCash compare against it. CurrencyId must be set before the expense charges
    ''' load, because they are loaded per currency. Any exception silently stops the rest of the
    ''' setup.
    ''' </summary>
    Private Sub Addotherexpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        todayDate = dtpDate.Value.Date
        Try
            If ChartOfAccounts = True Then

                btnAddExpenses.Visible = True
            Else
                btnAddExpenses.Visible = False
            End If

            loadcurrencies()
            Dim freightcurrencies As New currency(0, "")
            Dim clientsSale As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)

            freightcurrencies = freightcurrencies.selectcurrency
            CurrencyId = freightcurrencies.currencyid
            cboCurrency.Text = freightcurrencies.currencyname
            loadTransferFrom()
            fill_Listview()

            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            cb.loadclients(Me.cboTransClient)
            cb.loadDestinationSale(cboDestination)
            cb.loademployees(cboRecipient)
            ' Hides the vendor option for the freight mode the company does not use.
            If companyDefault = "SEA FREIGHT" Then
                rbAirline.Visible = False
            ElseIf companyDefault = "AIR FREIGHT" Then
                rbShippingLine.Visible = False
            End If
            'leave this
            If Accounts Then
                ' The approve and authorize buttons are only ever shown here, never hidden.
                ' Payment controls depend on AccountsPayable, and users without Accounts cannot
                ' change the request date.
                If AccountingApprover Then
                    btnApprove.Visible = True
                End If
                If AccountingAuthorizer Then
                    btnAuthorize.Visible = True
                End If

                If AccountsPayable Then
                    pnlDatePaid.Visible = True
                    lblPaymentDate.Visible = True
                    dtpPaymentDate.Visible = True
                    pnlTransferFrom.Visible = True
                    btnPay.Visible = True
                Else
                    btnPay.Visible = False
                    pnlDatePaid.Visible = False
                    lblPaymentDate.Visible = False
                    dtpPaymentDate.Visible = False
                    pnlTransferFrom.Visible = False
                End If
                btnAddExpenses.Visible = True
                btnViewPaid.Visible = True
                dtpDate.Enabled = True
            Else
                pnlTransferFrom.Visible = False
                btnAddExpenses.Visible = False
                btnViewPaid.Visible = False
                dtpDate.Enabled = False
                lblPaymentDate.Visible = False
                dtpPaymentDate.Visible = False
            End If
            employeeRecipient()


        Catch ex As Exception

        End Try

    End Sub

    Private Sub VoucherCheck()
        ' Sets a warning beside the BL number box without clearing it; myerrors clears it when it
        ' runs.
        ErrorProvider1.SetError(txtBLNo, "Is Voucher No. Correct?")
    End Sub

    ''' <summary>
    ''' Posts a deposit of the typed amount to the bank checkBankID on the picked date, against the
    ''' credit account fields. Any exception prompts the user and opens the bank-deposit dialog
    ''' modally.
    ''' </summary>
    Private Sub increasePettyCash()
        Try
            Dim myMakeDeposit As New banktransactions(0, txtAmount.Text, New bank(checkBankID, "", "", 0, Nothing, "", Nothing, "", "", False, "", ""), dtpDate.Value.Date, Nothing)

            If myMakeDeposit.IncreasePettyCash(ModMain.myuserid, CrAccountID, CrAccountItemID, CraccType, CrAccountName) Then

            End If
        Catch ex As Exception
            MsgBox("Please increse petty cash balance")
            addBankDeposit.ShowDialog()

        End Try

    End Sub

    ''' <summary>
    ''' Sets or clears an error marker on each required field; an empty message removes the marker.
    ''' Nothing is returned, so saving is not blocked here.
    ''' </summary>
    Private Sub myerrors()

        If txtBLNo.Text = "" Then
            ErrorProvider1.SetError(txtBLNo, "Please enter BL No.")
        Else
            ErrorProvider1.SetError(txtBLNo, "")
        End If
        If txtOpExpensesBL.Text = "" Then
            ErrorProvider1.SetError(txtOpExpensesBL, "Please enter BL No. Or BL Not found In database")
        Else
            ErrorProvider1.SetError(txtOpExpensesBL, "")
        End If

        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If

        If cboExpDescription.Text = "" Then
            ErrorProvider1.SetError(cboExpDescription, "Please Select expense")
        Else
            ErrorProvider1.SetError(cboExpDescription, "")
        End If

        If cboDriver.Text = "" Then
            ErrorProvider1.SetError(cboDriver, "Please Select Driver")
        Else
            ErrorProvider1.SetError(cboDriver, "")
        End If
        If CboCarNumber.Text = "" Then
            ErrorProvider1.SetError(CboCarNumber, "Please Select Or enter car number")
        Else
            ErrorProvider1.SetError(CboCarNumber, "")
        End If
        If cboRecipient.Text = "" Then
            ErrorProvider1.SetError(cboRecipient, "Please Select recipient")
        Else
            ErrorProvider1.SetError(cboRecipient, "")
        End If
    End Sub

    ''' <summary>
    ''' The expense combo is reloaded after the dialog closes, so newly added charges appear at
    ''' once.
    ''' </summary>
    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click
        Dim uiAddExpenses As New UIAddcharges
        uiAddExpenses.ShowDialog()
        Dim cb As New loadsticombos
        cb.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub


    Private Sub cboExpDescription_Click(sender As Object, e As EventArgs) Handles cboExpDescription.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The item the container-deposit dialog was last shown for. Both events below can fire for one
    ''' pick, and comparing against this item stops a second prompt.
    ''' </summary>
    Private depositPromptItem As Object

    ''' <summary>
    ''' Copies the chosen charge's id, type, accounts, taxable and billable flags into form fields
    ''' and resets ohid and myomid. With no selection the cast fails, the exception is swallowed and
    ''' later fields keep their old values.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpDescription.SelectionChangeCommitted, cboExpDescription.SelectedIndexChanged
        Try
            txtHouseBL.Text = ""

            Dim myexpense As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", CType(cboExpDescription.SelectedItem, charge).type, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New accountItem(CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId, "", "", Nothing, Nothing, ""), New account(CType(cboExpDescription.SelectedItem, charge).Account.accountId, "", "", Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", "", ""), "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            chrgID = myexpense.chargeid
            chargeType = myexpense.type
            DrAccountID = CType(cboExpDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(cboExpDescription.SelectedItem, charge).taxable

            pnlClientname.Visible = False
            ohid = 0
            myomid = 0
            customerAcc = CType(cboExpDescription.SelectedItem, charge).Account.accountName
            customerAccItem = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemName
            expenseid = CType(cboExpDescription.SelectedItem, charge).ChargeId
            billable = CType(cboExpDescription.SelectedItem, charge).Billable
            ' Billable charges show the customer-account panel and hide the bill panel. Other
            ' charges hide both the operational-expense and customer-account panels.
            If billable = True Then

                pnlCustomerAccount.Visible = True
                pnlBill.Visible = False
                chkbxBillable.Checked = True
            Else
                pnlOperationalExpenses.Visible = False
                pnlCustomerAccount.Visible = False
                chkbxBillable.Checked = False
            End If
            ' Runs after the billable step, so when the amount box was disabled the
            ' customer-account panel ends up hidden even for a billable charge.
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                pnlHouseNotFound.Visible = False
            End If

            ' Case-insensitive match on the displayed text. The dialog opens only when the
            ' selected object differs from the last one prompted for.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                If Not cboExpDescription.SelectedItem Is depositPromptItem Then
                    depositPromptItem = cboExpDescription.SelectedItem
                    Dim containerdeposit As New UICompanyDeposit("PettyCash")
                    containerdeposit.ShowDialog()
                End If
            Else
                depositPromptItem = Nothing
            End If
            txtInterchange.Text = ""
        Catch ex As Exception

        End Try
    End Sub

End Class
