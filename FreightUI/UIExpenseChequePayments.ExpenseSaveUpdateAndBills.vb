' Records cheque and petty-cash expense payments and keeps the expense list, cash balance and open
' bills in step. Clicks on btnAdd move through a cycle driven by its caption: Add or Edit unlocks
' the entry panel, then Save or Update validates and calls saveInfo. saveInfo builds a
' companyexpenses record from whichever panels are visible and posts it with addChequeExpense. An
' update saves a new transaction first and deletes the old one only after the save reports
' success. After each save, cleaner resets the form, and the worker timer blanks the status labels
' on its next tick.
Imports LansaVex
Imports Stimulsoft.Controls
Imports System.Windows.Forms
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports Stimulsoft
Imports ObjectListView
Imports MySql.Data.MySqlClient
Partial Public Class UIExpenseChequePayments
    Inherits System.Windows.Forms.Form

#Region "Save Info"
    ''' <summary>
    ''' Each visible panel adds its own required fields. A missing driver, car number or truck B/L
    ''' ends the save without a message, while the other gaps show one.
    ''' </summary>
    Private Sub saveInfo()
        Dim truckNumber As String = ""
        Dim customerid As Integer = 0
        ' Any exception below ends the save with a message, leaving the form as it was at that
        ' point.
        Try

            If pnlCarNumbers.Visible = True Then
                If txtBLNo.Text = "" Or cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    Exit Sub
                End If
            End If
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If

            If pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" And txtCallNumberVessel.Text = "" Then
                lblResultsText.Text = "Please enter B/L or Call No"
                Exit Sub
            End If

            If pnlYard.Visible = True Then
                If txtBLYard.Text = "" Then
                    MsgBox("Please enter or select BL", MsgBoxStyle.Information, "BL")
                    Exit Sub
                End If
                If cboContainer.Text = "" Then
                    MsgBox("Please Select Container", MsgBoxStyle.Information, "Container")
                    Exit Sub
                End If
                If cboYard.Text = "" Then
                    MsgBox("Please select Yard", MsgBoxStyle.Information, "Yard")
                    Exit Sub
                End If

            End If


            myerrors()

            Dim recipient As employee
            Dim mycustomer As New companyexpenses
            Dim myexpense As New charge
            ' If the description text matches no list entry, SelectedItem is Nothing and the cast
            ' throws, which the Catch turns into a message.
            myexpense.chargeid = CType(cboExpDescription.SelectedItem, charge).chargeid
            Dim driver As employee
            ' The recipient is looked up from cboRecipient only when Staff is chosen and a name is
            ' present; otherwise an empty employee is sent.
            If cboRecipient.Text = "" And rbStaff.Checked = True Then
                recipient = New employee
            ElseIf cboRecipient.Text.Length > 0 And rbStaff.Checked = True Then
                recipient = New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
            Else
                recipient = New employee
            End If
            mycustomer.companyexpensesid = 0
            ' Without a house B/L the ocean master and client are blank objects; with one, the ids
            ' in myomid and clientid are used.
            If txtHouseBL.Text.Length = 0 Then

                Dim myom As New OceanMaster
                mycustomer.myoceanmaster = myom
            Else
                Dim myom As New OceanMaster(myomid)
                mycustomer.myoceanmaster = myom
            End If
            If txtHouseBL.Text.Length = 0 Then
                Dim mycust As New client()
                mycustomer.customer = mycust
            Else
                Dim mycust As New client(clientid)
                mycustomer.customer = mycust
            End If
            ' When the yard panel is visible it overrides the choice above, always attaching
            ' myomid and clientid, and it takes the container number from the yard combo.
            If pnlYard.Visible = True Then
                Dim mycust As New client(clientid)
                Dim myom As New OceanMaster(myomid)
                mycustomer.myoceanmaster = myom
                mycustomer.customer = mycust
                cntNumber = cboContainer.Text
            End If
            mycustomer.account = "cr"
            mycustomer.myexpensedescription = myexpense
            mycustomer.recipient = recipient
            ' txtAmount.Text is converted implicitly here, so text that is not a number throws and
            ' ends the save.
            mycustomer.expenseamount = txtAmount.Text
            mycustomer.expensedate = dtpDate.Value.Date
            mycustomer.expenseuser = auser
            mycustomer.VourcherNo = txtVoucherNo.Text
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                Else
                    ' truckNumber keeps the uppercased truck number for addChequeExpense. It stays ""
                    ' when the truck panel is hidden.
                    Dim myvehi As New logcompanyvehicle
                    ' driverID supplies the driver's id; the combo text supplies only the name.
                    driver = New employee(driverID, cboDriver.Text)
                    truckNumber = CboCarNumber.Text.ToUpper
                    myvehi.VehicleReg = truckNumber
                    myvehi.description = "Truck"
                    If chkbxCompanytruck.Checked = True Then myvehi.InternalVehicle = True Else myvehi.InternalVehicle = False
                    myvehi.employeeUser = driver
                    myvehi.addcarnumber(cboDriver.Text)
                    myvehi.add_destination(cboDestination.Text)
                    Dim tcust As New client(transCustID)
                    mycustomer.TransCustomer = tcust
                    mycustomer.BillofLading = txtBLNo.Text.ToUpper
                End If
            Else
                Dim custRec As New client
                mycustomer.TransCustomer = custRec

                driver = New employee
            End If


            If pnlCarNumbers.Visible = True And txtBLNo.Text = "" Then
                myerrors()
                mycustomer.BillofLading = "NOT ENTERED"
                Exit Sub
            End If
            mycustomer.DescribeExpense = txtPettycashDescription.Text

            ' The exchange rate comes from txtBillCurRate, so an empty or non-numeric rate throws
            ' before anything is posted.
            mycustomer.Currency = New freightcurrency(CurrencyId, "", CType(txtBillCurRate.Text, Decimal))
            ' addChequeExpense returns the new transaction id. Any value above zero counts as
            ' success and allows the balance refresh, the container save and the bill payment.
            transid = mycustomer.addChequeExpense(ohid, truckNumber, driver, destID, vendorid, vendortype, yardID, cntNumber, DrAccountID, DrAccountItemID, origID, CrAccountID, CrAccountItemID, CrAccountName, txtChequeNo.Text, bankid, portCallID)
            If transid > 0 Then
                lblSaveResults.Text = "Save Successful"
                cashBalance()
                If lvContainers.CheckedItems.Count > 0 Then saveContainers()
                ' rbPayBill can be checked automatically by fillBillList when exactly one bill is
                ' open, so that bill is paid here.
                If rbPayBill.Checked Then
                    paybill()
                End If

            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If

            ' Starting worker makes its next tick blank the result labels, so the save message
            ' shows only briefly.
            worker.Start()
            cleaner()

            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtHouseBL.Text = ""
            pnlCarNumbers.Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save")

        End Try


    End Sub
