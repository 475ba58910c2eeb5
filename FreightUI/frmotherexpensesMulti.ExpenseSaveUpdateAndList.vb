' Records petty cash payments from the form, edits an existing one, and lists the day's expenses
' with their total. saveInfo checks the transport, customer, balance and yard inputs in turn and
' stops at the first gap. It then builds a pettycashtransaction from the form, stores it through
' addexpense and, on success, saves container details and may pay a bill. updateInfo fills a
' transaction the same way but keeps the stored transid and oldamount, and sends it through
' editexpense. Both methods reset the form once they finish, and fill_Listview rebuilds lvResults
' and the running total from the records for the chosen date.
Imports LansaVex
Partial Public Class frmotherexpensesMulti
    Inherits Form

    Private Sub saveInfo()
        Dim carnumber As String = ""
        Dim BLay, drvyardID As Integer
        Try
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or cboDestination.Text = "" Or CboCarNumber.Text = "" Then
                    MsgBox("Please enter transport details")
                    Exit Sub
                End If
            End If

            ' These five account names need an interchange number of at least three characters.
            ' They also need a container, given either as typed text or as at least one row in
            ' lvContainers.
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
            ' A zero balance, or an amount above the balance, blocks the save. A non-numeric
            ' amount or balance makes CDec throw, and the outer Catch reports it. For example, 500
            ' against a balance of 300 stops here.
            If CDec(lblCurrentBalance.Text) = 0 Or (txtAmount.Text <> "" AndAlso CDec(txtAmount.Text) > CDec(lblCurrentBalance.Text)) Then
                MsgBox("No petty cash or not enough", vbInformation, "Petty Cash")
                Exit Sub
            End If
            ' These checks run as one ElseIf chain, so only the first failing rule is reported.
            ' The yard checks apply only when the customer-account rule passes.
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
            Dim exp As New pettycashtransaction
            ' With no item selected, SelectedItem is Nothing and reading chargeid throws. The
            ' Catch below then ends the save and reports it.
            Dim exd As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid)
            Dim exr As New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
            exp.pettycashtransid = 0
            ' An empty house B/L links the expense to ocean master and client id 0 and clears
            ' vendorid. Otherwise the form's current myomid and clientid are used.
            If (txtHouseBL.Text.Length = 0) Then
                Dim omo As New OceanMaster(0)
                exp.myoceanmaster = omo
            Else
                Dim omo As New OceanMaster(myomid)
                exp.myoceanmaster = omo
            End If
            If (txtHouseBL.Text.Length = 0) Then
                Dim com As New client(0)
                exp.customer = com
                vendorid = 0
            Else
                Dim com As New client(clientid)
                exp.customer = com
            End If
            ' The yard panel overrides the two links set above, whatever the house B/L holds. It
            ' also takes the container number from cboContainer.
            If pnlYard.Visible = True Then
                Dim cln As New client(clientid)
                Dim omo As New OceanMaster(myomid)
                exp.myoceanmaster = omo
                exp.customer = cln
                cntNumber = cboContainer.Text
            End If
            ' Every expense saved here is a credit-side payment.
            exp.account = "cr"
            exp.transtype = "Payment"
            exp.myexpensedescription = exd
            exp.recipient = exr
            exp.expenseamount = txtAmount.Text
            exp.expensedate = dtpDate.Value.Date
            exp.expenseuser = auser
            exp.PVNumber = txtVoucherNo.Text
            'If there is input into the driver text
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                End If
                Dim vehicle As New logcompanyvehicle
                Dim tc As client
                Try
                    ' A driver typed in rather than picked leaves SelectedItem empty, so the cast
                    ' fails. driverID then becomes 0, and the employee is built from the typed
                    ' name alone.
                    driverID = CType(cboDriver.SelectedItem, employee).employeeid
                Catch ex As Exception
                    driverID = 0
                End Try
                drvemp = New employee(driverID, cboDriver.Text)
                carnumber = CboCarNumber.Text.ToUpper
                vehicle.VehicleReg = carnumber
                vehicle.description = "Truck"
                vehicle.employeeUser = drvemp
                ' The vehicle is built and handed the driver name and destination text, but it is
                ' not attached to exp. Only carnumber and drvemp go to addexpense.
                If chkbxCompanytruck.Checked = True Then
                    vehicle.InternalVehicle = True
                Else
                    vehicle.InternalVehicle = False
                End If
                vehicle.addcarnumber(cboDriver.Text)
                vehicle.add_destination(cboDestination.Text)
                tc = New client(transCustID)

                exp.TransCustomer = tc
                exp.BillofLading = txtBLNo.Text.ToUpper

            Else
                ' Without transport details, the expense gets client 0 as transport customer and
                ' employee 0 as driver, so addexpense always receives a driver object.
                Dim tc As New client(0)
                exp.TransCustomer = tc
                drvemp = New employee(0)
            End If
            ' A blank B/L does not block a transport expense. Instead it is stored as the literal
            ' text "NOT ENTERED".
            If pnlCarNumbers.Visible = True And txtBLNo.Text = "" Then
                myerrors()
                exp.BillofLading = "NOT ENTERED"
            End If
            exp.PettyCashDescription = txtPettycashDescription.Text
            ' addexpense returns the new transaction id, and any value above 0 counts as success.
            ' The id is kept in the form-level transid.
            transid = exp.addexpense(ohid, carnumber, drvemp, destID, vendorid, vendortype, yardID, cntNumber, DrAccountID, DrAccountItemID, origID, txtInterchange.Text, 0, 1)
            If transid > 0 Then
                lblSaveResults.Text = "Save Successful"
                pnlTransferFrom.Visible = False
                ' Checked container rows take priority over the typed number. The typed number is
                ' used only when it has more than eight characters, so an 11-character container
                ' number is saved but an 8-character one is not.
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

            ' The form is reset and locked whether the save succeeded or failed.
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtHouseBL.Text = ""
            pnlCarNumbers.Visible = False


        Catch ex As Exception
            ' An exception after a successful addexpense leaves "Save Successful" in place,
            ' because transid is already non-zero. The message box still shows the error.
            If transid = 0 Then lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, vbExclamation, "Petty Cash")
        End Try
    End Sub
    ''' <summary>
    ''' Edits an existing expense. Only the amount, description and recipient checks from saveInfo
    ''' are repeated here; the balance check is not.
    ''' </summary>
    Private Sub updateInfo()
        Dim carnumber As String = ""
        Dim drvid As Integer = 0
        Dim drvemp As employee = Nothing
        Try
            myerrors()
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboRecipient.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            ElseIf pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If
            ' The edit reuses the stored transid and oldamount, so it targets the existing record.
            ' The ocean master is taken from omid rather than from myomid.
            Dim exp As New pettycashtransaction
            Dim exd As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid)
            Dim exr As New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
            If (txtHouseBL.Text.Length = 0) Then
                Dim omo As New OceanMaster(0)
                exp.myoceanmaster = omo
            Else
                Dim omo As New OceanMaster(omid)
                exp.myoceanmaster = omo
            End If
            If (txtHouseBL.Text.Length = 0) Then
                Dim com As New client(0)
                exp.customer = com
            Else
                Dim com As New client(clientid)
                exp.customer = com
            End If
            exp.account = "cr"
            exp.transtype = "Payment"
            exp.myexpensedescription = exd
            exp.recipient = exr
            exp.expenseamount = txtAmount.Text
            exp.expensedate = dtpDate.Value.Date
            exp.expenseuser = auser
            exp.pettycashtransid = transid
            exp.oldamount = oldamount
            exp.BillofLading = txtBLNo.Text
            exp.PettyCashDescription = txtPettycashDescription.Text
            If pnlCarNumbers.Visible = True Then
                ' For transport edits, origin is required as well. Answering Yes to the container
                ' question abandons the update so a container can be checked; answering No carries
                ' on without one.
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Or cboDestination.Text = "" Or cboOrigin.Text = "" Then
                    myerrors()
                    Exit Sub
                ElseIf lvContainers.CheckedItems.Count = 0 Then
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
                ' As in saveInfo, this vehicle is not passed on. Only drvemp and carnumber reach
                ' editexpense.
                vehicle.InternalVehicle = chkbxCompanytruck.Checked
                vehicle.addcarnumber(cboDriver.Text)
                vehicle.add_destination(cboDestination.Text)
            Else
                drvemp = New employee(0)
            End If

            exp.PVNumber = txtVoucherNo.Text
            ' editexpense returns a Boolean rather than an id. The transport customer is passed as
            ' transCustID here instead of being set on exp.
            If (exp.editexpense(drvemp, carnumber, destID, transCustID, DrAccountID, DrAccountItemID, origID, txtInterchange.Text)) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' The list is reloaded after every edit attempt, so an amount change shows up in the
            ' day's total.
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
            MsgBox(ex.Message, vbExclamation, "Petty Cash")
        End Try
    End Sub
    Private Sub fill_Listview()
        Dim itemcount As Integer = 0

        Dim allexpenses As ArrayList
        ' The currency set on this query object is taken from the form's CurrencyId.
        Dim pct As New pettycashtransaction With {.Currency = New freightcurrency(CurrencyId)}
        totalexpenses = 0
        lvResults.Items.Clear()
        ' The start and end dates are both the picked date, so exactly one day's expenses are
        ' listed.
        allexpenses = pct.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date)
        ' Nothing means the lookup failed and has already said so.
        If allexpenses Is Nothing Then allexpenses = New ArrayList
        For Each pettyc As pettycashtransaction In allexpenses
            ' Each row's Tag holds the whole transaction, so a selected row can be read back
            ' without querying again.
            Dim lvitem As New ListViewItem(pettyc.myexpensedescription.chargename + "  |  " + pettyc.myexpensedescription.type)
            lvitem.SubItems.Add(pettyc.expenseamount)
            lvitem.SubItems.Add(pettyc.recipient.CompleteName)
            lvitem.SubItems.Add(pettyc.myexpensedescription.Account.accountName)
            lvitem.SubItems.Add(pettyc.expenseuser.name)
            lvitem.SubItems.Add(pettyc.expenseuser.userid)
            lvitem.SubItems.Add(pettyc.myoceanmaster.oceanmasterid)
            lvitem.SubItems.Add(pettyc.customer.clientid)
            lvitem.SubItems.Add(pettyc.pettycashtransid)
            lvitem.SubItems.Add(pettyc.myoceanmaster.billoflading)
            lvitem.SubItems.Add(pettyc.PettyCashDescription)
            lvitem.SubItems.Add(pettyc.PVNumber)
            lvitem.Tag = pettyc
            lvResults.Items.Add(lvitem)
            itemcount = itemcount + 1
            ' The running total adds up every listed amount. For example, rows of 100, 250 and 50
            ' give 400 and the label "3 Records Found".
            totalexpenses = totalexpenses + pettyc.expenseamount

        Next
        lblTotalExpenses.Text = totalexpenses
        ' The singular label is used only for exactly one row. Zero rows read "0 Records Found".
        If itemcount = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = itemcount & " Records Found"
        End If
        worker.Start()
        btnPayVoucher.Enabled = False

    End Sub

    Private Sub cashBalance()

        Dim chkbalance As New accountItem()
        ' The accountItem returned by selectcashbalance replaces the empty one created above, and
        ' its balance is shown as the cash in hand.
        chkbalance = chkbalance.selectcashbalance(1)
        lblCashInHand.Text = chkbalance.AccountItemBalance
    End Sub

End Class
