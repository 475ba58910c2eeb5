' Records, edits and deletes company expenses paid from a cash or bank source in one currency, and
' lists the expenses for the date picked. Load sets the currency first, then fills the list and
' the combos. Picking an expense charge sets the debit-side account fields and shows or hides the
' yard panel. Picking the source account sets the credit-side fields and shows either the
' bank/cheque panel or the cash balance. The caption of btnAdd acts as the form's state (Add,
' Save, Edit, Update): saveInfo, updateInfo or deleteInfo does the work, then cleaner reloads the
' inputs and the list, and the worker timer clears the status labels.
Imports Stimulsoft.Controls
Imports System.Data.SqlClient
Imports System.Math
Public Class UITransportCompanyExpenses

    ''' <summary>
    ''' The user built from myuserid is set as expenseuser on every add, edit and delete.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid)
    Dim totalexpenses As Decimal = 0.0
    Dim customerAcc As String = ""
    Dim cn As String = ""
    ''' <summary>
    ''' Set to the companyexpensesid of the row clicked in lvResults; updateInfo and deleteInfo act
    ''' on that row.
    ''' </summary>
    Dim transid As Integer = 0
    ''' <summary>
    ''' Amount of the clicked row as it was listed; updateInfo passes it to editexpense along with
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
    Private vendorid As Integer
    Private vendortype As Char
    ''' <summary>
    ''' Debit-side fields, filled from the selected charge's account and account item when
    ''' cboExpDescription changes, and passed to addexpenseTransport.
    ''' </summary>
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim DraccType As String = ""
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    ''' <summary>
    ''' Credit-side fields, filled from the account item picked in cboCashTransfer.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    ''' <summary>
    ''' Names of the source account; an item name of "Cash" makes saveInfo check the cash balance,
    ''' and AccountName is saved as the paymode.
    ''' </summary>
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    ''' <summary>
    ''' Bank id passed to addexpenseTransport; 0 means no bank is charged.
    ''' </summary>
    Dim checkBankID As Short = 0
    Dim recpnt As LansaVex.employee
    ''' <summary>
    ''' transtype of the clicked row, sent with both update and delete.
    ''' </summary>
    Dim transNo As Integer = 0
    Dim contNumber As String = ""
    Dim receiver As String = ""
    ''' <summary>
    ''' Set when txtBLYard finds a log; the log also fixes the customer and the containers offered.
    ''' </summary>
    Dim logID As Integer = 0
    Dim clientID As Integer
    Dim bankid As Short
    Dim chequeNo As String
    ''' <summary>
    ''' Filters the list, the source accounts and the cash balance; first taken from selectcurrency
    ''' on Load, then from cboCurrency.
    ''' </summary>
    Dim CurrencyId As Integer

    ' ----------------------------------------------------------------------------------
    'This function function Save information on the form into the table.
    ' ----------------------------------------------------------------------------------
    Private Sub saveInfo()
        Dim message As String = ""
        Dim message_code As Integer = 0

        Try
            ' myerrors only puts error icons on empty fields; the checks below are what stop the
            ' save.
            myerrors()

            ' Amount, expense and source must not be empty; the recipient is not checked here, but
            ' if none is selected, reading its employeeid below throws and the Catch ends the save
            ' without any message.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboCashTransfer.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If

            ' A yard or operational expense needs a job reference so that logID and clientID come
            ' from a log.
            If pnlYard.Visible = True And txtBLYard.Text = "" Then
                lblSaveResults.Text = "Please enter job Reference No."
                Exit Sub
            End If
            ' Cash is limited to the balance that cashBalance shows; for example, an amount of 500
            ' against 300 in hand is refused. Text that is not a number makes CDec throw, and the
            ' Catch ends the save silently.
            If AccountItemName = "Cash" Then
                If CDec(txtAmount.Text) > CDec(lblCashInHand.Text) Then
                    MsgBox("Not enough cash", MsgBoxStyle.Information, "Cash Amount")
                    Exit Sub
                End If
            End If
            Dim myCompExpenses As New LansaVex.companyexpenses()
            Dim myOtherExpensesCharge As New LansaVex.charge(CType(cboExpDescription.SelectedItem, LansaVex.charge).chargeid)
            Dim expenseEmployee As New LansaVex.employee(CType(cboRecipient.SelectedItem, LansaVex.employee).employeeid)
            ' Only the cheque number and amount are filled; the other cheque fields stay empty or
            ' zero.
            Dim mycheque As New LansaVex.chequenumber(0, txtChequeNo.Text, "", Nothing, 0, CDec(txtAmount.Text),
                                                 Nothing, Nothing, "", Nothing, 0)

            ' The bank picked is the one charged; a cash source (no bank box shown) charges no bank.
            If pnlCheque.Visible Then bnkid = CType(cboCashBank.SelectedItem, LansaVex.bank).bankid Else bnkid = 0
            checkBankID = bnkid
            Dim abnk As New LansaVex.bank(bnkid)
            myCompExpenses.account = "cr"
            myCompExpenses.myexpensedescription = myOtherExpensesCharge
            myCompExpenses.recipient = expenseEmployee
            myCompExpenses.expenseamount = CDec(txtAmount.Text)
            myCompExpenses.expensedate = dtpDate.Value.Date
            myCompExpenses.expenseuser = auser
            myCompExpenses.cheque = mycheque
            myCompExpenses.abank = abnk
            ' The source account name is stored as paymode, which the list later shows in column
            ' 8.
            myCompExpenses.paymode = AccountName
            myCompExpenses.Currency = New LansaVex.freightcurrency(CurrencyId)
            ' Only yard and operational expenses carry a customer; the container is read from the
            ' combo's text, so typed text counts as well as a picked item.
            If pnlYard.Visible Then
                Dim customer As New LansaVex.client(Me.clientID)
                Dim log As New LansaVex.LogBook(Me.logID)
                myCompExpenses.customer = customer
                contNumber = cboContainer.Text
            End If
            ' The debit side comes from the charge, the credit side from the source, plus bank,
            ' container and log; the Boolean result only chooses the status text.
            If myCompExpenses.addexpenseTransport(DrAccountID, DrAccountItemID, DraccType, DrAccountName, CrAccountID, CrAccountItemID, CrAccountName, CraccType, checkBankID, contNumber, Me.logID) Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' The timer clears the status text on its first tick; cleaner empties the inputs and
            ' reloads the list so the new row shows.
            worker.Start()
            cleaner()

            ' Returns the form to its Add state.
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        Catch ex As Exception

        End Try
    End Sub

    ' ----------------------------------------------------------------------------------
    'This function function Update information on the form into the table.
    ' ----------------------------------------------------------------------------------
    Private Sub updateInfo()
        Dim message As String = ""
        Dim message_code As Integer = 0
        Dim blnreturn As Boolean
        Try
            myerrors()
            ' Only the amount is checked here; the charge, recipient and bank are all cast from
            ' their combos.
            If txtAmount.Text = "" Then
                MessageBox.Show("Please enter amount", "Value Required")
                Exit Sub
            End If

            Dim myCompExpenses As New LansaVex.companyexpenses()
            Dim myOtherExpensesCharge As New LansaVex.charge(CType(cboExpDescription.SelectedItem, LansaVex.charge).chargeid)
            Dim expenseEmployee As New LansaVex.employee(CType(cboRecipient.SelectedItem, LansaVex.employee).employeeid)
            ' Unlike saveInfo, the bank is always taken from cboCashBank, whatever the source
            ' panel shows.
            Dim abnk As New LansaVex.bank(CType(cboCashBank.SelectedItem, LansaVex.bank).bankid)
            myCompExpenses.abank = abnk
            myCompExpenses.myexpensedescription = myOtherExpensesCharge
            myCompExpenses.recipient = expenseEmployee
            myCompExpenses.expenseamount = CDec(txtAmount.Text)
            myCompExpenses.expensedate = dtpDate.Value.Date
            myCompExpenses.expenseuser = auser
            ' The row to change, its listed amount and its transtype all come from
            ' lvResults_Click.
            myCompExpenses.companyexpensesid = transid
            myCompExpenses.oldamount = oldamount
            myCompExpenses.transtype = transNo
            blnreturn = myCompExpenses.editexpense()
            If blnreturn Then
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
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fill_Listview()
        Dim transfound As Integer = 0

        ' Both the start and end dates are dtpDate, so the list covers exactly one day in the
        ' current currency.
        Dim mycomexpense As New LansaVex.companyexpenses(0)
        totalexpenses = 0.0
        lvResults.Items.Clear()
        Dim mycompexpenselist As ArrayList = mycomexpense.selectexpenseList(dtpDate.Value.Date, dtpDate.Value.Date, CurrencyId)

        For Each mycompexpense As LansaVex.companyexpenses In mycompexpenselist
            ' The column order is fixed because lvResults_Click reads cells by index: 1 amount, 2
            ' recipient, 5 id, 6 account name, 7 transtype, 8 paymode.
            Dim Item As New ListViewItem(mycompexpense.myexpensedescription.chargename & "  |  " & mycompexpense.myexpensedescription.type)
            Item.SubItems.Add(CStr(mycompexpense.expenseamount))
            Item.SubItems.Add(mycompexpense.recipient.Name)
            Item.SubItems.Add(mycompexpense.expenseuser.name)
            Item.SubItems.Add(CStr(mycompexpense.expenseuser.userid))
            Item.SubItems.Add(CStr(mycompexpense.companyexpensesid))
            Item.SubItems.Add(mycompexpense.myexpensedescription.Account.accountName)
            Item.SubItems.Add(CStr(mycompexpense.transtype))
            Item.SubItems.Add(mycompexpense.paymode)
            Item.Tag = mycompexpense
            lvResults.Items.Add(Item)
            transfound += 1
            ' Sum of the listed amounts; for example, rows of 100 and 250.50 show 350.50.
            totalexpenses += mycompexpense.expenseamount
        Next
        lblTotalExpenses.Text = CStr(totalexpenses)
        ' Chooses "Record" for exactly one row and "Records" for any other count, zero included.
        If transfound = 1 Then
            lblResults.Text = CStr(1) & " Record Found"
        Else
            lblResults.Text = CStr(transfound) & " Records Found"
        End If
        ' Starts the timer so the count message clears after its tick.
        worker.Start()
        ' The pay voucher button stays off until a row is clicked.
        btnPayVoucher.Enabled = False
    End Sub
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        btnPayVoucher.Enabled = True
        Try
            txtAmount.Visible = True
            ' When nothing is selected, Item(0) throws and the Catch leaves the inputs as they
            ' were.
            With lvResults.SelectedItems.Item(0)
                cboExpDescription.Text = .Text
                ' Kept for updateInfo, which sends the old amount along with the new one.
                oldamount = CDec(.SubItems.Item(1).Text)
                txtAmount.Text = .SubItems.Item(1).Text
                cboRecipient.Text = .SubItems.Item(2).Text
                customerAcc = .SubItems.Item(6).Text
                lblChargeAccount.Text = .SubItems.Item(6).Text
                transid = CInt(.SubItems.Item(5).Text)
                transNo = CInt(.SubItems.Item(7).Text)
                lblOldPaymode.Text = .SubItems.Item(8).Text
            End With
            btnDelete.Enabled = True
            ' Moves the form into its Edit state; btnAdd must be pressed again to reach Update.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try

    End Sub
    Private Sub deleteInfo()

        ' Both combos need a selection or these casts throw into btnDelete_Click's Catch; the
        ' delete itself uses only transid, transNo and the user.
        Dim custexpenseEmployee As New LansaVex.employee(CType(cboRecipient.SelectedItem, LansaVex.employee).employeeid)
        Dim custdelete_charge As New LansaVex.charge(CType(cboExpDescription.SelectedItem, LansaVex.charge).chargeid)
        Dim mycomexpense As New LansaVex.companyexpenses(0)

        mycomexpense.companyexpensesid = transid
        mycomexpense.transtype = transNo
        mycomexpense.expenseuser = auser

        ' A count of 0 means no row was removed.
        Dim rowCount As Integer = mycomexpense.deletecompanyexpenses()
        If rowCount = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        ' Turns the list back on after Edit or Update had turned it off.
        lvResults.Enabled = True
        cleaner()
        fill_Listview()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub cleaner()
        ' Reloads the charges and employees so newly added ones appear, clears the amount and
        ' cheque, and refreshes the list.
        Dim loadStuff As New loadsticombos

        loadStuff.loadExpenseCharges(cboExpDescription, 1)
        loadStuff.loademployees(cboRecipient)
        txtAmount.Text = ""
        txtChequeNo.Text = ""
        fill_Listview()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' The caption is the state and must match these strings exactly, including the &
            ' mnemonic: Add leads to Save, Edit leads to Update, and Save and Update do the work.
            Select Case btnAdd.Text
                Case "&Add"
                    cboExpDescription.Enabled = True
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    lblSaveResults.Text = ""
                Case "&Edit"
                    ' The charge is locked while editing, so an edit keeps the expense type of the
                    ' row.
                    cboExpDescription.Enabled = False
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Update"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False

                Case "&Update"
                    updateInfo()
                    lvResults.Enabled = True

                Case "&Save"
                    ' Cleared before the save so that Activated does not later put an old
                    ' reference into txtBLYard.
                    NewBillofLading = ""
                    saveInfo()
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The timer runs once: it clears both status labels and then stops itself.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            ' Only the Exit caption closes the form; any other caption (Cancel) drops the entry
            ' and goes back to Add.
            Select Case btnExit.Text
                Case "E&xit"
                    Me.Close()
                Case Else
                    cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"
                    btnExit.Text = "E&xit"
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Deletes only after a Yes; the timer then clears the status text.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            Try
                deleteInfo()
                worker.Start()
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Goes straight to Update without the Edit step, and unlike Edit it leaves the charge combo
    ''' enabled.
    ''' </summary>
    Private Sub lvResults_DoubleClick(sender As Object, e As EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            cboExpDescription.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UITransportCompanyExpenses_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' NewBillofLading is held outside this form and is copied into txtBLYard only while the
        ' yard panel shows, which fires the TextChanged lookup; it is then cleared so it is used
        ' once.
        If NewBillofLading <> "" Then
            If pnlYard.Visible Then
                txtBLYard.Text = NewBillofLading
            Else
                txtBLYard.Text = ""
            End If
            NewBillofLading = ""
        End If

    End Sub
    Private Sub Addotherexpenses_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The currency must be set before fill_Listview and loadTransferFrom, because both
            ' filter by CurrencyId.
            Dim currency As New LansaVex.currency(0, "")
            Dim customerNopayGet As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New LansaVex.User(myuserid))
            currency = currency.selectcurrency()
            CurrencyId = currency.currencyid
            fill_Listview()

            Dim loadStuff As New loadsticombos()
            loadbanks()
            loadStuff.loadExpenseCharges(cboExpDescription, 1)
            loadStuff.loademployees(cboRecipient)
            loadTransferFrom()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub checkContainer()
        Dim mycomexp As New LansaVex.companyexpenses()
        ' receiver ends up as the recipient of the last payment returned for this log and
        ' container; an empty list leaves it unchanged.
        Dim mycompexplst As ArrayList = mycomexp.checkDoubleContainerPayment(logID, contNumber)
        For Each mycomexp In mycompexplst
            receiver = mycomexp.recipient.Name
        Next
    End Sub
    Private Sub loadbanks()
        Dim loadStuff As New loadsticombos
        loadStuff.loadbanks(cboCashBank)

    End Sub
    Private Sub loadTransferFrom()
        Dim loadStuff As New loadsticombos
        loadStuff.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    ''' <summary>
    ''' Passing an empty string to SetError removes the icon, so fixed fields lose their marks on
    ''' the next check.
    ''' </summary>
    Private Sub myerrors()
        'Checks and reports any errors.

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

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' The arrow keys move the selection, so the click handler runs again to load the newly
        ' selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
        ' The Delete key goes through the same confirmation as the button.
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()

        End If

    End Sub
    ''' <summary>
    ''' After the dialog closes, the charges are reloaded so one added there can be picked.
    ''' </summary>
    Private Sub btnAddExpenses_Click(sender As Object, e As EventArgs) Handles btnAddExpenses.Click
        Dim addSearchCharge As New UIAddcharges
        addSearchCharge.ShowDialog()
        Dim loadStuffs As New loadsticombos
        loadStuffs.loadExpenseCharges(cboExpDescription, 1)

    End Sub
    ''' <summary>
    ''' Every new selection resets myomid and picks up the charge's account name and id.
    ''' </summary>
    Private Sub cboExpDescription_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExpDescription.SelectedIndexChanged
        Try
            myomid = 0
            customerAcc = CType(cboExpDescription.SelectedItem, LansaVex.charge).Account.accountName
            expenseid = CType(cboExpDescription.SelectedItem, LansaVex.charge).chargeid
            If txtAmount.Enabled = False Then
                txtAmount.Enabled = True
            End If
            ' A container deposit is handled in its own dialog, and the sub exits before the debit
            ' fields below are set.
            If cboExpDescription.Text.ToLower.Contains("container deposit") Then
                UICompanyDeposit.ShowDialog()
                Exit Sub
            End If

            ' The account name must equal one of these four strings exactly to show the yard
            ' panel.
            If customerAcc = "Yard Expenses" Or customerAcc = "Yard Expense" Or customerAcc = "Operational Expenses" Or customerAcc = "Operational Expense" Then
                pnlYard.Visible = True
            Else
                pnlYard.Visible = False
            End If

            ' Each debit field is reset before being read from the charge; CShort throws for ids
            ' above 32767.
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = ""
            DraccType = CType(cboExpDescription.SelectedItem, LansaVex.charge).Account.accountType
            DrAccountID = CShort(CType(cboExpDescription.SelectedItem, LansaVex.charge).Account.accountId)
            DrAccountItemID = CShort(CType(cboExpDescription.SelectedItem, LansaVex.charge).accountItem.AccountItemId)
            DraccountItemName = CType(cboExpDescription.SelectedItem, LansaVex.charge).accountItem.AccountItemName
            DrAccountName = CType(cboExpDescription.SelectedItem, LansaVex.charge).Account.accountName

            Dim myloadsticmbo As New loadsticombos()
            ' The item name wins when there is one; for example, an item "Fuel" under an expense
            ' account is saved under "Fuel".
            If DraccountItemName.Length > 0 Then
                DrAccountName = DraccountItemName
            Else
                DrAccountName = DrAccountName
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as btnAddExpenses: opens the charge dialog, then reloads the charges.
    ''' </summary>
    Private Sub btnOfficeExpenses_Click(sender As Object, e As EventArgs) Handles btnOfficeExpenses.Click
        Dim addSearchCharge As New UIAddcharges
        addSearchCharge.ShowDialog()
        Dim loadStuffs As New loadsticombos
        loadStuffs.loadExpenseCharges(cboExpDescription, 1)

    End Sub
    ''' <summary>
    ''' Picking a date lists only that day's expenses.
    ''' </summary>
    Private Sub dtpDate_CloseUp(sender As Object, e As EventArgs) Handles dtpDate.CloseUp
        fill_Listview()
    End Sub
    Private Sub PayVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PayVoucherToolStripMenuItem.Click
        btnPayVoucher.PerformClick()
    End Sub

    Private Sub txtAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyUp
        ' Enter acts like btnAdd in whatever state its caption shows.
        If e.KeyCode = Keys.Enter Then

            btnAdd.PerformClick()
            btnAdd.Focus()
        End If

    End Sub
    Private Sub btnNew_Click(sender As Object, e As EventArgs)
        Dim newentry As New NewEntry()
        newentry.ShowDialog()
    End Sub
    ''' <summary>
    ''' The employee list is reloaded on every click, so new employees appear without reopening the
    ''' form.
    ''' </summary>
    Private Sub cboRecipient_Click(sender As Object, e As EventArgs) Handles cboRecipient.Click
        Dim loadbox As New loadsticombos
        loadbox.loademployees(cboRecipient)
    End Sub
    ''' <summary>
    ''' Fills lblCashInHand, the limit saveInfo checks a cash payment against.
    ''' </summary>
    Private Sub cashBalance()
        Dim accounts As New LansaVex.accountItem()
        accounts = accounts.selectcashbalance(CurrencyId)
        lblCashInHand.Text = CStr(accounts.AccountItemBalance)

    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountType
            CrAccountID = CShort(CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountId)
            CrAccountItemID = CShort(CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemId)
            AccountItemName = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountName

            Dim myloadsticmbo As New loadsticombos()
            ' Bank-type sources load their bank list and take the first loaded bank as
            ' checkBankID until saveInfo reads the bank picked. A cash source shows the balance
            ' that saveInfo checks the amount against.
            If AccountItemName.ToUpper = "Checking Account".ToUpper Or CraccType.Contains("Bank") Then
                myloadsticmbo.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                checkBankID = CShort(CType(cboCashBank.SelectedItem, LansaVex.bank).bankid)
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                myloadsticmbo.loadSavingsbanks(cboCashBank, CurrencyId)
                checkBankID = CShort(CType(cboCashBank.SelectedItem, LansaVex.bank).bankid)
                cboCashBank.Enabled = True
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToLower() = "Cash".ToLower Then
                cashBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else
                ' Any other source clears the bank list and charges no bank; the panels stay as
                ' the last branch left them.
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
                checkBankID = 0
            End If
            ' Add becomes usable only once a source has been read without an exception.
            btnAdd.Enabled = True

            ' The credit name also prefers the item name, falling back to the account name when
            ' the item has none.
            If AccountItemName.Length > 0 Then
                CrAccountName = AccountItemName
            Else
                CrAccountName = AccountName
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboRecipient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecipient.SelectedIndexChanged
        Try
            ' Keeps the chosen employee; the saves still build their own employee from the combo.
            recpnt = New LansaVex.employee(CType(cboRecipient.SelectedItem, LansaVex.employee).employeeid)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtBLYard_TextChanged(sender As Object, e As EventArgs) Handles txtBLYard.TextChanged
        Try
            ' Each keystroke looks up a log; when none matches, the client panel is hidden and
            ' logID and clientID keep their earlier values.
            If txtBLYard.Text.Length > 0 Then

                Dim yardlogs As New LansaVex.LogBook()
                yardlogs = yardlogs.SelectLogs(txtBLYard.Text)
                If yardlogs Is Nothing Then
                    txtBLYard.Focus()
                    pnlYardClient.Visible = False
                Else
                    lblYardClient.Text = yardlogs.Customer.name & " [" & yardlogs.Customer.clientnumber & " ]"
                    clientID = yardlogs.Customer.clientid
                    logID = yardlogs.LogID
                    pnlYardClient.Visible = True
                End If
                ' The containers are reloaded for whatever logID now holds.
                loadMasterContainers()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadMasterContainers()
        Dim loadstuff As New loadsticombos
        loadstuff.loadLogContainers(cboContainer, logID)
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' A new currency reloads the source accounts and the list, since both depend on it.
        CurrencyId = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
        loadTransferFrom()
        fill_Listview()
    End Sub

    Private Sub cboContainer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboContainer.SelectedIndexChanged
        ' saveInfo later replaces this with cboContainer.Text whenever the yard panel shows.
        contNumber = CType(cboContainer.SelectedItem, LansaVex.shipmentcontainer).containerNumber
    End Sub

    Private Sub btnSelectBLYard_Click(sender As Object, e As EventArgs) Handles btnSelectBLYard.Click
        ' The chosen reference reaches txtBLYard only through NewBillofLading in the Activated
        ' handler.
        UICurrentShipmentTransport.ShowDialog()
    End Sub
End Class