#End Region
#Region "UpdateInfo"
    ''' <summary>
    ''' Updates by replacement: the edited values are saved as a new transaction, and then the
    ''' transaction that was loaded is deleted.
    ''' </summary>
    Private Sub updateInfo()
        Dim truckNumber As String = ""
        Dim customerid As Integer = 0
        Dim authr As employee = Nothing

        Try
            myerrors()
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboExpDescription.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If

            If pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If



            ' cleaner, called inside saveInfo, resets transNo to zero. The loaded number is
            ' therefore kept here and put back before deleteInfo; without this the delete would
            ' target transaction 0.
            Dim oldTransNo = transNo
            lblSaveResults.Text = ""
            saveInfo()
            ' saveInfo reports only through this label. Any other outcome, including a validation
            ' exit, leaves the old transaction untouched.
            If lblSaveResults.Text <> "Save Successful" Then Exit Sub
            transNo = oldTransNo
            ' deleteInfo then overwrites the label with the delete result.
            deleteInfo()
            fill_Listview()
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            Me.btnAdd.Text = "&Add"
            Me.btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            txtHouseBL.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update")
            Exit Sub
        End Try


    End Sub
#End Region
#Region "FillList"
    ''' <summary>
    ''' Lists the expenses for the single day in dtpDate, which is passed as both the start and end
    ''' date, in the current currency.
    ''' </summary>
    Private Sub fill_Listview()
        Dim listcount As Integer = 0

        Dim mycashbook As New companyexpenses
        Dim mylist As ArrayList
        totalexpenses = 0

        mylist = mycashbook.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date, CurrencyId)
        lvAccountsCur.SetObjects(mylist)

        lblResults.Text = lvAccountsCur.GetItemCount & " Record Found"
        worker.Start()
        btnPayVoucher.Enabled = False

    End Sub
