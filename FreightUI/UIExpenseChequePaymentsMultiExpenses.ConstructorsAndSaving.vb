' Records a petty-cash or cheque expense entered on this form, posts it through
' companyexpenses.addChequeExpense and then refreshes the cash balance, the day's expense list and
' any bills for the chosen charge. The constructors preload either trip details (vehicle, origin,
' destination, reference) or a house B/L, and the module-level fields hold the IDs and account
' choices that saveInfo passes to the posting call. An update saves a new entry first and deletes
' the old one only after that save succeeds. Choosing the single outstanding bill in fillBillList
' makes saveInfo settle that bill after posting.
Imports System.Data.SqlClient
Imports LansaVex
Imports nativeSoftEncryption
Imports System.ComponentModel
Imports Spire.Barcode
Partial Public Class UIExpenseChequePaymentsMultiExpenses
    Inherits System.Windows.Forms.Form

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Only stores the trip values in fields; nothing here fills the form controls from them.
    ''' </summary>
    Sub New(ByVal ref As String, ByVal vehNo As String, ByVal orig As String, ByVal dest As String)

        ' This call is required by the designer.
        InitializeComponent()
        vehNumber = vehNo
        origN = orig
        destN = dest
        TransRef = ref
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Opening with a house B/L shows the customer-account panel, which makes updateInfo require a
    ''' B/L before it will save.
    ''' </summary>
    Sub New(ByVal blno As String)

        ' This call is required by the designer.
        InitializeComponent()
        txtHouseBL.Text = blno
        pnlCustomerAccount.Visible = True
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The user passed as expenseuser on every posted expense, built from myuserid with a fixed set
    ''' of permission flags.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Dim ohid As Integer = 0
    Dim totalexpenses As Decimal = 0D
    Dim cn As String = ""
    Dim transid As Integer = 0
    Dim oldamtNoted As Boolean = False
    Private expenseSaved As Boolean = False

    Dim cust As String = ""
    Dim clientid As Integer = 0
    Dim transCustID As Integer = 0
    Dim shipline As String = ""
    Dim vendorid As Integer = 0
    Dim dayClosed As Boolean = False
    Dim PettyCashAccountItemID As Short = 0
    Dim PettyCashAccountID As Short = 0
    Dim taxable As Short = 0
    Dim chrgID As Short = 0
    Dim chargeType As String = ""
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    Dim checkBankID As Integer = 0
    Dim transNo As Integer = 0
    Private cb As New loadsticombos
    Dim destID As Integer = 0
    Dim origID As Integer = 0
    Dim yardID As Integer = 0
    Dim cntNumber As String = ""
    Dim vehNumber As String = ""
    Dim origN As String = ""
    Dim destN As String = ""
    Dim TransRef As String = ""
    Private bankid As Integer = 0
    Dim driverID As Integer = 0
    Dim DeleteContainerFlag As Boolean = False
    Dim UpdateContainerFlag As Boolean = False
    Dim portCallID As Integer = 0
    ''' <summary>
    ''' Defaults to 1 and is used for the new expense's currency, the day's expense list and the
    ''' cash balance lookup.
    ''' </summary>
    Dim CurrencyId As Integer = 1
    Private Sub deleteTransactionContainer()
        Dim sc As New shipmentcontainer
    End Sub

    ''' <summary>
    ''' Validates the inputs, builds a companyexpenses object from the form and posts it.
    ''' expenseSaved stays False unless addChequeExpense returns an ID above zero, and updateInfo
    ''' relies on that flag.
    ''' </summary>
    Private Sub saveInfo()

        Dim vehiclenumber As String = ""
        expenseSaved = False
        Dim driverno As Integer = 0
        Try


            ' When the vehicle panel is shown, a missing B/L, driver or car number makes this
            ' return silently with no message.
            If pnlCarNumbers.Visible Then
                If txtBLNo.Text = "" Or cboDriver.Text = "" Or CboCarNumber.Text = "" Then Exit Sub
            End If
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            myerrors()
            Dim employeestaff As employee
            Dim employeedriver As employee
            Dim appExpense As New companyexpenses(0, , , , , , , , , , , , , , , , , New freightcurrency(CurrencyId))
            Dim myexpensedescription As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid)
            ' The recipient is a looked-up staff member only when Staff is selected and a
            ' recipient is chosen; otherwise an empty employee is stored.
            If cboRecipient.Text = "" And rbStaff.Checked = True Then
                employeestaff = New employee
            ElseIf cboRecipient.Text.Length > 0 And rbStaff.Checked = True Then
                employeestaff = New employee(CType(cboRecipient.SelectedItem, employee).employeeid)
            Else
                employeestaff = New employee
            End If
            appExpense.companyexpensesid = 0
            ' With no house B/L, the ocean master and customer are both ID 0; otherwise they use
            ' myomid and clientid.
            If txtHouseBL.Text.Length = 0 Then
                Dim myoceanmaster As New OceanMaster(0)
                appExpense.myoceanmaster = myoceanmaster
            Else
                Dim myoceanmaster As New OceanMaster(myomid)
                appExpense.myoceanmaster = myoceanmaster
            End If
            If txtHouseBL.Text.Length = 0 Then
                Dim mycustomer As New client(0)
                appExpense.customer = mycustomer
            Else
                Dim mycustomer As New client(clientid)
                appExpense.customer = mycustomer
            End If
            appExpense.account = "cr"
            appExpense.myexpensedescription = myexpensedescription
            appExpense.recipient = employeestaff
            ' A non-numeric amount makes CDec throw. The Catch below reports it, and nothing is
            ' posted.
            appExpense.expenseamount = CDec(txtAmount.Text)
            appExpense.expensedate = dtpDate.Value.Date
            appExpense.expenseuser = auser
            appExpense.VourcherNo = txtVoucherNo.Text
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                End If
                ' The vehicle registration is upper-cased before it is stored on the vehicle and
                ' passed to addChequeExpense.
                Dim mycmpnyVehicle As New logcompanyvehicle
                employeedriver = New employee(driverID, cboDriver.Text)
                vehiclenumber = CboCarNumber.Text.ToUpper
                mycmpnyVehicle.VehicleReg = vehiclenumber
                mycmpnyVehicle.description = "Truck"
                If chkbxCompanytruck.Checked = True Then
                    mycmpnyVehicle.InternalVehicle = True
                Else
                    mycmpnyVehicle.InternalVehicle = False
                End If
                mycmpnyVehicle.employeeUser = employeedriver
                mycmpnyVehicle.addcarnumber(cboDriver.Text)
                mycmpnyVehicle.add_destination(cboDestination.Text)
                Dim mycustomer As New client(transCustID)
                appExpense.TransCustomer = mycustomer
                appExpense.BillofLading = txtBLNo.Text.ToUpper
            Else
                Dim mycustomer As New client(0)
                appExpense.TransCustomer = mycustomer
                employeedriver = New employee(0)
            End If
            If pnlCarNumbers.Visible = True And txtBLNo.Text = "" Then
                myerrors()
                appExpense.BillofLading = "NOT ENTERED"
            End If

            appExpense.DescribeExpense = txtPettycashDescription.Text
            ' The exchange rate comes from txtBillCurRate, so a blank or non-numeric rate throws
            ' and the Catch reports it before anything is posted.
            appExpense.Currency = New freightcurrency(CurrencyId, "", CDec(txtBillCurRate.Text))
            transid = appExpense.addChequeExpense(ohid, vehiclenumber, employeedriver, destID, vendorid, vendortype, yardID, cntNumber, DrAccountID, DrAccountItemID, CShort(origID), CrAccountID, CrAccountItemID, CrAccountName, txtChequeNo.Text, bankid, portCallID)

            ' Bill payment runs only after a successful post; a failed post still clears and locks
            ' the form below.
            If transid > 0 Then
                expenseSaved = True
                lblSaveResults.Text = "Save Successful"
                cashBalance()
                If rbPayBill.Checked Then
                    paybill()
                End If
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            txtHouseBL.Text = ""
            pnlCarNumbers.Visible = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Unsuccessful")
        End Try
    End Sub

    ''' <summary>
    ''' Edits by posting a fresh expense through saveInfo and, only if that succeeds, deleting the
    ''' entry numbered by the saved transNo. If the save fails, the original entry is left
    ''' untouched.
    ''' </summary>
    Private Sub updateInfo()
        Dim vehiclenumber As String = ""
        Dim driverno As Integer = 0
        Dim employeedriver As employee = Nothing
        Try
            myerrors()
            ' The same check is repeated in saveInfo; an early exit there also skips the
            ' deleteInfo call below.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboExpDescription.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            If pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If

            ' transNo is captured before saveInfo and restored afterwards so deleteInfo targets
            ' the entry being replaced rather than any value changed during the save.
            Dim oldTransNo As Integer = transNo
            saveInfo()
            If Not expenseSaved Then Exit Sub
            transNo = oldTransNo
            deleteInfo()
            fill_Listview()
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            txtHouseBL.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update Unsuccessful")
        End Try
    End Sub
    ''' <summary>
    ''' Lists the expenses for the single day in dtpDate (start and end are the same date) in the
    ''' current currency. It resets totalexpenses and disables the pay-voucher button until a row is
    ''' chosen again.
    ''' </summary>
    Private Sub fill_Listview()

        Dim rowsaffected As Integer = 0
        Dim alist As ArrayList
        Dim expd As New companyexpenses(0)
        totalexpenses = 0D
        alist = expd.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date, CurrencyId)
        Me.lvAccountsCur.SetObjects(alist)
        lblResults.Text = lvAccountsCur.GetItemCount & " Record Found"
        worker.Start()
        btnPayVoucher.Enabled = False
    End Sub
    ''' <summary>
    ''' Shows the cash-in-hand balance for CurrencyId, which saveInfo refreshes after each
    ''' successful post.
    ''' </summary>
    Private Sub cashBalance()

        Dim newAcc As New accountItem(0)
        newAcc = newAcc.selectcashbalance(CurrencyId)
        lblCashInHand.Text = newAcc.AccountItemBalance
    End Sub
    ''' <summary>
    ''' Loads the bills for the charge in expenseid into lvBills with columns agent, balance, date
    ''' and bill ID. The bill panel is hidden when there are none.
    ''' </summary>
    Private Sub fillBillList()
        Dim rowsaffected As Integer = 0
        Dim alist As ArrayList
        Dim bi As New bill(0)
        lvBills.Items.Clear()
        bi.Billchargetype = New charge(expenseid)
        alist = bi.selectbillbyid()
        If alist.Count > 0 Then
            pnlBill.Visible = True
            For Each aexpense As bill In alist
                Dim Billscreen As New ListViewItem(aexpense.shippingagent.name)
                Billscreen.SubItems.Add(aexpense.billbalance)
                Billscreen.SubItems.Add(aexpense.BillDate)
                Billscreen.SubItems.Add(aexpense.Billid)
                lvBills.Items.Add(Billscreen)
            Next
            ' A single bill is auto-selected. For example, one bill with balance 250 and ID 17
            ' sets lblOldAmountDue to "250", billid to 17 and checks Pay Bill, so the next
            ' successful saveInfo calls paybill.
            If lvBills.Items.Count = 1 Then

                Dim lvp As ListViewItem
                lvp = lvBills.Items(0)
                lblOldAmountDue.Text = lvp.SubItems(1).Text
                billid = CInt(lvp.SubItems(3).Text)
                rbPayBill.Checked = True
                lvp = Nothing
            End If
        Else
            pnlBill.Visible = False
        End If
    End Sub



End Class
