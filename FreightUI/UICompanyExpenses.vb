' A Windows form for entering, editing and deleting company expense entries in one currency, with
' a list of that day's entries and their total. Picking an expense charge fills the debit fields,
' and picking a transfer-from account fills the credit fields and decides whether the bank/cheque
' panel or the cash-in-hand panel shows. saveInfo sends those fields to addexpense, together with
' the bank, driver, origin, destination and currency IDs. updateInfo and deleteInfo act on the
' entry last clicked in the list, whose id, old amount and transaction number the click stored.
' The Add button's caption holds the form's mode, and each save, update or delete reloads the
' combos and the list, then starts the timer that clears the status labels.
Imports MaskedTextBox
Imports Stimulsoft.Controls
Imports LansaVex

Public Class UICompanyExpenses
    ''' <summary>
    ''' User built from myuserid with a fixed set of flags; add, edit and delete each stamp it on
    ''' the entry as its user.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Rebuilt from zero by fill_Listview on every reload, so it always matches the entries shown
    ''' for the current date and currency.
    ''' </summary>
    Dim totalexpenses As Decimal = 0
    ''' <summary>
    ''' Set from the account name of a charge or of a list row; as a Char it keeps only the first
    ''' character of that name.
    ''' </summary>
    Private customerAcc As Char
    Dim cn As String = ""
    ''' <summary>
    ''' Id of the entry last clicked in the list (column 5); updateInfo and deleteInfo use it to
    ''' find the record.
    ''' </summary>
    Dim transid As Integer = 0
    ''' <summary>
    ''' Amount of the clicked entry before any editing; updateInfo passes it to editexpense beside
    ''' the new amount.
    ''' </summary>
    Dim oldamount As Decimal
    Dim oldamtNoted As Boolean = False
    Dim myomid As Integer
    Dim expenseid As Integer
    Dim billid As Integer
    Dim bnkid As Integer
    Dim transCustID As Integer = 0
    Dim shipline As String = ""
    Dim vendorid As Integer
    Dim vendortype As Char
    ''' <summary>
    ''' Debit-side fields, filled by the expense-charge handler from the charge's account and
    ''' account item, then passed to addexpense.
    ''' </summary>
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    ''' <summary>
    ''' Credit-side fields, filled by the transfer-from handler. CrAccountName takes the item name,
    ''' or the account name when the item name is empty.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    ''' <summary>
    ''' Bank charged by the entry. The transfer-from handler sets it and saveInfo overwrites it; it
    ''' is 0 when no bank applies.
    ''' </summary>
    Dim checkBankID As Short = 0
    Dim recpnt As employee
    ''' <summary>
    ''' Transaction number of the clicked entry (list column 7), sent with the id on edit and
    ''' delete.
    ''' </summary>
    Dim transNo As Integer = 0
    ''' <summary>
    ''' Origin and destination ids keep the last pick from their combos and stay 0 until something
    ''' is picked.
    ''' </summary>
    Dim destID As Integer
    Dim origID As Integer
    Dim bankid As Short
    Dim chequeNo As String
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Starts as the default currency found at load, then follows the currency combo. It filters
    ''' the list, charges, transfer accounts and cash balance.
    ''' </summary>
    Dim CurrencyId As Integer

    ''' <summary>
    ''' Builds a new entry in which each related object (charge, recipient, cheque, bank, client)
    ''' carries only its id. It then posts the entry through addexpense, using the debit and credit
    ''' fields set by the two account handlers.
    ''' </summary>
    Private Sub saveInfo()
        Dim carNo As String = ""
        Dim dId As Integer = 0

        Try
            ' Run before the checks so that error icons mark each empty field when the message
            ' appears.
            myerrors()
            ' Only amount, expense and transfer account are checked here. The recipient cast and,
            ' for a bank source, the bank cast below still need a selection, and without one they
            ' fall into the catch's message box.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboCashTransfer.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            Dim c1 As New companyexpenses(0, Nothing, 0.0, Nothing, 0, "", #12:00:00 AM#, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)
            Dim co As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", "", 0, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0.0, Nothing, "", False, Nothing)
            Dim c As New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, Nothing, #12:00:00 AM#, Nothing, Nothing, "", "ON DUTY", Nothing, #12:00:00 AM#, "", #12:00:00 AM#, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' Carries the typed cheque number and the amount. For a cash source the cheque number
            ' is whatever is left in the box, often empty after cleaner.
            Dim ch As New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, txtAmount.Text, Nothing, #12:00:00 AM#, "", Nothing, 0, "", Nothing)
            ' The bank picked is the one charged; a cash source (no bank box shown) charges no bank.
            If pnlCheque.Visible Then bnkid = CType(cboCashBank.SelectedItem, bank).bankid Else bnkid = 0
            checkBankID = bnkid
            Dim b As New bank(bnkid, "", "", 0.0, Nothing, "", Nothing, "", "", False, "", "")
            c1.account = "cr"
            c1.myexpensedescription = co
            c1.recipient = c
            c1.expenseamount = txtAmount.Text
            c1.expensedate = dtpDate.Value.Date
            c1.expenseuser = auser
            c1.cheque = ch
            c1.abank = b
            ' The transfer-from account name is stored as the pay mode, which the list shows in
            ' column 8.
            c1.paymode = AccountName
            ' The transport panel is visible only when the charge's debit account is Transport
            ' Expense(s). Driver and car number are then required, and a missing one ends the save
            ' with nothing posted. myerrors marks only amount, expense and recipient.
            If pnlCarNumbers.Visible = True Then
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                End If
                ' The vehicle log records the car number, driver and destination through its own
                ' calls. These run before addexpense, so they happen whatever the expense post
                ' returns.
                Dim log As New logcompanyvehicle(Nothing, "", Nothing, "", "", #12:00:00 AM#, "", "", "", "", Nothing, "", "", 0, "", 0.0, 0.0, 0.0, Nothing, Nothing, 0, 0, 0, 0, 0, 0, 0, 0, 0, Nothing, "", "", 0.0, "", "", "", Nothing, False, Nothing, 1, "", Nothing)
                dId = CType(cboDriver.SelectedItem, employee).employeeid
                carNo = CboCarNumber.Text.ToUpper
                log.VehicleReg = carNo
                log.description = "Truck"
                log.InternalVehicle = True
                log.addcarnumber(cboDriver.Text)
                log.add_destination(cboDestination.Text)
                ' transCustID comes from the last pick in the transport-client combo, or from the
                ' B/L lookup that fills it; it is 0 if neither happened.
                Dim t As New client(transCustID, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
                c1.TransCustomer = t
                c1.BillofLading = txtBLNo.Text.ToUpper
            Else
                ' A non-transport entry gets a client with no id, so no customer is tied to it.
                Dim trans As New client(Nothing, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, Nothing)
                c1.TransCustomer = trans
            End If

            If pnlCarNumbers.Visible = True And txtBLNo.Text = "" Then
                myerrors()
                c1.BillofLading = "NOT ENTERED"
            End If
            ' carNo stays empty when the transport panel is hidden.
            c1.CarNum = carNo

            c1.DescribeExpense = txtExpenseDescription.Text
            ' dId is 0 for a non-transport entry. addexpense returns a Boolean, and only that
            ' value picks the result text; any exception goes to the message box instead.
            If c1.addexpense(DrAccountID, DrAccountItemID, DraccType, DrAccountName, CrAccountID, CrAccountItemID,
                             CrAccountName, CraccType, checkBankID, dId, destID, origID, CurrencyId) Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If

            ' The worker timer's tick clears the result label, so the message shows only briefly.
            ' cleaner reloads the combos and the list for the next entry.
            worker.Start()
            cleaner()
            ' Disabling the panel and resetting both captions puts the Add button's mode back to
            ' Add.
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        Catch myerror As Exception
            MsgBox(myerror.Message, vbOK + vbInformation, "Saving Expenses")
        End Try

    End Sub

    ''' <summary>
    ''' Edits the entry picked from the list, using transid, oldamount and transNo from
    ''' lvResults1_Click. Unlike saveInfo, it passes no debit or credit account fields, and an empty
    ''' combo becomes an object with id 0 instead of a cast of SelectedItem.
    ''' </summary>
    Private Sub updateInfo()

        Try
            myerrors()
            If txtAmount.Text = "" Then
                MessageBox.Show("Please enter amount", "Value Required")
                Exit Sub
            End If
            Dim ch1 As New charge(0, "", "", 0, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0.0, Nothing, "", False, Nothing)
            Dim b1 As New bank(0, "", "", 0.0, Nothing, "", Nothing, "", "", False, "", "")
            Dim e1 As New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, Nothing, #12:00:00 AM#, Nothing, Nothing, "", "ON DUTY", Nothing, #12:00:00 AM#, "", #12:00:00 AM#, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

            Dim c1 As New companyexpenses(0, Nothing, 0.0, Nothing, 0, "", #12:00:00 AM#, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)

            If cboExpDescription.Text = "" Then
                ch1 = New charge(0, "", "", 0, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0.0, Nothing, "", False, Nothing)
            Else
                ch1 = New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", "", 0, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0.0, Nothing, "", False, Nothing)
            End If

            If cboRecipient.Text = "" Then
                e1 = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, Nothing, #12:00:00 AM#, Nothing, Nothing, "", "ON DUTY", Nothing, #12:00:00 AM#, "", #12:00:00 AM#, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            Else
                e1 = New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, Nothing, #12:00:00 AM#, Nothing, Nothing, "", "ON DUTY", Nothing, #12:00:00 AM#, "", #12:00:00 AM#, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            End If

            ' An empty bank combo gives a bank built with Nothing as its id.
            If cboCashBank.Text = "" Then
                b1 = New bank(Nothing, "", "", 0.0, Nothing, "", Nothing, "", "", False, "", "")
            Else
                b1 = New bank(CType(cboCashBank.SelectedItem, bank).bankid, "", "", 0.0, Nothing, "", Nothing, "", "", False, "", "")
            End If

            c1.abank = b1
            c1.myexpensedescription = ch1
            c1.recipient = e1
            c1.expenseamount = txtAmount.Text
            c1.expensedate = dtpDate.Value.Date
            c1.expenseuser = auser
            c1.companyexpensesid = transid
            ' Sends the pre-edit amount next to the new one, so editexpense receives both values.
            c1.oldamount = oldamount
            c1.transtype = transNo
            c1.DescribeExpense = txtExpenseDescription.Text
            If c1.editexpense() Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' cleaner, called next, also calls fill_Listview, so the list loads twice on an
            ' update.
            fill_Listview()
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, vbOK + vbInformation, "Updating Expenses")

        End Try

    End Sub

    ''' <summary>
    ''' Loads entries whose from and to dates are both the date picked, for the current currency.
    ''' Subitem order matters because lvResults1_Click reads them by index: 1 amount, 2 recipient, 5
    ''' id, 6 account name, 7 transaction number, 8 pay mode, 9 description, 10 charge and type. For
    ''' example, entries of 250 and 100 give a total of 350 and "2 Records Found".
    ''' </summary>
    Private Sub fill_Listview()
        Dim i As Integer = 0

        Dim listComp As ArrayList
        Dim c As New companyexpenses(0, Nothing, 0.0, Nothing, 0, "", #12:00:00 AM#, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        totalexpenses = 0.0
        lvResults1.Items.Clear()
        listComp = c.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date, CurrencyId)

        For Each comps As companyexpenses In listComp
            ' Column 0 joins charge name, type and description for display. Column 10 repeats
            ' charge and type without the description, so a click can put it back into the expense
            ' combo.
            Dim lvitem As New ListViewItem(comps.myexpensedescription.chargename + "  |  " + comps.myexpensedescription.type + " | " + comps.DescribeExpense)
            lvitem.SubItems.Add(comps.expenseamount)
            lvitem.SubItems.Add(comps.recipient.Name)
            lvitem.SubItems.Add(comps.expenseuser.name)
            lvitem.SubItems.Add(comps.expenseuser.userid)
            lvitem.SubItems.Add(comps.companyexpensesid)
            lvitem.SubItems.Add(comps.myexpensedescription.Account.accountName)
            lvitem.SubItems.Add(comps.transtype)
            lvitem.SubItems.Add(comps.paymode)
            lvitem.SubItems.Add(comps.DescribeExpense)
            lvitem.SubItems.Add(comps.myexpensedescription.chargename + "  |  " + comps.myexpensedescription.type)
            lvitem.Tag = comps
            lvResults1.Items.Add(lvitem)
            i = i + 1
            totalexpenses = totalexpenses + comps.expenseamount
        Next
        lblTotalExpenses.Text = totalexpenses
        ' Exactly one entry gets the singular wording; zero and any other count use "Records".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        ' The timer's tick clears the count label as well. The pay voucher button stays off until
        ' a row is clicked.
        worker.Start()
        btnPayVoucher.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies the clicked row's subitems back into the form and switches the mode to Edit. With no
    ''' row selected, SelectedItems(0) throws and the empty catch ignores it, but the pay voucher
    ''' button has already been enabled.
    ''' </summary>
    Private Sub lvResults1_Click(sender As Object, e As EventArgs) Handles lvResults1.Click
        btnPayVoucher.Enabled = True
        Try
            txtAmount.Visible = True

            Dim lvwClickResults As ListViewItem = lvResults1.SelectedItems(0)

            cboExpDescription.Text = lvwClickResults.SubItems(10).Text
            ' Captured here, before the user can change the amount box, so it holds the stored
            ' amount.
            oldamount = CDec(lvwClickResults.SubItems(1).Text)
            txtAmount.Text = lvwClickResults.SubItems(1).Text
            cboRecipient.Text = lvwClickResults.SubItems(2).Text
            customerAcc = CChar(lvwClickResults.SubItems(6).Text)
            lblChargeAccount.Text = lvwClickResults.SubItems(6).Text
            transid = CInt(lvwClickResults.SubItems(5).Text)
            transNo = CInt(lvwClickResults.SubItems(7).Text)
            lblOldPaymode.Text = lvwClickResults.SubItems(8).Text
            txtExpenseDescription.Text = lvwClickResults.SubItems(9).Text
            lvwClickResults = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch myerror As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The recipient and expense casts throw when either combo has no selected item, and
    ''' btnDelete_Click then shows the message. The record itself is found by transid and transNo.
    ''' </summary>
    Private Sub deleteInfo()
        Dim r As New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, Nothing, #12:00:00 AM#, Nothing, Nothing, "", "ON DUTY", Nothing, #12:00:00 AM#, "", #12:00:00 AM#, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        Dim b As New charge(CType(cboExpDescription.SelectedItem, charge).chargeid, "", "", 0, 0.0, Nothing, 0.0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0.0, Nothing, "", False, Nothing)

        Dim c1 As New companyexpenses(0, Nothing, 0.0, Nothing, 0, "", #12:00:00 AM#, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)

        c1.companyexpensesid = transid
        c1.transtype = transNo
        c1.expenseuser = auser
        ' A return of 0 counts as failure; any other value counts as success.
        If c1.deletecompanyexpenses() = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults1.Enabled = True

        ' cleaner already reloads the list, so fill_Listview runs twice here.
        cleaner()
        fill_Listview()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads charges for the current currency and the employee list, clears amount and cheque
    ''' number, and refreshes the list. The description, B/L and transport fields keep their values.
    ''' </summary>
    Private Sub cleaner()

        Dim sti As New loadsticombos
        sti.loadExpenseCharges(cboExpDescription, CurrencyId)
        sti.loademployees(cboRecipient)
        txtAmount.Text = ""

        txtChequeNo.Text = ""

        fill_Listview()
    End Sub

    ''' <summary>
    ''' The caption is the mode. Add goes to Save and enables entry. Edit goes to Update and locks
    ''' the expense combo, so an edit keeps its charge. Update and Save run updateInfo and saveInfo.
    ''' The cases match exact captions, ampersand included, so any code that sets a caption must use
    ''' the same strings.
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
                    ' The list is disabled while entering, so a click cannot overwrite transid or
                    ' oldamount halfway through an entry.
                    lvResults1.Enabled = False
                    lblSaveResults.Text = ""
                Case "&Edit"

                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults1.Enabled = False

                Case "&Update"
                    updateInfo()
                    lvResults1.Enabled = True

                Case "&Save"
                    ' Cleared so that the Activated handler does not copy a B/L left from an
                    ' earlier shipment pick into the new entry.
                    NewBillofLading = ""
                    saveInfo()
                    lvResults1.Enabled = True
                    btnDelete.Enabled = False

            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnSelectBLTransport.Click
        ' When this form is activated again, its Activated handler copies NewBillofLading into the
        ' B/L box if the transport panel is showing.
        UICurrentShipment.ShowDialog()
    End Sub

    ''' <summary>
    ''' Every text change looks up the house B/L. On a match, the consignee goes into the client
    ''' combo as "name [ number ]"; with no match or on any error, the combo is left as it was.
    ''' </summary>
    Private Sub txtBLNo_TextChanged(sender As Object, e As EventArgs) Handles txtBLNo.TextChanged
        Try
            Dim house As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)
            house = house.selectHouseByHseLading(txtBLNo.Text)
            If house Is Nothing Then
                Exit Sub
            End If
            cboTransClient.Text = house.consignee.name & " [ " & house.consignee.clientnumber & " ]"
        Catch myerror As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One-shot use: the handler stops the timer after clearing, so each Start gives exactly one
    ''' clear.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Exit closes the form. Any other caption, meaning Cancel, drops the entry and returns to Add
    ''' mode.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            Select Case btnExit.Text
                Case "E&xit"
                    Me.Close()
                Case Else
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvResults1.Enabled = True
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim x As MsgBoxResult
        ' Deletion runs only after a Yes, and errors from deleteInfo, such as an empty combo, are
        ' shown instead of being swallowed.
        x = MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation")
        If x = MsgBoxResult.Yes Then
            Try

                deleteInfo()
                worker.Start()
            Catch ex As Exception
                MsgBox(ex.Message, vbOK + vbInformation, "Deleting Expenses")

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Goes straight to Update and skips the Edit step, so the expense combo keeps its enabled
    ''' state and the charge can still be changed.
    ''' </summary>
    Private Sub lvResults1_DoubleClick(sender As Object, e As EventArgs) Handles lvResults1.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            cboExpDescription.Focus()
            btnExit.Text = "&Cancel"
            lvResults1.Enabled = False
        Catch myerror As Exception

        End Try
    End Sub

    Private Sub UICompanyExpenses_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If pnlCarNumbers.Visible = True And NewBillofLading.Length > 0 Then
            txtBLNo.Text = NewBillofLading
        End If
    End Sub

    Private Sub loadcurrencies()

        cb.loadfreightcurrencies(cboCurrency)

    End Sub

    ''' <summary>
    ''' The currency is fetched before anything else loads because CurrencyId filters the list,
    ''' charges and transfer accounts. The empty catch means a failure stops the remaining loads
    ''' without a message.
    ''' </summary>
    Private Sub Addotherexpenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If ChartOfAccounts = True Then
                btnAddExpenses.Visible = True
            Else
                btnAddExpenses.Visible = False
            End If

            loadcurrencies()
            Dim fcurrency As New currency(0, "")
            Dim ucust As New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", #12:00:00 AM#, 0)
            fcurrency = fcurrency.selectcurrency
            CurrencyId = fcurrency.currencyid
            cboCurrency.Text = fcurrency.currencyname
            fill_Listview()
            loadbanks()
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            cb.loademployees(cboRecipient)
            loadTransferFrom()
            cb.loadclients(cboTransClient)
            cb.loadDriverEmployees(cboDriver)
            cb.loadCarNumbers(CboCarNumber)
            cb.loadDestinationSale(cboOrigin)
            cb.loadDestinationSale(cboDestination)
        Catch myerror As Exception

        End Try
    End Sub

    Private Sub loadbanks()
        Dim sti As New loadsticombos
        sti.loadbanks(cboCashBank)
    End Sub

    Private Sub loadTransferFrom()
        Dim sti As New loadsticombos
        sti.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub

    ''' <summary>
    ''' Sets or clears the error icon for each of the three fields; an empty message string removes
    ''' the icon.
    ''' </summary>
    Private Sub myerrors()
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

        If cboRecipient.Text = "" Then
            ErrorProvider1.SetError(cboRecipient, "Please select recipient")
        Else
            ErrorProvider1.SetError(cboRecipient, "")
        End If
    End Sub

    Private Sub lvResults1_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults1.KeyUp
        ' KeyUp fires after the arrow key has moved the selection, so the click handler reads the
        ' newly selected row. The Delete key goes through the same confirmation as the button.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvResults1_Click(sender, e)
        If e.KeyCode = Keys.Delete Then btnDelete.PerformClick()
    End Sub

    ''' <summary>
    ''' After the charge dialog closes, charges are reloaded so that a new charge can be picked at
    ''' once.
    ''' </summary>
    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click
        Dim addch As New UIAddcharges
        addch.ShowDialog()

        Dim sti As New loadsticombos
        sti.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub

    ''' <summary>
    ''' Runs on the index change, once a pick. It sets the debit side of the entry from
    ''' the charge's account and decides whether the transport fields are shown.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpDescription.SelectedIndexChanged
        ' For a container deposit, only the deposit dialog opens. The debit fields and the
        ' transport panel keep the values from the previous pick. The transport check needs the
        ' account name to match one of the two spellings exactly.
        Try
            myomid = 0
            customerAcc = CType(cboExpDescription.SelectedItem, charge).Account.accountName

            expenseid = CType(cboExpDescription.SelectedItem, charge).chargeid

            If txtAmount.Enabled = False Then txtAmount.Enabled = True
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                UICompanyDeposit.ShowDialog()
            Else
                DrAccountID = Nothing
                DrAccountItemID = Nothing
                DraccType = ""
                DraccType = CType(cboExpDescription.SelectedItem, charge).Account.accountType
                DrAccountID = CType(cboExpDescription.SelectedItem, charge).Account.accountId
                DrAccountItemID = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemId
                DraccountItemName = CType(cboExpDescription.SelectedItem, charge).accountItem.AccountItemName
                DrAccountName = CType(cboExpDescription.SelectedItem, charge).Account.accountName
                Dim sti As New loadsticombos
                If DrAccountName = "Transport Expense" Or DrAccountName = "Transport Expenses" Then
                    pnlCarNumbers.Visible = True

                Else
                    pnlCarNumbers.Visible = False

                End If
            End If
        Catch myerror As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same flow as btnAddExpenses: open the charge dialog, then reload charges for the current
    ''' currency.
    ''' </summary>
    Private Sub btnOfficeExpenses_Click(sender As Object, e As EventArgs) Handles btnOfficeExpenses.Click
        Dim addch As New UIAddcharges
        addch.ShowDialog()

        Dim sti As New loadsticombos
        sti.loadExpenseCharges(cboExpDescription, CurrencyId)
    End Sub

    Private Sub dtpDate_CloseUp(sender As Object, e As EventArgs) Handles dtpDate.CloseUp
        fill_Listview()
    End Sub

    Private Sub PayVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PayVoucherToolStripMenuItem.Click
        btnPayVoucher.PerformClick()
    End Sub

    Private Sub txtAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyUp
        ' Enter presses Add in whatever mode the caption shows, so in Save or Update mode it
        ' commits the entry.
        If e.KeyCode = Keys.Enter Then
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs)
        Dim n As New NewEntry
        n.ShowDialog()
    End Sub

    Private Sub cboRecipient_Click(sender As Object, e As EventArgs) Handles cboRecipient.Click
        Dim sti As New loadsticombos
        sti.loademployees(cboRecipient)
    End Sub

    ''' <summary>
    ''' Shows the cash account balance for the current currency in the cash-in-hand panel.
    ''' </summary>
    Private Sub cashBalance()
        Dim a As New accountItem(0, "", "", 0, Nothing, "")
        a = a.selectcashbalance(CurrencyId)
        lblCashInHand.Text = a.AccountItemBalance
    End Sub

    ''' <summary>
    ''' Sets the credit side and picks the source panel. Tests run in order: checking or bank names,
    ''' then an exact "Savings Account", then an exact "Cash". For example, item "Savings Account"
    ''' under an account named "Bank Accounts" takes the first branch, because the account name
    ''' contains BANK. A debit type containing "bank" also forces that branch, so the result depends
    ''' on which expense was picked first.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            CrAccountID = Nothing
            CrAccountItemID = Nothing
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            AccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim sti As New loadsticombos
            If AccountItemName.ToUpper.Contains("CHECKING") Or AccountName.ToUpper.Contains("BANK") Or DraccType.ToLower.Contains("bank") Or AccountItemName.ToLower.Contains("bank") Then
                sti.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                ' If the reloaded bank list is empty, this cast throws and the catch skips the
                ' rest, including enabling Add.
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                sti.loadSavingsbanks(cboCashBank, CurrencyId)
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
            btnAdd.Enabled = True

            ' Prefers the item name, so the credit name is the most specific label available.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If
        Catch myerror As Exception

        End Try
    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecipient.SelectedIndexChanged
        Try
            recpnt = New employee(CType(cboRecipient.SelectedItem, employee).employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, Nothing, Nothing, #12:00:00 AM#, Nothing, Nothing, "", "ON DUTY", Nothing, #12:00:00 AM#, "", #12:00:00 AM#, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        Catch myerror As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps the last client picked, including one filled in by the B/L lookup, until another pick
    ''' replaces it.
    ''' </summary>
    Private Sub cboTransClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try
            transCustID = CType(cboTransClient.SelectedItem, client).clientid

        Catch myerror As Exception

        End Try
    End Sub

    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try
            origID = CType(cboOrigin.SelectedItem, destination).destinationID

        Catch myerror As Exception

        End Try
    End Sub

    Private Sub cboDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            destID = CType(cboDestination.SelectedItem, destination).destinationID

        Catch myerror As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A new currency reloads transfer accounts, charges and the list. The debit and credit fields
    ''' keep their old values until new picks replace them.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            loadTransferFrom()
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
            fill_Listview()
        Catch myerror As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Both origin and destination are reloaded after the dialog closes, so new destinations appear
    ''' in each.
    ''' </summary>
    Private Sub btnDestination_Click(sender As Object, e As EventArgs) Handles btnDestination.Click
        UIDestination.ShowDialog()
        Dim cb As New loadsticombos
        cb.loadDestinationSale(cboOrigin)
        cb.loadDestinationSale(cboDestination)
    End Sub

    ''' <summary>
    ''' Reloads both employee combos because the dialog may have added recipients or drivers.
    ''' </summary>
    Private Sub btnEmployee_Click(sender As Object, e As EventArgs) Handles btnEmployee.Click
        UIEmployee.ShowDialog()
        Dim sti As New loadsticombos
        sti.loademployees(cboRecipient)
        sti.loadDriverEmployees(cboDriver)
    End Sub
End Class