#End Region
#Region "CashBalance"
    ''' <summary>
    ''' Shows the cash account balance for the current currency; it runs after each successful save.
    ''' </summary>
    Private Sub cashBalance()
        Dim myaccountitem As New accountItem
        myaccountitem = myaccountitem.selectcashbalance(CurrencyId)
        lblCashInHand.Text = myaccountitem.AccountItemBalance
    End Sub
#End Region
#Region "FillBilling"
    ''' <summary>
    ''' Looks up open bills whose charge type is the selected expense and shows the bill panel only
    ''' when at least one exists.
    ''' </summary>
    Private Sub fillBillList()
        Dim listcount As Integer = 0
        Dim mybillList As New bill()
        Dim mylist As ArrayList
        lvBills.Items.Clear()
        mybillList.Billchargetype = New LansaVex.charge(expenseid)
        mylist = mybillList.selectbillbyid


        If mylist.Count > 0 Then
            pnlBill.Visible = True
            For Each mybill As bill In mylist
                ' The sub-item order matters: index 1 holds the balance and index 3 the bill id,
                ' and the single-bill case below reads both back.
                Dim itm As New ListViewItem(mybill.shippingagent.name)
                itm.SubItems.Add(mybill.billbalance)
                itm.SubItems.Add(mybill.BillDate)
                itm.SubItems.Add(mybill.Billid)
                lvBills.Items.Add(itm)

            Next
            ' Exactly one bill is selected automatically: its balance becomes the amount due and
            ' rbPayBill is checked, so the next save pays it. With two or more bills, nothing is
            ' picked here.
            If lvBills.Items.Count = 1 Then

                With lvBills.Items(0)
                    lblOldAmountDue.Text = .SubItems(1).Text
                    billid = .SubItems(3).Text
                    rbPayBill.Checked = True
                End With
            End If

        Else
            pnlBill.Visible = False
        End If
    End Sub
#End Region


#Region "Delete Info"
    ''' <summary>
    ''' Reverses the transaction in transNo and passes oldamount, which is captured when Edit
    ''' begins. A return of 0 is read as failure.
    ''' </summary>
    Private Sub deleteInfo()
        Dim mycustomerreversetrans As New companyexpenses

        mycustomerreversetrans.oldamount = oldamount

        If mycustomerreversetrans.deleteChequetransaction(transNo) = 0 Then
            lblSaveResults.Text = ("Delete Unsuccessful")
        Else
            lblSaveResults.Text = ("Delete Successful")
        End If
        lvAccountsCur.Enabled = True
        fill_Listview()

        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

#End Region

#Region "Cleaners"
    ''' <summary>
    ''' Returns the form to its idle state. It clears the entries, reloads the vendor and agent
    ''' lists, refreshes the expense list and zeroes the vendor, ocean master and transaction ids.
    ''' </summary>
    Private Sub cleaner()
        Dim loadcombo As New loadsticombos
        rbStaff.Checked = True
        txtAmount.Text = ""

        txtHouseBL.Text = ""
        txtClientName.Text = ""
        rbAgent.Checked = False
        rbShippingLine.Checked = False
        loadcombo.myshippinglines(Me.cboVendor, myuserid)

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

        lvContainers.Items.Clear()

        chkbxCompanytruck.Checked = False

        cboDriver.Text = ""
        lblSelected.Text = 0

    End Sub
#End Region
    ''' <summary>
    ''' Pays the selected bill from petty cash and caps the payment at the amount due. With 500
    ''' entered and 300 due, 300 is paid; with 200 entered, 200 is paid.
    ''' </summary>
    Private Sub paybill()
        Dim mybillPayment As New billpayment
        Dim mybill As New bill(billid)
        mybillPayment.userdetail = auser
        If CType(txtAmount.Text, Decimal) > CType(lblOldAmountDue.Text, Decimal) Then
            mybillPayment.amountpaid = CType(lblOldAmountDue.Text, Decimal)
        Else
            mybillPayment.amountpaid = CType(txtAmount.Text.Trim, Decimal)
        End If

        mybillPayment.billamountdue = CType(lblOldAmountDue.Text, Decimal)
        mybillPayment.datepaid = dtpDate.Value.Date
        mybillPayment.mybill = mybill
        mybillPayment.paymentmode = "Petty Cash"
        ' Clearing bankid and chequeNo means the payment always goes in with cheque 0 and bank 0.
        ' bankid stays 0 for the checks in btnAdd_Click until something sets it again.
        bankid = 0
        chequeNo = ""
        ' On success the bill list is emptied and the bill panel hidden.
        If mybillPayment.addbillpayment(If(chequeNo = "", 0, CInt(chequeNo)), bankid, billid) Then
            lvBills.Items.Clear()

            pnlBill.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' The button caption holds the form's state. Add and Edit unlock entry and switch the caption
    ''' to Save or Update, which then validate and commit. lvAccountsCur stays disabled while an
    ''' entry is open.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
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
                    oldamount = txtAmount.Text
                    DeleteContainerFlag = True
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvAccountsCur.Enabled = False
                    ' For transport accounts the truck panel is shown again; for example,
                    ' customerAcc "Local Transport" contains "transport" once lowercased.
                    If customerAcc.ToLower.Contains("transport") Then
                        pnlCarNumbers.Visible = True
                        DeleteContainerFlag = True
                    Else
                        pnlCarNumbers.Visible = False
                    End If
                Case "&Update"
                    If cboVendor.Text = "" And pnlCustomerAccount.Visible = True Then
                        MsgBox("Please select shippingagent")
                        Exit Sub
                    End If
                    ' And binds tighter than Or here. The message appears when the cheque number
                    ' is empty while the cash-in-hand panel is hidden, or whenever no recipient is
                    ' chosen.
                    If txtChequeNo.Text = "" And pnlCashInHand.Visible = False Or cboRecipient.Text = "" Then
                        MsgBox("Please enter Cheque Number and Select Recipient")
                        Exit Sub
                    End If
                    updateInfo()
                    DeleteContainerFlag = False
                    lvAccountsCur.Enabled = True
                Case "&Save"
                    ' If the truck panel is open and there are neither checked containers nor a
                    ' typed container number, the user must confirm saving without containers.
                    If pnlCarNumbers.Visible = True And lvContainers.CheckedItems.Count = 0 And txtContainerNumber.TextLength = 0 Then
                        If MsgBox("Do you want to save without containers?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "No Containers Selected") = MsgBoxResult.No Then Exit Sub
                    End If
                    NewBillofLading = ""
                    If txtHouseBL.TextLength > 0 And rbAgent.Checked = False And rbShippingLine.Checked = False Then
                        lblSaveResults.Text = "Please select shippingagent"
                        Exit Sub
                    End If

                    If MsgBox("Is the Amount, Cheque No and Bank correct?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm Amount") = MsgBoxResult.No Then Exit Sub
                    ' Not applies only to the comparison, so the save stops only when a bank is
                    ' chosen and its currency differs. CurrencyId 1, bankCurID 2 and bankid 5
                    ' block the save; bankid 0 lets it through.
                    If Not CurrencyId = bankCurID And bankid > 0 Then
                        MsgBox("Bank Currency different from transaction Currency", MsgBoxStyle.Information, "Currency")
                        Exit Sub
                    End If

                    ' The same grouping applies: a cheque number is required only when a bank is
                    ' set, but a recipient is always required.
                    If txtChequeNo.Text = "" And bankid > 0 Or cboRecipient.Text = "" Then
                        MsgBox("Please enter Cheque Number and Select Recipient")
                        Exit Sub
                    End If
                    saveInfo()
                    fill_Listview()
                    lvAccountsCur.Enabled = True
                    btnDelete.Enabled = False
                    DeleteContainerFlag = False
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Expense")
        End Try
    End Sub

    ''' <summary>
    ''' Makes worker a one-shot timer: the first tick after any Start clears both status labels and
    ''' stops it.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub


End Class
