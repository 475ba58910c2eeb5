' Handles the petty-cash expense form's reactions to picking a charge, entering bill-of-lading
' numbers, and choosing vendors, recipients, clients and destinations. Picking a charge copies its
' ids and account details into form-level fields and decides which panels show: car numbers, yard,
' operational expenses or customer account. The Activated handler then routes a bill of lading
' returned from the shipment picker into whichever of those panels is visible. Bill-of-lading
' lookups store the house id in ohid, the master id in omid and the consignee in clientid, and
' omid then drives the container lists. Most handlers swallow exceptions, so a failed lookup or
' cast leaves the shared fields as they were.
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports LansaVex
Partial Public Class frmotherexpenses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the index-change event alone, so it runs once for a pick and also when the list is
    ''' changed from code. Any exception, including no selected item, is swallowed, and the fields
    ''' keep the previous charge's values.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboExpDescription.SelectedIndexChanged
        ' Clearing txtHouseBL first raises its TextChanged handler, but that handler does nothing
        ' for an empty box. A missing selection then throws on the next line, so all other fields
        ' stay unchanged.
        Try
            txtHouseBL.Text = ""
            Dim charg As New charge(DirectCast(cboExpDescription.SelectedItem, charge).chargeid, "", DirectCast(cboExpDescription.SelectedItem, charge).type, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New accountItem(DirectCast(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId), New account(DirectCast(cboExpDescription.SelectedItem, charge).Account.accountId))
            chrgID = charg.chargeid
            chargeType = charg.type
            DrAccountID = DirectCast(cboExpDescription.SelectedItem, charge).Account.accountId
            DrAccountItemID = DirectCast(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = DirectCast(cboExpDescription.SelectedItem, charge).taxable
            pnlClientname.Visible = False
            ' Resets the house and master ids so a bill of lading tied to the previous charge does
            ' not carry over to this one.
            ohid = 0
            omid = 0
            customerAcc = DirectCast(cboExpDescription.SelectedItem, charge).Account.accountName
            customerAccType = DirectCast(cboExpDescription.SelectedItem, charge).Account.accountType
            customerAccItem = DirectCast(cboExpDescription.SelectedItem, charge).accountItem.AccountItemName
            expenseid = DirectCast(cboExpDescription.SelectedItem, charge).chargeid


            ' The transportation test is case-insensitive. A billable account named
            ' "Transportation Costs" takes the Else branch, which hides the customer panel and
            ' clears vendorid.
            If DirectCast(cboExpDescription.SelectedItem, charge).Billable = True And Not customerAcc.ToUpper.Contains("TRANSPORTATION") Then
                chkbxBillable.Checked = True
                pnlBill.Visible = False
            Else
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                vendorid = 0
            End If
            ' This substring test also matches "Transportation Costs", because it contains
            ' "transport".
            If customerAcc.ToLower.Contains("transport") Or customerAcc.ToLower.Contains("driver") Then
                pnlCarNumbers.Visible = True
                pnlBill.Visible = False
                ' These are exact, case-sensitive matches. "transport allowance" in lower case
                ' shows the car panel but keeps the interchange fields hidden.
                If customerAcc = "Transport Allowance" Or customerAcc = "Transport Bonus" Or customerAcc = "Transport Commission" _
                    Or customerAcc = "Driver Allowance" Or customerAcc = "Driver Bonus" Or customerAcc = "Driver Commission" Then

                    pnlInterchange.Visible = True
                    txtContainerNumber.Visible = True
                Else
                    pnlInterchange.Visible = False
                    txtContainerNumber.Visible = False
                    txtInterchange.Text = ""
                End If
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
            ' The amount box is disabled only by a failed lookup in the house BL lost-focus
            ' handler. Choosing a charge re-enables it and clears that failed bill-of-lading
            ' state.
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
                pnlCustomerAccount.Visible = False
                txtHouseBL.Text = ""
                pnlHouseNotFound.Visible = False
            End If
            ' Compares the displayed text, not the charge id. The dialog is modal, so the
            ' interchange reset below waits until it closes.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                Dim depos As New UICompanyDeposit("PettyCash")
                depos.ShowDialog()
                depos.Dispose()
            End If
            txtInterchange.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses two independent Try blocks. The master lookup in the second block runs even when the
    ''' first block failed or the box was empty, and it uses whatever ohid then holds.
    ''' </summary>
    Private Sub txtBOL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.LostFocus
        Try
            If txtHouseBL.Text.Length > 0 Then
                Dim hous As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1)
                hous = hous.selectHouseByHseLading(txtHouseBL.Text)
                ' A house with no ocean master counts as not found. The amount stays disabled
                ' until another charge is picked.
                If hous.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                    txtAmount.Enabled = False
                Else
                    txtClientName.Text = hous.consignee.name & " [" & hous.consignee.clientnumber & " ]"
                    clientid = hous.consignee.clientid

                    ohid = hous.norrarixid
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                End If
            End If
        Catch ex As Exception

        End Try
        Try
            Dim mast As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected")
            mast = mast.selectmasteridbyHBL(ohid)
            ' omid changes only when a master is returned; otherwise it keeps its previous value.
            If mast IsNot Nothing Then
                omid = mast.oceanmasterid
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCashFloat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCashFloat.Click
        addBankDeposit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs every time the form regains focus, including after the modal shipment picker closes.
    ''' NewBillofLading is cleared at the end, so each value is used only once.
    ''' </summary>
    Private Sub frmotherexpenses_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim pettycash As New daystartamount
        PettyCashAccounts()
        If NewBillofLading <> "" Then
            ' The customer panel takes priority over the yard panel. The car-number and
            ' operational boxes are filled independently, so one bill of lading can land in
            ' several boxes. Each assignment raises that box's TextChanged lookup.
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
        ' Pre-fills the amount only when the box is empty, then clears transAmount so it is
        ' applied once.
        If transAmount <> 0 And txtAmount.TextLength <= 0 Then
            txtAmount.Text = transAmount
            transAmount = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reloads the charge list for the current CurrencyId after the dialog closes, so newly added
    ''' charges can be picked.
    ''' </summary>
    Private Sub btnChargesDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChargesDescription.Click
        UIAddcharges.ShowDialog()
        Dim cb As New loadsticombos
        cb.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub

    Private Sub btnOfficeExpenses_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOfficeExpenses.Click
        AddExpensesDescription.ShowDialog()
    End Sub

    Private Sub btnPayVoucher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPayVoucher.Click
        Dim voucherUi As New UIPayVoucher(transid, cust)
        voucherUi.Show()
    End Sub

    Private Sub dtpDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.CloseUp
        ' Only a date later than today prompts. Answering Yes leaves without refreshing; answering
        ' No, or picking any other date, refreshes the list and the account balances.
        If Now.Date < dtpDate.Value.Date Then
            If MsgBox("Future date not allowed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Petty Cash Date") = MsgBoxResult.Yes Then
                Return
            End If
        End If
        fill_Listview()
        PettyCashAccounts()
    End Sub

    ''' <summary>
    ''' Unlike the lost-focus handler, this also stores shipline, which the shipping-line option
    ''' later uses to preset the vendor. It never disables the amount box.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        Try
            If e.KeyCode = Keys.Enter Then
                If txtHouseBL.Text.Length > 0 Then
                    Dim hous As New norrarix
                    hous = hous.selectHouseByHseLading(txtHouseBL.Text)
                    If hous.oceanmaster Is Nothing Then
                        pnlHouseNotFound.Visible = True
                        txtHouseBL.Focus()
                        pnlClientname.Visible = False
                    Else
                        txtClientName.Text = hous.consignee.name & " [" & hous.consignee.clientnumber & " ]"
                        clientid = hous.consignee.clientid
                        ohid = hous.norrarixid
                        shipline = hous.oceanmaster.shippingline.name
                        pnlClientname.Visible = True
                        pnlHouseNotFound.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PayVoucherToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayVoucherToolStripMenuItem.Click
        btnPayVoucher.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter in the amount box submits through the Add button's click logic and then moves focus to
    ''' the button.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If
    End Sub

    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim newUi As New NewEntry
        newUi.ShowDialog()
        newUi.Dispose()
    End Sub

    Private Sub cboRecipient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRecipient.Click

    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRecipient.SelectedIndexChanged
        Try
            ' The recipient is recorded as a vendor only under the "other recipient" option, and
            ' it is always typed as an agent ('a').
            If rbOtherRecipient.Checked = True Then
                vendorid = DirectCast(cboRecipient.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvBills_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvBills.Click
        Try
            ' Reads the first selected row: sub-item 1 holds the amount due and sub-item 3 the
            ' bill id. With no selection or a non-numeric id, the exception is swallowed and
            ' billid keeps its old value.
            Dim billqlvitem As ListViewItem = lvBills.SelectedItems(0)
            lblOldAmountDue.Text = billqlvitem.SubItems(1).Text
            billid = CInt(billqlvitem.SubItems(3).Text)
            billqlvitem = Nothing
            rbPayBill.Checked = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try
            transCustID = DirectCast(cboTransClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the radio that is unchecked and the one that is checked. The
    ''' branches test whichever option is now checked, so the vendor list reloads for that one.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbShippingLine.CheckedChanged
        If rbShippingLine.Checked = True Then
            loadshippinglines()
            ' Presets the vendor to the shipping line remembered from the last house lookup.
            cboVendor.Text = shipline
        ElseIf rbAgent.Checked = True Then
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
        Dim cb As New loadsticombos
        cb.loadagents(cboVendor)
    End Sub
    Private Sub loadOtherRecipients()
        Dim cb As New loadsticombos
        cb.loadagents(cboRecipient)
    End Sub

    Private Sub cboVendor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            ' Any choice other than a shipping line is cast as an agent and marked 'a'.
            If rbShippingLine.Checked = True Then
                vendorid = DirectCast(cboVendor.SelectedItem, shippingline).shippinglineid
                vendortype = "s"c
            Else
                vendorid = DirectCast(cboVendor.SelectedItem, shippingagent).shippingagentid
                vendortype = "a"c
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbAgent_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAgent.CheckedChanged
        Try
            If rbAgent.Checked = True Then
                loadagents()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTransClient.TextChanged
        ' Clearing the client text resets transCustID to 0 and reloads the destination list with
        ' an empty selection.
        If cboTransClient.Text = "" Then
            Dim cbb As New loadsticombos
            cbb.loadAllclients(cboDestination)
            cboDestination.Text = ""
            transCustID = 0
        End If
    End Sub

    ''' <summary>
    ''' The voucher check runs each time the amount box gains focus.
    ''' </summary>
    Private Sub txtAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.GotFocus
        VoucherCheck()
    End Sub

    Private Sub lnkBalance_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkBalance.LinkClicked
        Try
            addBankDeposit.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        Try
            ' Any change to the amount shows the transfer-from panel; nothing here hides it again.
            pnlTransferFrom.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both select buttons open the same picker. The chosen bill of lading comes back through
    ''' NewBillofLading in the Activated handler.
    ''' </summary>
    Private Sub btnSelectBL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectBL.Click, btnSelectBLYard.Click
        UICurrentShipment.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, but a lookup starts only from the fourth character.
    ''' </summary>
    Private Sub txtHouseBL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHouseBL.TextChanged
        Try
            If txtHouseBL.Text.Length > 3 Then
                Dim hous As New norrarix
                hous = hous.selectHouseByHseLading(txtHouseBL.Text)
                If hous.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    ' Replaces the typed text with the stored bill of lading. If the two differ,
                    ' this raises TextChanged once more with the stored value.
                    txtHouseBL.Text = hous.billoflading
                    txtClientName.Text = hous.consignee.name & " [" & hous.consignee.clientnumber & " ]"

                    ' A general expense still shows the consignee and loads containers, but it
                    ' leaves house and client unlinked (0).
                    If chkbxGeneralExpense.Checked = True Then
                        ohid = 0
                        clientid = 0

                    Else
                        ohid = hous.norrarixid
                        clientid = hous.consignee.clientid

                    End If

                    shipline = hous.oceanmaster.shippingline.name
                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    omid = hous.oceanmaster.oceanmasterid
                    If omid > 0 Then
                        fill_ListviewContainer()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAgency_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgency.Click
        AddAgent.ShowDialog()
    End Sub

    Private Sub btnRecipient_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        UIEmployee.ShowDialog()
        Dim cb As New loadsticombos
        cb.LoadAllEmployees(cboRecipient)
    End Sub

    ''' <summary>
    ''' Saves the current balance label as the petty-cash amount for the selected date. The last day
    ''' is reloaded only when the save reports success.
    ''' </summary>
    Private Sub ResetPettyCash()
        Dim petty As New daystartamount
        todayDate = dtpDate.Value.Date
        petty.pettycashamount = lblCurrentBalance.Text
        petty.pettycashday = todayDate
        If petty.resetPettyCash() Then
            selectLastDay()
        End If
    End Sub
    Private Sub loadYards()
        Dim cb As New loadsticombos
        cb.loadYards(cboYard)
    End Sub

    ''' <summary>
    ''' Runs only when the user commits a choice, not when code changes the index.
    ''' </summary>
    Private Sub cboCashBank_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            increasePettyCash()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBLTransport.Click
        UICurrentShipment.ShowDialog()
    End Sub

    ''' <summary>
    ''' Any non-empty transport bill of lading marks the expense billable. The client is shown in
    ''' cboTransClient with spaces inside the brackets, unlike the other client fields.
    ''' </summary>
    Private Sub txtBLNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBLNo.TextChanged
        Try
            If txtBLNo.TextLength > 0 Then
                DeleteContainerFlag = False
                Dim hous As New norrarix
                hous = hous.selectHouseByHseLading(txtBLNo.Text)
                ' ohid and omid change only when a house is returned; the container list below
                ' uses whatever omid then holds.
                If hous IsNot Nothing Then
                    omid = hous.oceanmaster.oceanmasterid
                    ohid = hous.norrarixid
                End If
                chkbxBillable.Checked = True
                If hous.consignee.name.Length > 0 Then
                    txtBLNo.Text = hous.billoflading
                    cboTransClient.Text = hous.consignee.name & " [ " & hous.consignee.clientnumber & " ]"
                End If
                If omid > 0 Then
                    fill_ListviewContainer()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the container list for omid. Each row holds the container number, its
    ''' shipmentcontainerid and 0. Rows with a positive TransContainerID turn red, and Me.Tag ends
    ''' up holding the last container. An exception stops the loop and leaves a partial list.
    ''' </summary>
    Private Sub fill_ListviewContainer()
        DeleteContainerFlag = False
        Dim countcont As Integer = 0
        Dim mycontainers As ArrayList
        Dim shcont As New shipmentcontainer
        lvContainers.Items.Clear()
        Try
            mycontainers = shcont.selectshipmentcontainer(omid)
            For Each cont As shipmentcontainer In mycontainers
                Dim lvitem As New ListViewItem(cont.containerNumber)
                With lvitem.SubItems
                    .Add(cont.shipmentcontainerid)
                    .Add(0)
                End With
                lvitem.Tag = cont
                Me.Tag = cont
                lvContainers.Items.Add(lvitem)
                countcont += 1
                If cont.TransContainerID > 0 Then
                    lvitem.UseItemStyleForSubItems = True
                    lvitem.ForeColor = Color.Red
                End If
            Next
            ' Shows the count only after all rows load, then refreshes the transaction container
            ' list.
            lblContainers.Text = countcont
            loadTransactionContainerList()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads both the origin and destination lists so a destination added in the dialog can be
    ''' picked in either.
    ''' </summary>
    Private Sub btnDestination_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDestination.Click
        UIDestination.ShowDialog()
        Dim cb As New loadsticombos
        cb.loadDestinationSale(cboOrigin)
        cb.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDestination.Click
        cb.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            ' A cast failure or empty selection leaves destID at its previous value.
            destID = CInt(DirectCast(cboDestination.SelectedItem, destination).destinationID)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the vendor-list logic of the shipping-line handler, so it works whichever radio
    ''' raises the event.
    ''' </summary>
    Private Sub rbAirline_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbAirline.CheckedChanged
        Try
            If rbShippingLine.Checked = True Then
                loadshippinglines()
                cboVendor.Text = shipline

            ElseIf rbAgent.Checked = True Then
                loadagents()
            ElseIf rbAirline.Checked = True Then
                loadAirlines()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadMasterContainers()
        Dim cb As New loadsticombos
        cb.loadMasterContainers(cboContainer, omid)
    End Sub

    Private Sub txtBLYard_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBLYard.TextChanged
        Try
            If txtBLYard.Text.Length > 0 Then
                Dim hous As New norrarix
                hous = hous.selectHouseByHseLading(txtBLYard.Text)
                ' An unmatched bill of lading hides the yard client but keeps the earlier ids. The
                ' master containers are still reloaded, using that previous omid.
                If hous.oceanmaster Is Nothing Then
                    txtBLYard.Focus()
                    pnlYardClient.Visible = False
                Else
                    lblYardClient.Text = hous.consignee.name & " [" & hous.consignee.clientnumber & " ]"

                    clientid = hous.consignee.clientid
                    ohid = hous.norrarixid
                    pnlYardClient.Visible = True
                    omid = hous.oceanmaster.oceanmasterid
                End If
                loadMasterContainers()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
