' Handles the events of a petty cash expense form: combo box selections copy ids into form fields
' (yardID, destID, origID, driverID, CurrencyId, the Cr account fields, omid, ohid, clientid,
' portCallID), which saveInfo and updateInfo later pass to addexpense and editexpense. Both save
' paths build the record through expenseFromForm, then start worker, call cleaner and disable
' pnlMain. Clicking a row of lvAccountsCur loads that expense back into the controls through
' GetLvPettycashObject and switches the add button to "&Edit". Currency must be chosen first,
' since the currency handler sets CurrencyId before it reloads the charge and account lists.
Imports System.Drawing.Drawing2D
Imports Spire.Barcode
Imports Stimulsoft.Report
Imports LansaVex
Partial Public Class frmotherexpenses
    Inherits System.Windows.Forms.Form

    Private Sub cboYard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYard.SelectedIndexChanged
        ' When the list is cleared or refilled the selection is Nothing, and reading yardid from
        ' it would throw. The yardID kept here is passed to addexpense when the yard panel is
        ' used.
        If cboYard.SelectedItem Is Nothing Then Exit Sub
        yardID = (CType(cboYard.SelectedItem, yard)).yardid
    End Sub

    Private Sub cboYardDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYardDestination.SelectedIndexChanged
        ' If the selection is Nothing or not a destination, the error is swallowed and destID
        ' keeps its previous value.
        Try
            destID = (CType(cboYardDestination.SelectedItem, destination)).destinationID
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboYardDestination_Click(sender As Object, e As EventArgs) Handles cboYardDestination.Click

        ' The destination list is reloaded each time the combo box is clicked.
        Dim ld As New loadsticombos
        ld.loadDestinationSale(cboYardDestination)

    End Sub

    ''' <summary>
    ''' Does something only while DeleteContainerFlag is True and only when a container is unticked.
    ''' Unticking removes that container from the transaction through DeleteTransactionContainer.
    ''' </summary>
    Private Sub lvContainers_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvContainers.ItemChecked
        If DeleteContainerFlag = True Then
            Try
                Dim ContainerId As Integer
                Dim shipcont As New shipmentcontainer
                Dim ptx As New pettycashtransaction

                If e.Item.Checked = False Then

                    ' Checks that the third column converts to an Integer. A blank or non-numeric
                    ' value exits before anything is deleted.
                    Try
                        Dim d As Integer = e.Item.SubItems(2).Text
                    Catch ex As Exception
                        Exit Sub
                    End Try

                    If DeleteContainerFlag = True Then

                        ContainerId = e.Item.SubItems(2).Text
                        If Not shipcont.DeleteTransactionContainer(ContainerId) Then
                            ' Still linked, so the tick is put back.
                            DeleteContainerFlag = False
                            e.Item.Checked = True
                            DeleteContainerFlag = True
                        End If

                    End If

                    ' The counter is refreshed only on untick, not on tick.
                    lblSelected.Text = lvContainers.CheckedItems.Count
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub lnkAddBLContainer_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddBLContainer.LinkClicked
        ' Containers can be added only once a shipment is known (omid above 0). After the dialog
        ' closes, the list is refilled so the new containers appear. The form is disposed
        ' explicitly because a form shown with ShowDialog is not disposed when it closes.
        If omid > 0 Then
            Dim frmCont As New UIContainers(omid, txtBLNo.Text)
            frmCont.ShowDialog()
            frmCont.Dispose()
            fill_ListviewContainer()
        End If
    End Sub

    Private Sub chkbxCompanytruck_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCompanytruck.CheckedChanged

        ' Company trucks and outside trucks come from different lists.
        ' CboCarNumber_SelectedIndexChanged casts the selected item to employee or to outsidetruck
        ' according to this same checkbox.
        If chkbxCompanytruck.Checked = True Then
            cb.loadCarNumbers(CboCarNumber)
        Else
            cb.loadOutSideCarNumbers(CboCarNumber)
        End If

    End Sub

    Private Sub cboDriver_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedValueChanged

        Try
            ' With an empty driver text, driverID keeps its previous value. If the selection is
            ' not an employee, the cast fails and driverID becomes 0.
            If cboDriver.Text <> "" Then
                driverID = (CType(Me.cboDriver.SelectedItem, employee)).employeeid
            End If
        Catch ex As Exception
            driverID = 0
        End Try
        ' The car numbers are reloaded for driverID even when it is 0.
        cb.loadEmployeeCarNumber(CboCarNumber, driverID)

    End Sub


    Private Sub txtContainerNumber_TextChanged(sender As Object, e As EventArgs) Handles txtContainerNumber.TextChanged
        Try
            ' The lookup runs from the ninth character on, once per keystroke. Writing the found
            ' number back into txtContainerNumber raises this event again and repeats the lookup.
            If txtContainerNumber.TextLength > 8 Then
                BillOfLadingFromContainer(txtContainerNumber.Text)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BillOfLadingFromContainer(ByVal contNo As String)

        Dim ohse As New norrarix
        Try
            ' The query reads txtContainerNumber.Text directly.
            ohse = ohse.SelectBilofLadingfromContainerNumber(txtContainerNumber.Text)
            ' The fields are filled only when a bill of lading came back. Any error leaves the
            ' text boxes as they are, although txtBLNo may already have been set when reading
            ' oceanmaster fails.
            If ohse.billoflading <> "" Then
                txtBLNo.Text = ohse.billoflading
                txtContainerNumber.Text = ohse.oceanmaster.containernumber
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged

        Try
            ' Only company trucks carry an employee driver; for an outside truck driverID is 0. A
            ' failed cast leaves driverID unchanged.
            If chkbxCompanytruck.Checked = True Then
                driverID = (CType(Me.cboDriver.SelectedItem, employee)).employeeid
            Else
                driverID = 0
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txtCallNumberVessel_TextChanged(sender As Object, e As EventArgs) Handles txtCallNumberVessel.TextChanged

        Try
            ' Looks up the port call on every change of the text. When no port call matches, the
            ' house-not-found panel is shown, but omid, ohid, clientid and portCallID keep their
            ' earlier values.
            If txtCallNumberVessel.Text.Length > 0 Then
                Dim portc As New portcall
                portc = portc.selectPortCallByDetailObj(txtCallNumberVessel.Text)
                If portc.Norrarix.oceanmaster Is Nothing Then
                    pnlHouseNotFound.Visible = True
                    txtHouseBL.Focus()
                    pnlClientname.Visible = False
                Else
                    txtClientName.Text = portc.Norrarix.consignee.clientcombo & " - " & portc.Norrarix.oceanmaster.mastervessel.name

                    ' A general expense is not charged to a customer, so ohid and clientid are 0.
                    ' The shipment (omid) and portCallID are still recorded.
                    If chkbxGeneralExpense.Checked = True Then
                        ohid = 0
                        clientid = 0
                    Else
                        ohid = portc.Norrarix.norrarixid
                        clientid = portc.Norrarix.consignee.clientid
                    End If

                    pnlClientname.Visible = True
                    pnlHouseNotFound.Visible = False
                    omid = portc.Norrarix.oceanmaster.oceanmasterid
                    portCallID = portc.PortCallID
                End If

            End If
        Catch ex As Exception
            ' Any failure of the lookup clears all four ids, so a later save does not link the
            ' expense to a stale shipment.
            omid = 0
            ohid = 0
            clientid = 0
            portCallID = 0
        End Try

    End Sub

    Private Sub rbStaff_CheckedChanged(sender As Object, e As EventArgs) Handles rbStaff.CheckedChanged
        ' CheckedChanged also fires when rbStaff loses its check. That is how choosing
        ' rbOtherRecipient loads the other recipients here.
        If rbStaff.Checked Then
            cb.LoadAllEmployees(cboRecipient)
        ElseIf rbOtherRecipient.Checked Then
            loadOtherRecipients()
        End If
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            ' CurrencyId is set before the reloads below. loadExpenseCharges filters the charges
            ' by it, and the exchange rate written to txtBillCurRate is what expenseFromForm
            ' parses. A failure at any step silently skips the remaining reloads.
            CurrencyId = (CType(cboCurrency.SelectedItem, freightcurrency)).freightcurrencyid
            txtBillCurRate.Text = (CType(cboCurrency.SelectedItem, freightcurrency)).exchangerate
            PettyCashAccounts()
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            loadTransferFrom()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboPettyCashAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPettyCashAccounts.SelectedIndexChanged

        Try
            If cboPettyCashAccounts.Text.Length > 0 Then
                ' An AccountItemId of 0 means the whole account was chosen: the balance, name and
                ' type come from Account, and CrAccountItemID is 0. Otherwise the balance and name
                ' come from the item, and CrAccountItemID is the item id. lblCurrentBalance is
                ' what saveInfo checks the amount against.
                accItemId = CType(cboPettyCashAccounts.SelectedItem, accountItem).AccountItemId
                If accItemId = 0 Then
                    lblCurrentBalance.Text = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountBalance
                    CrAccountID = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountId
                    CrAccountName = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountName
                    CraccType = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountType
                    CrAccountItemID = 0
                Else
                    CrAccountID = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountId
                    lblCurrentBalance.Text = CType(cboPettyCashAccounts.SelectedItem, accountItem).AccountItemBalance
                    CrAccountName = CType(cboPettyCashAccounts.SelectedItem, accountItem).AccountItemName
                    CrAccountItemID = accItemId
                    CraccType = CType(cboPettyCashAccounts.SelectedItem, accountItem).Account.accountType
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The customer account panel, which asks for a house B/L, appears only for billable charges
    ''' whose account name does not contain "transport".
    ''' </summary>
    Private Sub chkbxBillable_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxBillable.CheckedChanged
        Try
            If cboExpDescription.Text.Length > 0 Then
                ' The match on "transport" ignores case. The charge is read only while checked, so
                ' text with no selected charge throws and leaves the panel as it was only then.
                If chkbxBillable.Checked = True AndAlso Not CType(cboExpDescription.SelectedItem, charge).Account.accountName.ToLower.Contains("transport") Then
                    pnlCustomerAccount.Visible = True
                Else
                    pnlCustomerAccount.Visible = False
                    ' An empty house B/L makes expenseFromForm store OceanMaster(0) and client(0),
                    ' and makes saveInfo set vendorid to 0.
                    txtHouseBL.Text = ""
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CboCarNumber_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboCarNumber.SelectedIndexChanged
        Try

            ' The selected item is an outsidetruck or an employee depending on chkbxCompanytruck.
            ' A mismatch throws, and the error is swallowed, leaving the driver text unchanged.
            If CboCarNumber.Text.Length > 0 Then
                If chkbxCompanytruck.Checked = False Then
                    cboDriver.Text = CType(CboCarNumber.SelectedItem, outsidetruck).DriverName
                Else
                    cboDriver.Text = CType(CboCarNumber.SelectedItem, employee).Fullname
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnOperationalExpenseBL_Click(sender As Object, e As EventArgs) Handles btnOperationalExpenseBL.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try
            ' A failed cast leaves origID at its previous value.
            origID = (CType(cboOrigin.SelectedItem, destination)).destinationID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged

    End Sub


    Private Async Function GetLvPettycashObject() As Task(Of String)
        Try
            ' Awaiting the delay hands control back to the message loop before
            ' lvAccountsCur.SelectedObjects is read.
            Await System.Threading.Tasks.Task.Delay(10)
            ' Each selected expense overwrites the same controls, so with several rows selected
            ' the last one is shown. An error on one row skips the rest of that row only.
            For Each pet As pettycashtransaction In lvAccountsCur.SelectedObjects
                btnPayVoucher.Enabled = True
                Try
                    Me.txtAmount.Visible = True
                    Dim pettycash As pettycashtransaction = pet
                    cboExpDescription.Text = pettycash.myexpensedescription.chargecombo
                    txtAmount.Text = pettycash.expenseamount
                    cboRecipient.Text = pettycash.recipient.CompleteName
                    Me.cust = pettycash.myexpensedescription.Account.accountName
                    Me.customerAcc = pettycash.myexpensedescription.Account.accountName
                    Me.transid = pettycash.pettycashtransid
                    Me.omid = pettycash.myoceanmaster.oceanmasterid
                    Me.txtHouseBL.Text = pettycash.myoceanmaster.billoflading
                    txtPettycashDescription.Text = pettycash.PettyCashDescription
                    txtVoucherNo.Text = pettycash.PVNumber
                    txtHouseBL.Text = pettycash.myoceanmaster.billoflading
                    txtPettycashDescription.Text = pettycash.PettyCashDescription

                    cboPettyCashAccounts.Text = pettycash.CrAccount.AccountCombo


                    pettycash = Nothing


                    ' A non-transport charge tied to a shipment shows the customer panel, loads
                    ' the customer and lists the containers. Both sides of And are evaluated, so
                    ' customerAcc is read even when omid is 0.
                    If omid > 0 And Not customerAcc.ToLower.Contains("transport") Then
                        Me.pnlCustomerAccount.Visible = True
                        Dim transaction As New pettycashtransaction
                        transaction = transaction.selectpettycashcustomer(Me.transid)
                        txtClientName.Text = transaction.customer.name & " [ " & transaction.customer.clientnumber & " ]"
                        pnlCarNumbers.Visible = False
                        If omid > 0 Then
                            fill_ListviewContainer()
                        End If
                        loadTransactionContainerList()
                    End If


                    ' Transport and driver charges read their details from a positional list.
                    ' Index 3 is the transport customer id, later passed to editexpense. Indices 7
                    ' and 8 replace ohid and omid before the containers are refilled. A list with
                    ' fewer than 10 entries throws at the missing index, and the catch below skips
                    ' the rest of this row.
                    If customerAcc.ToLower.Contains("transport") Or customerAcc.ToLower.Contains("driver") Then
                        Me.pnlCustomerAccount.Visible = False
                        Dim petty As New pettycashtransaction
                        petty.pettycashtransid = Me.transid
                        Dim transList As ArrayList = petty.selectTransportPettyCashList

                        pnlCarNumbers.Visible = True
                        If transList.Count > 0 Then

                            CboCarNumber.Text = transList(0)
                            cboDriver.Text = transList(1)
                            cboDestination.Text = transList(2)
                            Me.transCustID = transList(3) ' - 3 = transportcustomerid
                            txtBLNo.Text = transList(4)
                            cboTransClient.Text = transList(5)
                            cboOrigin.Text = transList(6)
                            ohid = transList(7)
                            omid = transList(8)
                            txtInterchange.Text = transList(9)

                        End If

                        If omid > 0 Then
                            fill_ListviewContainer()
                        End If
                        loadTransactionContainerList()

                    Else
                        pnlCarNumbers.Visible = False
                    End If

                    Me.btnDelete.Enabled = True
                    btnAdd.Text = "&Edit"
                    btnExit.Text = "&Cancel"
                Catch ex As Exception

                End Try

            Next
            ' Once a row is loaded the entry panel is locked. Delete is enabled here only when
            ' Accounts is True, although the loop above also enables it for each loaded row.
            pnlMain.Enabled = False
            If Accounts = True Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

            ' Returns "OK" whether or not an error occurred; the click handler ignores the value.
            Return "OK"
        Catch ex As Exception

            Return "OK"
        End Try
    End Function
    Private Async Sub lvAccountsCur_Click(sender As Object, e As EventArgs) Handles lvAccountsCur.Click
        Await GetLvPettycashObject()
    End Sub

