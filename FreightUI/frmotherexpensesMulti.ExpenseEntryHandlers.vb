' Handles the data-entry events of a multi-line petty cash expense form. Picking a charge in
' cboExpDescription stores its ids in form-level fields and shows the customer, transport, yard or
' operational panel that the charge's account name calls for. The bill-of-lading boxes then look
' up a norrarix record to fill the client, ohid, omid and shipping line values. Buttons open
' dialogs and reload combo boxes once those dialogs close. The Activated handler copies the shared
' NewBillofLading and transAmount values into the fields and then clears them, so each is used
' once. Most handlers have empty Catch blocks, so a failed lookup or cast leaves the fields as
' they were.
Imports LansaVex

Partial Public Class frmotherexpensesMulti
    Inherits System.Windows.Forms.Form

#Region "behaviours"
    ''' <summary>
    ''' Sets or clears an ErrorProvider message on each of seven inputs, checking only whether the
    ''' Text is empty, so a value of spaces passes. Setting an empty message removes the icon, so
    ''' calling this again after the user fills a field updates the display.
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

    ''' <summary>
    ''' Arrow keys have already moved the selection by KeyUp, so re-running the click handler loads
    ''' the newly selected row. Delete goes through btnDelete, so the key does whatever that
    ''' button's Click handler does.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If
    End Sub

    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click
        Dim frm As New UIAddcharges
        frm.ShowDialog()
        'refresh combobox
        Dim refresh As New loadsticombos
        If destN.Length > 0 Then
            refresh.loadExpenseCharges(cboExpDescription, 1)
        Else
            refresh.loadExpenseCharges(cboExpDescription, 1)
        End If

    End Sub

    ''' <summary>
    ''' Wired to SelectedIndexChanged alone, so one pick by the user runs this once, and a change
    ''' made in code runs it too. If SelectedItem is not a charge,
    ''' reading its fields throws and the empty Catch leaves every variable as it was.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpDescription.SelectedIndexChanged
        Try
            'Get the selected charge and set the variables here

            selectLastDay()

            txtHouseBL.Text = ""
            ' Builds a charge that holds only the chosen item's id, type, account item id and
            ' account id, with every other field blank, zero or Nothing. Only chrgID and
            ' chargeType are read from it.
            Dim MyCharge As charge = New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", CType(cboExpDescription.SelectedItem, charge).type, 0, 0, Nothing, 0, Nothing, Nothing, New accountItem(CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId, "", "", 0, Nothing, ""), New account(CType(cboExpDescription.SelectedItem, charge).Account.accountId, "", "", Nothing, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), "", "", Nothing, 0, Nothing, "", False, Nothing)
            chrgID = MyCharge.chargeid
            chargeType = MyCharge.type
            ' The debit account, the item ids, the taxable flag and the account names come
            ' straight from the selected item.
            DrAccountID = CType(cboExpDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(cboExpDescription.SelectedItem, charge).taxable
            pnlClientname.Visible = False
            ' Zeroing ohid and myomid keeps a house or master found for the previous charge from
            ' being carried over to this one.
            ohid = 0
            myomid = 0

            customerAcc = CType(cboExpDescription.SelectedItem, charge).Account.accountName
            customerAccItem = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemName
            expenseid = CType(cboExpDescription.SelectedItem, charge).chargeid
            ' Panels are chosen by exact, case-sensitive matches on the account name. For example,
            ' "Transport Allowance" shows the car numbers and the interchange fields, while
            ' "Transport Expense" shows the car numbers but hides the interchange fields and
            ' clears them. A name that matches no list hides every optional panel.
            If customerAcc = "Customer Expense" Or customerAcc = "Current Assets" Or customerAcc = "Customer Expenses" Then
                pnlCustomerAccount.Visible = True
                pnlBill.Visible = False
            Else
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                vendorid = 0
            End If
            If customerAcc = "Transport Expense" Or customerAcc = "Transport Expenses" Or customerAcc = "Transport Allowance" Or customerAcc = "Transport Bonus" Or customerAcc = "Transport Commission" Or customerAcc = "Driver Allowance" Or customerAcc = "Driver Bonus" Or customerAcc = "Driver Commission" Then
                pnlCarNumbers.Visible = True
                pnlBill.Visible = False
                If customerAcc = "Transport Allowance" Or customerAcc = "Transport Bonus" Or customerAcc = "Transport Commission" Or customerAcc = "Driver Allowance" Or customerAcc = "Driver Bonus" Or customerAcc = "Driver Commission" Then
                    pnlInterchange.Visible = True
                    txtContainerNumber.Visible = True
                Else
                    pnlInterchange.Visible = False
                    txtContainerNumber.Visible = False
                    txtInterchange.Text = ""
                End If
                ' The car number list is reloaded each time a transport or driver charge is
                ' picked.
                cb.loadAllDBCarNumbers(CboCarNumber)
            Else
                pnlCarNumbers.Visible = False
            End If
            If customerAcc = "Yard Expenses" Or customerAcc = "Yard Expense" Then
                pnlYard.Visible = True
                loadYards()
            Else
                pnlYard.Visible = False
            End If
            If customerAcc = "Operational Expenses" Or customerAcc = "Operational Expense" Then
                pnlOperationalExpenses.Visible = True
                pnlBill.Visible = False
            Else
                pnlOperationalExpenses.Visible = False
            End If

            ' txtAmount is disabled when a house lookup fails as txtHouseBL loses focus. Picking a
            ' charge re-enables it and hides the customer panel and the not-found notice, even if
            ' the checks above have just shown the customer panel.
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                pnlHouseNotFound.Visible = False
            End If

            ' Any charge whose text contains "container deposit", in any case, opens a modal
            ' deposit form before this handler returns.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                Dim br As New UICompanyDeposit("PettyCash")
                br.ShowDialog()
            End If
            txtInterchange.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When the house bill is not found, focus is sent back to the box and the amount stays
    ''' disabled until a new charge is picked. When it is found, the consignee's name and number
    ''' fill txtClientName, and clientid and ohid are set.
    ''' </summary>
    Private Sub txtBOL_Leave(sender As Object, e As EventArgs) Handles txtHouseBL.LostFocus
        Try
            If txtHouseBL.Text.Length > 0 Then
                Dim myHouse As norrarix = New norrarix
                myHouse = myHouse.selectHouseByHseLading(txtHouseBL.Text)
                If myHouse.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                    txtAmount.Enabled = False
                Else
                    txtClientName.Text = myHouse.consignee.name & " [" & myHouse.consignee.clientnumber & " ]"
                    clientid = myHouse.consignee.clientid
                    ohid = myHouse.norrarixid
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False

                End If
            End If
        Catch ex As Exception
        End Try

        ' This block runs even if the lookup above failed or the box was empty, so it resolves the
        ' master from whatever ohid now holds. myomid changes only when a master is returned.
        Try
            Dim om As New OceanMaster
            om = om.selectmasteridbyHBL(ohid)
            If om Is Nothing Then
            Else
                myomid = om.oceanmasterid
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCashFloat_Click(sender As Object, e As EventArgs) Handles btnCashFloat.Click
        My.Forms.addBankDeposit.ShowDialog()
    End Sub


    ''' <summary>
    ''' Runs each time the form regains focus, including after a modal dialog closes, so values
    ''' waiting in NewBillofLading or transAmount are picked up here.
    ''' </summary>
    Private Sub frmotherexpenses_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Dim thisDayObj As New daystartamount
        PettyCashBalance()

        ' The bill goes to the box that belongs to each visible panel, and the customer panel wins
        ' over the yard panel for the house box. Clearing NewBillofLading afterwards stops later
        ' activations from writing it again.
        If NewBillofLading <> "" Then
            If pnlCustomerAccount.Visible = True Then
                txtHouseBL.Text = NewBillofLading
            ElseIf pnlYard.Visible = True Then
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
        ' A pending transAmount fills the amount only when the box is empty, and is then zeroed.
        ' If the box already has text, transAmount stays pending for a later activation.
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = transAmount
            transAmount = 0
        End If
    End Sub

    Private Sub btnChargesDescription_Click(sender As Object, e As EventArgs) Handles btnChargesDescription.Click
        My.Forms.UIAddcharges.ShowDialog()
        'Refresh combo
        Dim refresh As New loadsticombos
        refresh.loadExpenseCharges(cboExpDescription, 1)
    End Sub

    Private Sub btnOfficeExpenses_Click(sender As Object, e As EventArgs) Handles btnOfficeExpenses.Click
        My.Forms.AddExpensesDescription.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opened without a modal wait, so both forms stay usable. transid and cust are passed with the
    ''' values they hold at click time.
    ''' </summary>
    Private Sub btnPayVoucher_Click(sender As Object, e As EventArgs) Handles btnPayVoucher.Click
        Dim Payvouch As New UIPayVoucher(transid, cust)
        Payvouch.Show()
    End Sub

    ''' <summary>
    ''' CloseUp fires when the calendar drop-down closes, not when a date is typed. dayClosed is
    ''' computed for the picked date before selectLastDay refreshes da2.
    ''' </summary>
    Private Sub dtpDate_CloseUp(sender As Object, e As EventArgs) Handles dtpDate.CloseUp
        Try
            todayDate = dtpDate.Value.Date
            Dim mystartdate As New daystartamount

            'check if day is closed
            dayClosed = mystartdate.PettyCashDayClose(dtpDate.Value.Date)
            selectLastDay()

            ' If the picked date is later than da2, the user either resets the balance or the
            ' picker moves back to da2. Setting Value in code does not raise CloseUp, so this does
            ' not re-enter the handler.
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Petty Cash Date") = MsgBoxResult.Yes Then
                    ResetPettyCash()
                Else
                    dtpDate.Value = da2
                End If
            End If
            ' The lists, the multi-entry data and the balance are reloaded whichever answer was
            ' given.
            fill_Listview()
            loadMulti()
            PettyCashBalance()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same lookup as losing focus when Enter is pressed, but it also sets shipline
    ''' and never disables txtAmount.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles txtHouseBL.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                If txtHouseBL.Text.Length > 0 Then
                    Dim myHouse As New norrarix
                    myHouse = myHouse.selectHouseByHseLading(txtHouseBL.Text)
                    If myHouse.oceanmaster Is Nothing Then
                        pnlHouseNotFound.Visible = True
                        txtHouseBL.Focus()
                        pnlClientname.Visible = False
                    Else
                        txtClientName.Text = myHouse.consignee.name & " [" & myHouse.consignee.clientnumber & " ]"
                        clientid = myHouse.consignee.clientid
                        ohid = myHouse.norrarixid
                        shipline = myHouse.oceanmaster.shippingline.name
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
    ''' Enter in the amount box submits the line through btnAdd and moves focus there, so the next
    ''' keystroke does not land in the amount.
    ''' </summary>
    Private Sub txtAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Dim frmNewEntry As New NewEntry
        frmNewEntry.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reloads the employee list on every click, so staff added elsewhere appear without reopening
    ''' the form.
    ''' </summary>
    Private Sub cboRecipient_Click(sender As Object, e As EventArgs) Handles cboRecipient.Click
        Dim retrieve As New loadsticombos
        retrieve.LoadAllEmployees(cboRecipient)
    End Sub

    ''' <summary>
    ''' Fills the driver from the recipient only while the car panel is showing and no driver has
    ''' been entered, so a chosen driver is never overwritten.
    ''' </summary>
    Private Sub cboRecipient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecipient.SelectedIndexChanged
        Try
            If pnlCarNumbers.Visible = True And cboDriver.Text = "" Then
                cboDriver.Text = CType(cboRecipient.SelectedItem, employee).Fullname
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Column 1 of the first selected row is the old amount due and column 3 is the bill id. With
    ''' no selection, SelectedItems(0) throws and nothing changes.
    ''' </summary>
    Private Sub lvBills_Click(sender As Object, e As EventArgs) Handles lvBills.Click
        Try
            Dim litem As ListViewItem
            litem = lvBills.SelectedItems(0)
            lblOldAmountDue.Text = litem.SubItems(1).Text
            billid = litem.SubItems(3).Text
            rbPayBill.Checked = True

        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboTransClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try

            ' Cleared back to 0 by the TextChanged handler below when the client text is emptied.
            transCustID = CType(cboTransClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Handles only rbShippingLine's change. When it becomes unchecked, the agent or airline list
    ''' loads instead if that option is checked. The vendor text defaults to the shipline found by
    ''' the last house lookup.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(sender As Object, e As EventArgs) Handles rbShippingLine.CheckedChanged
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
        Dim refresh As New loadsticombos
        refresh.loadagents(cboVendor)
    End Sub

    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            If rbShippingLine.Checked Then
                ' vendortype is "s" for a shipping line and "a" otherwise. An item that does not
                ' match the expected type throws, leaving vendorid and vendortype unchanged.
                vendorid = CType(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"c
            Else
                vendorid = CType(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub rbAgent_CheckedChanged(sender As Object, e As EventArgs) Handles rbAgent.CheckedChanged
        Try
            If rbAgent.Checked Then loadagents()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Emptying the client text reloads every client into cboDestination, blanks it and sets
    ''' transCustID back to 0, so no stale client id survives.
    ''' </summary>
    Private Sub cboTransClient_TextChanged(sender As Object, e As EventArgs) Handles cboTransClient.TextChanged
        If cboTransClient.Text = "" Then
            Dim s As New loadsticombos
            s.loadAllclients(cboDestination)
            cboDestination.Text = ""
            transCustID = 0
        End If
    End Sub

    ''' <summary>
    ''' VoucherCheck runs every time the amount box gains focus, not only when it is entered by Tab.
    ''' </summary>
    Private Sub txtAmount_Enter(sender As Object, e As EventArgs) Handles txtAmount.GotFocus
        VoucherCheck()
    End Sub

    Private Sub lnkBalance_LinkClicked(sender As Object, e As EventArgs) Handles lnkBalance.LinkClicked
        Try
            btnCashFloat.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any edit to the amount, including clearing it, shows the transfer panel, and nothing in this
    ''' handler hides it again.
    ''' </summary>
    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged
        Try
            pnlTransferFrom.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both bill-select buttons share one dialog. The Activated handler then places any
    ''' NewBillofLading into the box of the visible panel.
    ''' </summary>
    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click, btnSelectBLYard.Click
        UICurrentShipment.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs the lookup on every change of text, so each keystroke queries for a matching house bill
    ''' until one is found.
    ''' </summary>
    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged
        Try
            If txtHouseBL.Text.Length > 0 Then
                Dim myHouse As New norrarix
                myHouse = myHouse.selectHouseByHseLading(txtHouseBL.Text)
                If myHouse.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    ' Writes back the stored bill of lading. If that text differs from what was
                    ' typed, TextChanged fires again and repeats the lookup with the stored value.
                    txtHouseBL.Text = myHouse.billoflading
                    txtClientName.Text = myHouse.consignee.name & " [" & myHouse.consignee.clientnumber & " ]"
                    ' With the general-expense box checked, the client name is still shown, but
                    ' ohid and clientid are zeroed so the entry is not tied to that house or
                    ' client.
                    If chkbxGeneralExpense.Checked = True Then
                        ohid = 0
                        clientid = 0
                    Else
                        ohid = myHouse.norrarixid
                        clientid = myHouse.consignee.clientid
                    End If

                    shipline = myHouse.oceanmaster.shippingline.name
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    omid = myHouse.oceanmaster.oceanmasterid
                    ' Containers are listed only for a positive master id.
                    If omid > 0 Then
                        fill_ListviewContainer()
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAgency_Click(sender As Object, e As EventArgs) Handles btnAgency.Click

        AddAgent.ShowDialog()

    End Sub

    Private Sub btnRecipient_Click(sender As Object, e As EventArgs)

        UIEmployee.ShowDialog()
        'refresh combobox
        Dim refresh As New loadsticombos
        refresh.LoadAllEmployees(cboRecipient)
    End Sub
    ''' <summary>
    ''' Saves the current balance label as the petty cash amount for todayDate. The last day is read
    ''' again only when the reset reports success.
    ''' </summary>
    Private Sub ResetPettyCash()
        Dim mydaystartObj As daystartamount = New daystartamount
        mydaystartObj.pettycashamount = lblCurrentBalance.Text
        mydaystartObj.pettycashday = todayDate
        If mydaystartObj.resetPettyCash() Then
            'reset of petty cash was successful
            selectLastDay()

        End If
    End Sub
    Private Sub loadYards()
        Dim refresh As New loadsticombos
        refresh.loadYards(cboYard)
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an item, so loading the list in code
    ''' does not raise the petty cash amount.
    ''' </summary>
    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            increasePettyCash()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnSelectBLTransport.Click
        UICurrentShipment.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each edit clears DeleteContainerFlag and looks the text up as a house bill.
    ''' </summary>
    Private Sub txtBLNo_TextChanged(sender As Object, e As EventArgs) Handles txtBLNo.TextChanged
        Try
            DeleteContainerFlag = False
            Dim myHouse As New norrarix
            myHouse = myHouse.selectHouseByHseLading(txtBLNo.Text)
            If Not myHouse Is Nothing Then
                omid = myHouse.oceanmaster.oceanmasterid
                ohid = myHouse.norrarixid
            End If
            ' When no house is found, reading the consignee throws and the empty Catch skips the
            ' rest, so omid and ohid keep their earlier values and no containers load.
            If myHouse.consignee.name.Length > 0 Then
                ' Rewriting the text with the stored bill raises this handler again when the text
                ' differs, which repeats the lookup once with the stored value.
                txtBLNo.Text = myHouse.billoflading
                cboTransClient.Text = myHouse.consignee.name & " [ " & myHouse.consignee.clientnumber & " ]"
            End If

            If omid > 0 Then
                fill_ListviewContainer()
            End If
        Catch ex As Exception
        End Try
    End Sub


#End Region

End Class
