' Edits, lists, pays and reverses petty cash requests, and links containers to the expenses it
' creates. updateInfo rebuilds a request from the form, saves it with editRequest, then calls
' fill_Listview to reload the day's requests into lvAccountsCur, where lvAccountsCur_FormatRow
' colours each row by status. MakePayment posts each checked AUTHORIZED request as a petty cash or
' cheque expense, and ReversePayment deletes each checked PAID one by its TransNo. Form-level
' fields such as transid, omid, clientid, CurrencyId and the Cr/Dr account IDs carry state between
' these methods, so saveContainers() must run only after transid holds the new expense ID.
Imports System.Data.OleDb
Imports FreightUI.ModCustomer
Imports FreightUI.ModMain
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports FreightUI.ModMessages
Imports System.ComponentModel
Imports FreightUI.Utils
Imports LansaVex
Partial Public Class UIPettyCashRequest
    Inherits Form
#Region "Functions request approve"
    ''' <summary>
    ''' Validates the edit form, rebuilds the request from its controls and saves it over the record
    ''' identified by the form-level transid and oldamount. On success or failure it reloads the
    ''' list and returns the form to its idle state; any exception shows its message and leaves the
    ''' form as it was.
    ''' </summary>
    Private Sub updateInfo()
        Dim myCarNumber As String = ""
        Dim managerid As Integer = 0
        Try
            myerrors()
            ' Or evaluates all three tests, so any one blank field stops the update before
            ' anything is built.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboRecipient.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            ' The B/L is only required while the customer account panel is shown, and this check
            ' reports on the results label rather than in a message box.
            If pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If
            Dim mypettycash As New pettycashtransaction
            Dim mycharge As New charge
            Dim myclient As New client
            ' A charge and a recipient must be picked from their lists. Typed text alone leaves
            ' SelectedItem empty and the update ends in the catch with a message.
            mycharge.chargeid = DirectCast(cboExpDescription.SelectedItem, charge).chargeid
            Dim myrecipent As New employee
            myrecipent.employeeid = DirectCast(cboRecipient.SelectedItem, employee).employeeid
            ' With no house B/L the request gets a blank OceanMaster and client; otherwise both
            ' are built from the form-level omid and clientid.
            If txtHouseBL.Text.Length = 0 Then
                Dim ohb As New OceanMaster
                mypettycash.myoceanmaster = ohb
            Else
                Dim ohb As New OceanMaster(omid)
                mypettycash.myoceanmaster = ohb
            End If
            If txtHouseBL.Text.Length = 0 Then
                Dim mycustomer As New client
                mypettycash.customer = mycustomer
            Else
                Dim mycustomer As New client(clientid)
                mypettycash.customer = mycustomer
            End If
            mypettycash.account = "cr"
            mypettycash.transtype = "Payment"
            mypettycash.myexpensedescription = mycharge
            mypettycash.recipient = myrecipent
            mypettycash.expenseamount = txtAmount.Text
            mypettycash.expensedate = dtpDate.Value.Date
            mypettycash.expenseuser = auser
            mypettycash.pettycashtransid = transid
            mypettycash.oldamount = oldamount
            mypettycash.BillofLading = txtBLNo.Text
            mypettycash.PettyCashDescription = txtPettycashDescription.Text
            Dim mydriver As New employee
            ' The driver and car number are only read while the car panel is visible. If either is
            ' blank, myerrors runs and the update stops with no save. When the panel is hidden,
            ' editRequest receives an empty employee and an empty car number.
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                Else
                    mydriver = New employee(driverID, cboDriver.Text)
                    Dim vehicle As New logcompanyvehicle
                    ' This needs a driver picked from the list; typed text leaves SelectedItem
                    ' empty and the update ends in the catch.
                    managerid = DirectCast(cboDriver.SelectedItem, employee).employeeid
                    myCarNumber = CboCarNumber.Text.ToUpper
                    vehicle.VehicleReg = myCarNumber
                    vehicle.employeeUser = New employee(managerid, cboDriver.Text)
                    vehicle.addcarnumber(cboDriver.Text)
                    vehicle.add_destination(cboDestination.Text)
                End If
            End If
            If mypettycash.editRequest(mydriver, myCarNumber, cboDestination.Text, transCustID, vendorid, vendortype, txtInterchange.Text) = True Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' The list is reloaded before the form is cleared, so it already shows the saved
            ' values.
            fill_Listview()
            worker.Start()
            cleaner()
            ' Disabling the panel and restoring the Add and Exit captions takes the form out of
            ' edit mode. Delete stays off until something re-enables it.
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            txtHouseBL.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Unsuccessful")
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Loads one day's requests, for dtpDate to the same date, into lvAccountsCur and sets which
    ''' action buttons are visible for the current user. Accounts users get every request, and
    ''' others only their own (myuserid), with Pay, Approve and the balance panel hidden.
    ''' </summary>
    Private Sub fill_Listview()
        Dim rowcount As Integer = 0
        Dim mypettycashreport As ArrayList = Nothing
        ' This object only carries the query filters: status "Pending" and the form's CurrencyId.
        Dim pettycash As New pettycashtransaction(0, Nothing, 0, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", New freightcurrency(CurrencyId))
        totalexpenses = 0
        Try
            If Accounts = True Then
                'fill the list view with petty cash transactions
                mypettycashreport = pettycash.selectexpenseRequestList(dtpDate.Value.Date, dtpDate.Value.Date)
                If AccountsPayable = True Then btnPay.Visible = True
            Else
                mypettycashreport = pettycash.selectexpenseRequestList(dtpDate.Value.Date, dtpDate.Value.Date, myuserid)
                pnlPettyCashBalance.Visible = False
                btnPay.Visible = False
                btnApprove.Visible = False
            End If
            If UserGroup = "Boss" Or AccountingApprover = True Or AccountingAuthorizer = True Then
                If lvAccountsCur.CheckedObjects.Count > 0 Then
                    btnApprove.Visible = True
                    btnApprove.Enabled = True
                Else
                    btnApprove.Visible = False
                    btnApprove.Enabled = False
                End If
            End If
            If UserGroup = "Boss" Or AccountingAuthorizer = True Then
                btnAuthorize.Visible = True
            Else
                btnAuthorize.Visible = False
            End If
            lvAccountsCur.SetObjects(mypettycashreport)
            btnAuthorize.Enabled = False
            btnApprove.Enabled = False
            rowcount = lvAccountsCur.Items.Count
            If rowcount = 1 Then
                lblResults.Text = 1 & " " & "Record Found"
            Else
                lblResults.Text = rowcount & " " & "Records Found"
            End If
            worker.Start()
            btnPayVoucher.Enabled = False
            ' The label shows whatever totalexpenses holds at this point; it was reset to 0 at the
            ' start of this method.
            lblTotalExpenses.Text = totalexpenses
            If rowcount = 1 Then
                lblResults.Text = 1 & " " & "Record Found"
            Else
                lblResults.Text = rowcount & " " & "Records Found"
            End If
            worker.Start()
            btnPayVoucher.Enabled = False
            loadTransferFrom()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Colours PAID rows green, APPROVED blue and AUTHORIZED brown, comparing case-insensitively.
    ''' Any other status keeps the default colour. An exception, such as a row with no status, is
    ''' swallowed, and that row stays uncoloured.
    ''' </summary>
    Private Sub lvAccountsCur_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvAccountsCur.FormatRow
        Try
            Dim mypettycash As New pettycashtransaction
            mypettycash = e.Model
            'Color the items
            If mypettycash.RequestStatus.ToLower = "PAID".ToLower Then
                e.Item.ForeColor = Color.Green
                e.Item.ToolTipText = "PAID"
            End If
            If mypettycash.RequestStatus.ToLower = "APPROVED".ToLower Then
                e.Item.ForeColor = Color.Blue
                e.Item.ToolTipText = "APPROVED"
            End If
            If mypettycash.RequestStatus.ToLower = "AUTHORIZED".ToLower Then
                e.Item.ForeColor = Color.Brown
                e.Item.ToolTipText = "AUTHORIZED"
            End If
        Catch ex As Exception
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the payment entry for each checked request whose status is PAID. One object is
    ''' reused, with its ID, type and TransNo overwritten each pass. Only a return value of 1 counts
    ''' as success, and the label shows the result of the last deletion only.
    ''' </summary>
    Private Sub ReversePayment()
        Dim i As Integer = 0
        Dim mypettycash As New pettycashtransaction
        For Each item As pettycashtransaction In lvAccountsCur.CheckedObjects
            If item.RequestStatus.ToLower = "PAID".ToLower Then
                With mypettycash
                    .pettycashtransid = item.pettycashtransid
                    .transtype = "Payment"
                    .TransNo = item.TransNo
                    If .deletepettycashtransactionByTransNo() = 1 Then
                        lblSaveResults.Text = "Save Successful"
                        loadTransferFrom()
                    Else
                        lblSaveResults.Text = "Save Unsuccessful"
                    End If
                End With
            End If
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' Posts a payment for each checked AUTHORIZED request, copying it into one reused
    ''' pettycashtransaction. Debit accounts come from the request's charge, and credit accounts
    ''' come from the form-level CrAccount fields. Each successful post stores its new ID in transid
    ''' for the container links that follow. After the loop, Pay is disabled and the list is
    ''' reloaded.
    ''' </summary>
    Private Sub MakePayment()
        Dim mypettycash As New pettycashtransaction
        Dim current As Integer = 0
        Dim myCarNumber As String = ""
        Dim myvendorid As Integer = 0
        Dim mydriver As employee

        For Each item As pettycashtransaction In lvAccountsCur.CheckedObjects
            If item.RequestStatus.ToLower = "AUTHORIZED".ToLower Then
                With item
                End With
                With mypettycash
                    Dim mycharge As New charge(item.myexpensedescription.chargeid)
                    Dim myreiption As New employee(item.recipient.employeeid)
                    Dim myocean As New OceanMaster(item.myoceanmaster.oceanmasterid)
                    .myoceanmaster = myocean
                    Dim mycustomer As New client(item.Norrarix.consignee.clientid, item.Norrarix.consignee.name)
                    .customer = mycustomer
                    .pettycashtransid = item.pettycashtransid
                    .account = "cr"
                    .transtype = "Payment"
                    .myexpensedescription = mycharge
                    .recipient = myreiption
                    .expenseamount = item.expenseamount
                    ' Payments are dated from the payment date picker, not from the list's date.
                    .expensedate = dtpPaymentDate.Value.Date 'not dtpDate.Value.Date
                    .expenseuser = auser
                    ohid = item.Norrarix.norrarixid
                    myvendorid = item.Vendor.shippingagentid
                    ' The employee passed as driver takes the vendor's shippingagentid as its ID
                    ' and the driver combo's text as its name.
                    mydriver = New employee(myvendorid, cboDriver.Text)
                    myCarNumber = item.CarNum
                    Dim mycustpay As New client(item.TransCustomer.clientid)
                    .TransCustomer = mycustpay
                    .BillofLading = item.Norrarix.billoflading
                    .PettyCashDescription = item.PettyCashDescription
                    DrAccountID = item.myexpensedescription.Account.accountId
                    DrAccountItemID = item.myexpensedescription.accountItem.AccountItemId

                    ' The currency's rate comes from the text in txtBillCurRate.
                    .Currency = New freightcurrency(CurrencyId, "", txtBillCurRate.Text)
                    .CrAccount = New accountItem(CrAccountItemID, CrAccountName, "", 0.0, New account(CrAccountID, CrAccountName, CraccType), "")

                    ' A transfer source whose text contains "petty", in any case, posts a petty
                    ' cash expense; any other source posts a cheque expense with the cheque number
                    ' and bank.
                    If cboCashTransfer.Text.ToLower.Contains("petty") Then
                        transid = .addexpense(ohid, myCarNumber, mydriver, destID, vendorid, vendortype, 0, "", DrAccountID, DrAccountItemID, origID, item.Interchange, 0, 1)
                        ' A positive ID means saved. A container ID above 0 is linked by ID;
                        ' otherwise a non-empty container number is linked by number. This branch
                        ' sets no success message.
                        If transid > 0 Then
                            If item.Container.shipmentcontainerid > 0 Then
                                'for a customer account transaction single container selection
                                saveContainers(item.Container.shipmentcontainerid, transid)
                            Else
                                If item.Container.containerNumber <> "" Then
                                    'check if container number is already on the list if not add it so that it can be saved
                                    saveContainerNumber(item.Container.containerNumber, transid)
                                End If
                            End If
                            loadTransferFrom()
                        Else
                            lblSaveResults.Text = "Save Unsuccessful"
                        End If
                    Else
                        transid = .addChequeExpense(ohid, myCarNumber, mydriver, destID, vendorid, vendortype, 0, "", DrAccountID, DrAccountItemID, origID, CrAccountID, CrAccountItemID, CrAccountName, txtChequeNo.Text, checkBankID, 0)
                        ' The cheque branch links the rows checked in lvContainers instead of the
                        ' request's own container, and pays the bill when rbPayBill is checked.
                        If transid > 0 Then
                            lblSaveResults.Text = "Save Successful"
                            If lvContainers.CheckedItems.Count > 0 Then
                                'for a container creation single selection
                                saveContainers()
                            End If
                            If rbPayBill.Checked Then
                                'pay bill
                                paybill()
                            End If
                        Else
                            lblSaveResults.Text = "Save Unsuccessful"
                        End If
                    End If
                End With
            End If
            current += 1
        Next
        btnPay.Enabled = False
        fill_Listview()
    End Sub
    ''' <summary>
    ''' Shows the cash balance for the form's CurrencyId on lblCashInHand.
    ''' </summary>
    Private Sub cashBalance()
        Dim currentBal As New accountItem
        currentBal = currentBal.selectcashbalance(CurrencyId)
        lblCashInHand.Text = currentBal.AccountItemBalance
    End Sub
    ''' <summary>
    ''' Links each checked row of lvContainers to the expense in the form-level transid. Each
    ''' container ID is read with CInt from the row's second column, and non-numeric text ends in
    ''' the catch. The first failed link stops the rest without a message. For Each advances
    ''' containercount once per checked row, so one pass makes it equal the count and ends the Do
    ''' loop. With no rows checked, both are 0 and nothing is saved.
    ''' </summary>
    Private Sub saveContainers()
        Try
            Dim mycompanyexp As New companyexpenses
            Dim containercount As Integer = 0
            Do
                For Each item As ListViewItem In lvContainers.CheckedItems
                    With mycompanyexp
                        .companyexpensesid = transid
                        .Container = New shipmentcontainer(CInt(lvContainers.CheckedItems(containercount).SubItems(1).Text))
                        If .AddExpenseContainer = True Then
                        Else
                            Exit Sub
                        End If
                    End With
                    containercount += 1
                Next
            Loop Until containercount = lvContainers.CheckedItems.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Container link unsuccessful")
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Links one container to one petty cash transaction. A failed link returns silently, and only
    ''' an exception shows a message.
    ''' </summary>
    Private Sub saveContainers(ByVal contID As Integer, ByVal trnsID As Integer)
        Try
            Dim mypettycash As New pettycashtransaction
            Dim current As Integer = 0
            With mypettycash
                .pettycashtransid = trnsID
                .Container = New shipmentcontainer(contID)
                If .aAddPettyCashContainer = True Then
                Else
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Container link unsuccessful")
            Return
        End Try
    End Sub

#End Region

End Class