#Region "Save, update and list (as in frmotherexpensesMulti, with the currency and the petty cash account)"
    ''' <summary>
    ''' Validates the form and records a new petty cash payment in the chosen currency, credited to
    ''' the petty cash account picked. It then saves any container details, pays the bill if
    ''' chosen, and resets the form. Each failed check exits before anything is written.
    ''' </summary>
    Private Sub saveInfo()
        Dim carnumber As String = ""
        Try
            If pnlCarNumbers.Visible = True Then
                ' With the transport panel shown, driver, destination and car number are all
                ' required.
                If cboDriver.Text = "" Or cboDestination.Text = "" Or CboCarNumber.Text = "" Then
                    MsgBox("Please enter transport details")
                    Exit Sub
                End If
            End If

            ' These five account names also need an interchange number of at least 3 characters,
            ' and a container that is either typed or listed.
            If customerAcc = "Transport Allowance" Or customerAcc = "Transport Bonus" Or customerAcc = "Transport Commission" Or customerAcc = "Driver Allowance" Or customerAcc = "Driver Bonus" Then
                If txtInterchange.TextLength < 3 Then
                    MsgBox("Please enter the Interchange Number")
                    Exit Sub
                End If
                If txtContainerNumber.TextLength = 0 And lvContainers.Items.Count = 0 Then
                    MsgBox("Please enter Container Number")
                    Exit Sub
                End If
            End If
            ' A balance of 0 rejects any amount. With a balance of 200, an amount of 250 is
            ' rejected and 200 is accepted, since only a larger amount fails. A non-numeric
            ' balance or amount throws and ends in the catch below.
            If CDec(lblCurrentBalance.Text) = 0 Or (txtAmount.Text <> "" AndAlso CDec(txtAmount.Text) > CDec(lblCurrentBalance.Text)) Then
                MsgBox("No petty cash or not enough", vbInformation, "Petty Cash")
                Exit Sub
            End If
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboRecipient.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            ElseIf pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Please enter House B/L"
                Exit Sub
            ElseIf pnlYard.Visible = True Then
                If txtBLYard.Text = "" Then
                    MsgBox("Please enter or select BL", vbInformation, "BL")
                    Exit Sub
                End If
                If cboContainer.Text = "" Then
                    MsgBox("Please Select Container", vbInformation, "Container")
                    Exit Sub
                End If
                If cboYard.Text = "" Then
                    MsgBox("Please select Yard", vbInformation, "Yard")
                    Exit Sub
                End If
            End If
            myerrors()
            Dim drvemp As employee
            Dim exp As pettycashtransaction = expenseFromForm()
            ' An id of 0 marks the record as new.
            exp.pettycashtransid = 0
            If (txtHouseBL.Text.Length = 0) Then vendorid = 0
            ' For a yard expense, the shipment and customer come from omid and clientid even
            ' without a house B/L, replacing what expenseFromForm set. The yard container is
            ' passed as cntNumber.
            If pnlYard.Visible = True Then
                exp.myoceanmaster = New OceanMaster(omid)
                exp.customer = New client(clientid)
                cntNumber = cboContainer.Text
            End If
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                End If
                Dim vehicle As New logcompanyvehicle
                ' A driver typed but not in the list is saved with driverID 0 and the typed name.
                Try
                    driverID = CType(cboDriver.SelectedItem, employee).employeeid
                Catch ex As Exception
                    driverID = 0
                End Try
                drvemp = New employee(driverID, cboDriver.Text)
                ' The car number is stored in upper case. The typed car number, driver and
                ' destination are handed to logcompanyvehicle before the expense is written.
                carnumber = CboCarNumber.Text.ToUpper
                vehicle.VehicleReg = carnumber
                vehicle.description = "Truck"
                vehicle.employeeUser = drvemp
                vehicle.InternalVehicle = chkbxCompanytruck.Checked
                vehicle.addcarnumber(cboDriver.Text)
                vehicle.add_destination(cboDestination.Text)
                exp.TransCustomer = New client(transCustID)
                ' An empty B/L is stored as "NOT ENTERED"; otherwise it is upper-cased, replacing
                ' the raw text set by expenseFromForm.
                exp.BillofLading = IIf(txtBLNo.Text = "", "NOT ENTERED", txtBLNo.Text.ToUpper)
            Else
                ' Non-transport expenses carry no transport customer and driver 0, and carnumber
                ' stays empty.
                exp.TransCustomer = New client(0)
                drvemp = New employee(0)
            End If
            ' addexpense returns the new id; only a value above 0 counts as saved.
            transid = exp.addexpense(ohid, carnumber, drvemp, destID, vendorid, vendortype, yardID, cntNumber, DrAccountID, DrAccountItemID, origID, txtInterchange.Text, 0, 1)
            If transid > 0 Then
                lblSaveResults.Text = "Save Successful"
                pnlTransferFrom.Visible = False
                ' Ticked containers take precedence. A typed container number is saved only when
                ' it is longer than 8 characters, the same length that triggers the B/L lookup.
                If lvContainers.CheckedItems.Count > 0 Then
                    saveContainers()
                ElseIf txtContainerNumber.TextLength > 8 Then
                    saveContainerNumber()
                End If
                If rbPayBill.Checked = True Then
                    paybill()
                End If
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If

            ' worker is started and the form is reset whether the save succeeded or not.
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtHouseBL.Text = ""
            pnlCarNumbers.Visible = False
        Catch ex As Exception
            ' transid may still hold the id of an expense loaded from the list. In that case an
            ' error leaves the label as it was.
            If transid = 0 Then lblSaveResults.Text = "Save Unsuccessful"
        End Try
    End Sub

    ''' <summary>
    ''' The expense as the form shows it: charge, recipient, shipment and customer (none without a
    ''' house B/L), amount, date, user, voucher, description, currency and petty cash account.
    ''' </summary>
    Private Function expenseFromForm() As pettycashtransaction
        Dim exp As New pettycashtransaction
        ' Both casts throw when the text does not match a selected item. The callers catch this
        ' and report the save or update as unsuccessful.
        exp.myexpensedescription = New charge(CType(cboExpDescription.SelectedItem, charge).chargeid)
        exp.recipient = New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
        If txtHouseBL.Text.Length = 0 Then
            exp.myoceanmaster = New OceanMaster(0)
            exp.customer = New client(0)
        Else
            exp.myoceanmaster = New OceanMaster(omid)
            exp.customer = New client(clientid)
        End If
        ' Every record built here is a credit payment.
        exp.account = "cr"
        exp.transtype = "Payment"
        exp.expenseamount = txtAmount.Text
        exp.expensedate = dtpDate.Value.Date
        exp.expenseuser = auser
        exp.PVNumber = txtVoucherNo.Text
        exp.BillofLading = txtBLNo.Text
        exp.PettyCashDescription = txtPettycashDescription.Text
        ' An empty rate field is taken as 1; for example, "3.5" gives a rate of 3.5. A non-numeric
        ' rate throws.
        exp.Currency = New freightcurrency(CurrencyId, "", CDec(IIf(txtBillCurRate.Text = "", 1, txtBillCurRate.Text)))
        ' TryCast gives Nothing when no petty cash account item is selected.
        exp.CrAccount = TryCast(cboPettyCashAccounts.SelectedItem, accountItem)
        Return exp
    End Function

    ''' <summary>
    ''' Edits expense transid. Only the amount and description checks of saveInfo are repeated.
    ''' </summary>
    Private Sub updateInfo()
        Dim carnumber As String = ""
        Dim drvemp As employee = Nothing
        Try
            myerrors()
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            ElseIf pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If
            Dim exp As pettycashtransaction = expenseFromForm()
            exp.pettycashtransid = transid
            ' The amount from before the edit travels with the record to editexpense.
            exp.oldamount = oldamount
            If pnlCarNumbers.Visible = True Then
                ' A transport edit also requires the origin.
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Or cboDestination.Text = "" Or cboOrigin.Text = "" Then
                    myerrors()
                    Exit Sub
                ElseIf lvContainers.CheckedItems.Count = 0 Then
                    ' Answering Yes leaves the update so a container can be ticked; No saves
                    ' without one.
                    If MsgBox("No Container Selected. Do you want to select a container?", vbQuestion + vbYesNo, "Container Expense") = vbYes Then Exit Sub
                End If
                Dim vehicle As New logcompanyvehicle
                Try
                    driverID = CType(cboDriver.SelectedItem, employee).employeeid
                Catch ex As Exception
                    driverID = 0
                End Try
                drvemp = New employee(driverID, cboDriver.Text)
                carnumber = CboCarNumber.Text.ToUpper
                vehicle.VehicleReg = carnumber
                vehicle.description = "Truck"
                vehicle.InternalVehicle = chkbxCompanytruck.Checked
                vehicle.addcarnumber(cboDriver.Text)
                vehicle.add_destination(cboDestination.Text)
            Else
                drvemp = New employee(0)
            End If

            ' The transport customer comes from transCustID, set when the row was loaded, rather
            ' than from the record's TransCustomer.
            If (exp.editexpense(drvemp, carnumber, destID, transCustID, DrAccountID, DrAccountItemID, origID, txtInterchange.Text)) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            fill_Listview()
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            txtHouseBL.Text = ""
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
        End Try
    End Sub

    ''' <summary>
    ''' Lists the expenses of the day in dtpDate and their total.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            ' The currency on the query object selects which currency's expenses are listed.
            Dim pct As New pettycashtransaction With {.Currency = New freightcurrency(CurrencyId)}
            ' The same date is used as start and end, so the list covers the single day in
            ' dtpDate.
            Dim allexpenses As ArrayList = pct.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date)
            If allexpenses Is Nothing Then allexpenses = New ArrayList
            totalexpenses = 0
            For Each pettyc As pettycashtransaction In allexpenses
                ' The total is the plain sum of the amounts; for example, 120.50 and 79.50 give
                ' 200.
                totalexpenses = totalexpenses + pettyc.expenseamount
            Next
            lvAccountsCur.SetObjects(allexpenses)
            lblTotalExpenses.Text = totalexpenses
            If allexpenses.Count = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = allexpenses.Count & " Records Found"
            End If
            worker.Start()
            ' Pay voucher stays off until a row is clicked, since GetLvPettycashObject enables it.
            btnPayVoucher.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub

    ''' <summary>
    ''' Shows the cash in hand from the account item that selectcashbalance returns.
    ''' </summary>
    Private Sub cashBalance()
        Dim chkbalance As New accountItem()
        ' Uses the cash balance for CurrencyId, so the label follows the chosen currency.
        chkbalance = chkbalance.selectcashbalance(CurrencyId)
        lblCashInHand.Text = chkbalance.AccountItemBalance
    End Sub

    ''' <summary>
    ''' The expense list of this form is lvAccountsCur.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' This method has no Handles clause; it forwards to the click handler of lvAccountsCur.
        lvAccountsCur_Click(sender, e)
    End Sub
#End Region
End Class
