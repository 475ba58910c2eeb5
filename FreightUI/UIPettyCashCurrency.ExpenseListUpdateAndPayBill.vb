' Manages one currency's petty cash expenses on a form: it lists the chosen day's expenses, loads
' a clicked entry into the editor, updates or deletes it, and pays a pending bill from petty cash.
' The add button's caption acts as a state machine (&Add then &Save, &Edit then &Update) that
' decides what each click does, and the exit button's caption chooses between closing and
' cancelling. Form fields such as transid, omid, oldamount, customerAcc and billid are filled when
' a row or bill is picked and are read later by updateInfo, deleteInfo and paybill. After a change
' the list is reloaded through fill_Listview, and the worker timer clears the status labels on its
' next tick.
Imports LansaVex
Partial Public Class UIPettyCashCurrency
    Inherits Form

    ''' <summary>
    ''' Rebuilds a pettycashtransaction from the editor controls and saves it through editexpense. A
    ''' failed validation exits early and leaves the editor as it is so the user can correct it,
    ''' while any thrown exception is reported and resets the editor to the &amp;Add state.
    ''' </summary>
    Private Sub updateInfo()
        Dim platenumber As String = ""
        Dim driverNumber As Integer = 0
        Dim mydriver As employee = Nothing
        Try
            Call myerrors()
            ' Amount, description and recipient are all required before anything is built.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboRecipient.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            If pnlCustomerAccount.Visible And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If
            'CASH PAYMENT
            Dim myexpense As New pettycashtransaction 'list of expenses
            Dim chargedetail As charge 'charge detail
            Dim recipientdetail As employee 'recepiment detail for imprest
            ' Only the selected charge id is carried over. With no item selected the cast yields
            ' Nothing, so the member access throws and the outer Catch ends the update with a
            ' message.
            chargedetail = New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing)
            recipientdetail = New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing)
            ' With no house B/L the expense is attached to a placeholder ocean master and client
            ' with id 0; otherwise the omid and clientid fields link it to the shipment and
            ' customer.
            If txtHouseBL.Text.Length = 0 Then
                Dim omdetail As New OceanMaster(0, CDate(Nothing), "", 0, "", "", CDate(Nothing), Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, CDate(Nothing), "", "", Nothing, "", Nothing, Nothing, CDate(Nothing), "", "", "", Nothing, "", "", 0, 0, 0, False, 0.0, 0.0, False, 0.0, 0.0, Nothing, False, Nothing, "shipment")
                myexpense.myoceanmaster = omdetail
            Else
                Dim omdetail As New OceanMaster(omid, CDate(Nothing), "", 0, "", "", CDate(Nothing), Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, CDate(Nothing), "", "", Nothing, "", Nothing, Nothing, CDate(Nothing), "", "", "", Nothing, "", "", 0, 0, 0, False, 0.0, 0.0, False, 0.0, 0.0, Nothing, False, Nothing, "shipment")
                myexpense.myoceanmaster = omdetail
            End If
            If txtHouseBL.Text.Length = 0 Then
                Dim cust As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0.0, False, "", "", CDate(Nothing), 0.0)
                myexpense.customer = cust
            Else
                Dim cust As New client(clientid, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0.0, False, "", "", CDate(Nothing), 0.0)
                myexpense.customer = cust
            End If

            ' Every update is written with account "cr" and transaction type "Payment", whatever
            ' was stored before.
            myexpense.account = "cr"
            myexpense.transtype = "Payment"
            myexpense.myexpensedescription = chargedetail
            myexpense.recipient = recipientdetail
            myexpense.expenseamount = txtAmount.Text
            myexpense.expensedate = dtpDate.Value.Date
            myexpense.expenseuser = auser
            myexpense.pettycashtransid = transid
            ' oldamount is the amount the row had when &Edit was clicked, so editexpense receives
            ' both the previous and the new amount.
            myexpense.oldamount = oldamount
            myexpense.BillofLading = txtBLNo.Text
            myexpense.PettyCashDescription = txtPettycashDescription.Text
            ' With the transport panel showing, driver, plate, destination and origin are all
            ' required; a missing one ends the update without saving.
            If pnlCarNumbers.Visible Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Or cboDestination.Text = "" Or cboOrigin.Text = "" Then
                    Call myerrors()
                    Exit Sub
                End If
                If lvContainers.CheckedItems.Count = 0 Then
                    ' Answering Yes stops so a container can be ticked, and answering No saves the
                    ' expense with no container.
                    If MsgBox("No Container Selected. Do you want to select a container?", vbQuestion + vbYesNo + vbDefaultButton1, "Container Expense") = MsgBoxResult.Yes Then Exit Sub
                End If
                Dim mycar As New logcompanyvehicle(Nothing)
                ' A driver typed in rather than picked from the list makes the cast yield Nothing
                ' and throw, so driverID falls back to Nothing while the typed name is still
                ' carried in mydriver.
                Try
                    driverID = CType(cboDriver.SelectedItem, employee).employeeid
                Catch ex As Exception
                    driverID = Nothing
                End Try
                mydriver = New employee(driverID, cboDriver.Text, "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing)
                ' The plate is upper-cased, so "abc 123" and "ABC 123" are recorded as the same
                ' plate.
                platenumber = CboCarNumber.Text.ToUpper
                mycar.VehicleReg = platenumber
                mycar.description = "Truck"
                mycar.InternalVehicle = True
                Call mycar.addcarnumber(cboDriver.Text)
                mycar.add_destination(cboDestination.Text)
            End If
            myexpense.PVNumber = txtVoucherNo.Text
            ' When the transport panel is hidden, mydriver stays Nothing and platenumber stays
            ' empty.
            If myexpense.editexpense(mydriver, platenumber, destID, transCustID, DrAccountID, DrAccountItemID, origID, "") Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            Call fill_Listview() ' to refresh listview
            worker.Start()
            Call cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            txtHouseBL.Text = ""

        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            MessageBox.Show(ex.Message, "Update Unsuccessful")
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            Call cleaner()
        End Try
    End Sub


    ''' <summary>
    ''' Loads every expense for the selected date in the form's currency. lvResults_Click reads the
    ''' subitems back by index (1 amount, 2 recipient, 3 account name, 5 user id, 6 ocean master id,
    ''' 8 transaction id, 9 B/L, 10 description, 11 PV number), so any change to their order here
    ''' must be made there too.
    ''' </summary>
    Private Sub fill_Listview()
        Dim i As Integer = 0
        Dim myexpense As New pettycashtransaction 'list of expenses
        totalexpenses = 0
        lvResults.Items.Clear()
        Dim mychargelist As ArrayList
        myexpense.Currency = New freightcurrency(Currencyid)
        ' The same date is passed as start and end, so only that single day is listed.
        mychargelist = myexpense.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date)
        For Each myexpense In mychargelist
            Dim mylists As New ListViewItem(myexpense.myexpensedescription.chargename & "  |  " & myexpense.myexpensedescription.type)
            mylists.SubItems.Add(myexpense.expenseamount)
            mylists.SubItems.Add(myexpense.recipient.CompleteName)
            ' This account name is what lvResults_Click stores in customerAcc and compares with
            ' "Transport Expense".
            mylists.SubItems.Add(myexpense.myexpensedescription.Account.accountName) '3
            mylists.SubItems.Add(myexpense.expenseuser.name) '4
            mylists.SubItems.Add(myexpense.expenseuser.userid) '5
            mylists.SubItems.Add(myexpense.myoceanmaster.oceanmasterid) '6
            mylists.SubItems.Add(myexpense.customer.clientid) '7 customer id
            mylists.SubItems.Add(myexpense.pettycashtransid) '8
            mylists.SubItems.Add(myexpense.myoceanmaster.billoflading) '9
            mylists.SubItems.Add(myexpense.PettyCashDescription) '10
            mylists.SubItems.Add(myexpense.PVNumber)
            mylists.Tag = myexpense
            lvResults.Items.Add(mylists)
            i = i + 1
            ' Amounts are summed as rows are added; for example, rows of 50 and 25.5 show a total
            ' of 75.5 and "2 Records Found".
            totalexpenses = totalexpenses + myexpense.expenseamount
        Next
        lblTotalExpenses.Text = totalexpenses
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        ' The timer clears the record count on its next tick, and paying a voucher stays disabled
        ' until a row is clicked.
        worker.Start()
        btnPayVoucher.Enabled = False
    End Sub
    ''' <summary>
    ''' Shows the cash-in-hand balance of the account item returned for this currency.
    ''' </summary>
    Private Sub cashBalance()

        Dim myaccount As New accountItem(Nothing)
        myaccount = myaccount.selectcashbalance(Currencyid)
        lblCashInHand.Text = myaccount.AccountItemBalance
    End Sub
    ''' <summary>
    ''' Lists the bills for the charge held in expenseid, in subitem order agent, balance, date, id;
    ''' the bill panel is shown only when at least one exists.
    ''' </summary>
    Private Sub fillBillList()
        Dim i As Integer = 0
        Dim mybill As New bill(Nothing)
        lvBills.Items.Clear()
        mybill.Billchargetype = New charge(expenseid, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing)
        Dim mybilllist As ArrayList
        mybilllist = mybill.selectbillbyid()
        If mybilllist.Count > 0 Then
            pnlBill.Visible = True
            For Each mybill In mybilllist
                Dim mylists As New ListViewItem(mybill.shippingagent.name)
                mylists.SubItems.Add(mybill.billbalance)
                mylists.SubItems.Add(mybill.BillDate)
                mylists.SubItems.Add(mybill.billid)
                lvBills.Items.Add(mylists)

            Next
            ' With exactly one bill it is preselected: its balance becomes the amount due, its id
            ' goes into billid, and Pay Bill is checked, ready for paybill.
            If lvBills.Items.Count = 1 Then
                Dim item As ListViewItem = lvBills.Items(0)
                lblOldAmountDue.Text = item.SubItems(1).Text
                billid = item.SubItems(3).Text
                rbPayBill.Checked = True
                item = Nothing
            End If
        Else
            pnlBill.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Copies the clicked row into the editor and the form fields used by &amp;Edit, &amp;Update
    ''' and delete. A click on empty space makes SelectedItems(0) throw, the Catch ignores it, and
    ''' only the pay voucher button changes.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        btnPayVoucher.Enabled = True
        Try
            txtAmount.Visible = True
            Dim item As ListViewItem = lvResults.SelectedItems(0)
            cboExpDescription.Text = item.Text
            txtAmount.Text = item.SubItems(1).Text
            cboRecipient.Text = item.SubItems(2).Text
            ' cust and customerAcc both receive the account name from column 3.
            cust = item.SubItems(3).Text
            customerAcc = item.SubItems(3).Text
            lblId.Text = item.SubItems(5).Text
            transid = item.SubItems(8).Text
            omid = item.SubItems(6).Text
            txtHouseBL.Text = item.SubItems(9).Text
            txtPettycashDescription.Text = item.SubItems(10).Text
            txtVoucherNo.Text = item.SubItems(11).Text
            item = Nothing
            ' An ocean master id above 0 marks an expense tied to a shipment, so the customer
            ' panel shows the client as "name [ number ]" and the transport panel is hidden.
            If omid > 0 Then
                pnlCustomerAccount.Visible = True
                Dim mypettycash As New pettycashtransaction
                mypettycash = mypettycash.selectpettycashcustomer(transid)
                txtClientName.Text = mypettycash.customer.name & " [ " & mypettycash.customer.clientnumber & " ]"
                pnlCarNumbers.Visible = False
            Else
                pnlCustomerAccount.Visible = False
                ' The account name is compared without regard to case.
                If customerAcc.ToLower = "Transport Expense".ToLower Then
                    Dim mypettycash As New pettycashtransaction
                    mypettycash.pettycashtransid = transid
                    Dim platenumberlist As ArrayList = mypettycash.selectTransportPettyCashList
                    pnlCarNumbers.Visible = True
                    ' The transport list holds, by position, plate, driver, destination, transport
                    ' customer id, B/L and transport client; the fields are filled only when the
                    ' list is not empty.
                    If platenumberlist.Count > 0 Then
                        CboCarNumber.Text = platenumberlist(0)
                        cboDriver.Text = platenumberlist(1)
                        cboDestination.Text = platenumberlist(2)
                        transCustID = platenumberlist(3)
                        txtBLNo.Text = platenumberlist(4)
                        cboTransClient.Text = platenumberlist(5)
                    End If
                    Call loadTransactionContainerList()
                Else
                    pnlCarNumbers.Visible = False
                End If

            End If
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the transaction in transid and reloads the list and balance. A recipient must be
    ''' selected in the combo, or the cast yields Nothing and the member access throws out of this
    ''' method.
    ''' </summary>
    Private Sub deleteInfo()
        Dim mydriver As New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", CDate(Nothing), CDate(Nothing))
        Dim myexpense As New pettycashtransaction 'list of expenses
        myexpense.pettycashtransid = transid
        myexpense.oldamount = oldamount
        myexpense.expensedate = dtpDate.Value.Date
        myexpense.recipient = mydriver
        myexpense.myexpensedescription = New charge(0, "", "", 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing) 'dummy to zero amount out
        ' A result of 0 is reported as an unsuccessful delete.
        If myexpense.deletepettycashtransaction = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        Call fill_Listview() ' to refresh listview
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        Call PettyCashBalance()
    End Sub
    ''' <summary>
    ''' Resets the editor: it reloads the recipient, plate, driver and vendor combos, clears the
    ''' inputs, hides both optional panels and reloads the list.
    ''' </summary>
    Private Sub cleaner()

        Dim myload As New loadsticombos
        Call myload.loademployees(cboRecipient)
        Call myload.loadCarNumbers(CboCarNumber)
        Call myload.loadDriverEmployees(cboDriver)
        txtAmount.Text = ""
        txtHouseBL.Text = ""
        rbAgent.Checked = False
        rbShippingLine.Checked = False
        Call myload.myshippinglines(cboVendor, myuserid)
        Call loadshippinglines()
        Call fill_Listview()
        ' omid returns to 0, so a later update with no row clicked uses the placeholder ocean
        ' master.
        omid = 0
        depositPromptItem = Nothing
        txtBLNo.Text = ""
        pnlCarNumbers.Visible = False
        pnlCustomerAccount.Visible = False

    End Sub

    ''' <summary>
    ''' Records a petty cash payment against billid, capped at the amount due. For example, typing
    ''' 120 against a due amount of 100 pays 100, while typing 80 pays 80.
    ''' </summary>
    Private Sub paybill()
        Dim mypayment As New billpayment(Nothing)
        Dim mybill As New bill(billid, 0, 0, 0, Nothing, Nothing, Nothing, "", CDate(Nothing), "", CDate(Nothing), 0, Nothing, 0, 0, Nothing, Nothing, 0)
        mypayment.userdetail = auser
        If CDec(txtAmount.Text) > CDec(lblOldAmountDue.Text) Then
            mypayment.amountpaid = CDec(lblOldAmountDue.Text)
        Else
            mypayment.amountpaid = txtAmount.Text.Trim
        End If
        mypayment.billamountdue = lblOldAmountDue.Text
        mypayment.datepaid = dtpDate.Value.Date
        mypayment.mybill = mybill
        mypayment.paymentmode = "Petty Cash"
        ' Petty cash has no bank or cheque, and Val("") is 0, so a cheque number of 0 is passed.
        bankid = Nothing
        chequeNo = ""
        ' Only a successful payment empties and hides the bill list; after a failure it stays as
        ' it was.
        If mypayment.addbillpayment(CInt(Val(chequeNo)), bankid, billid) Then
            lvBills.Items.Clear()
            pnlBill.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the add button's caption. A closed day blocks every action.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If dayClosed Then
            MsgBox("Day Closed", MsgBoxStyle.Exclamation, "Day Closed")
            Exit Sub
        End If
        ' The vendor comes from cboVendor as a shipping line or an agent, depending on the radio
        ' button. With nothing selected the cast throws, the exception is ignored, and vendorid
        ' and vendortype keep their earlier values.
        Try
            If rbShippingLine.Checked Then
                vendorid = CType(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"c
            Else
                vendorid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
        Catch ex As Exception
        End Try
        Try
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
                    ' The amount is captured before editing begins, and updateInfo passes it on as
                    ' the previous amount.
                    oldamount = txtAmount.Text
                    ' The charge cannot be changed during an edit, and updateInfo sends only the
                    ' selected charge's id.
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    If customerAcc.ToLower = "Transport Expense".ToLower Then
                        pnlCarNumbers.Visible = True
                        DeleteContainerFlag = True
                    Else
                        pnlCarNumbers.Visible = False
                    End If
                Case "&Update"
                    ' An expense tied to a customer account needs a vendor before it is updated.
                    If cboVendor.Text = "" And pnlCustomerAccount.Visible Then
                        MsgBox("Please select shippingagent")
                        Exit Sub
                    End If
                    Call updateInfo()
                    Call PettyCashBalance()
                    lvResults.Enabled = True
                Case "&Save"
                    NewBillofLading = ""
                    ' A new expense with a house B/L needs either the agent or the shipping line
                    ' option chosen.
                    If txtHouseBL.TextLength > 0 And rbAgent.Checked = False And rbShippingLine.Checked = False Then
                        lblSaveResults.Text = "Please select shippingagent"
                        Exit Sub
                    End If

                    Call saveInfo()
                    Call fill_Listview()
                    Call PettyCashBalance()
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each Start of the timer shows the status labels for one interval; the tick clears both
    ''' labels and stops the timer.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            ' The caption "E&xit" closes the form; any other caption cancels the current add or
            ' edit and restores the &Add state.
            Select Case btnExit.Text = "E&xit"
                Case True
                    Close()
                Case False
                    Call cleaner()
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

End Class
