' Windows form that records, lists and cancels employee salary advances, keeping the current
' selection in form-level fields rather than in the controls. Load fetches the default currency,
' fills the paymode combo with current-asset accounts for that currency, and lists either one
' advance or all of them. Picking an employee or a list row fills the fields, and the caption of
' btnAdd acts as the mode state that routes a click to saveInfo. The cancel link reloads the
' paymode combo with income and asset accounts and sets flagSalaryAdvanceCancel, so the next
' paymode choice fills the Dr fields that deleteInfo sends instead of the Cr fields that saveInfo
' sends. Each save, update or delete starts the worker timer, whose tick clears the result label.
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports LansaVex


Public Class UISalaryAdvance

    ''' <summary>
    ''' User passed as the recorder on save and update; it is built from myuserid with a fixed set
    ''' of flags, and deleteInfo builds an identical one of its own.
    ''' </summary>
    Dim auser As User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, _
    False, False, False, False, False, False, False, False, False, False, _
    False, False, False, False, False, False, False, True, True, False, True, True, _
    False, False, False, False, False, False, False, False, False, False, False, False)

    'Variables
    Dim SalaryAdvanceid As Integer = 0
    ''' <summary>
    ''' Bank behind the chosen paymode; cboCashTransfer's handler and cboCashBank's handler set it,
    ''' and Debtors sets it to 0.
    ''' </summary>
    Dim bankid As Integer = 0
    ''' <summary>
    ''' Employee of the current advance, set from the employee combo or from a list row; deleteInfo
    ''' and EmployeeSalaryAdvance read it.
    ''' </summary>
    Dim empid As Integer = 0
    ''' <summary>
    ''' Ledger transaction of the selected advance, taken from the list row and passed to
    ''' deletepayrollSalaryAdvance.
    ''' </summary>
    Dim transid As Integer = 0
    Dim mybankid As Short = 0
    Dim chequeNo As String
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    ''' <summary>
    ''' Credit-side account and item, filled by cboCashTransfer's handler only while
    ''' flagSalaryAdvanceCancel is False; saveInfo and updateInfo send them.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim DrAccountName As String = ""
    Dim DraccountItemName As String = ""
    ''' <summary>
    ''' Debit-side account and item, filled only while flagSalaryAdvanceCancel is True; deleteInfo
    ''' sends them.
    ''' </summary>
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim bnkAccountItem As Short = 0
    Dim CraccType As String = ""
    Dim DraccType As String = ""
    ''' <summary>
    ''' Every paymode branch except Debtors resets this to 0, and saveInfo refuses a Debtors paymode
    ''' while it is 0.
    ''' </summary>
    Dim invID As Integer = 0
    ''' <summary>
    ''' Selects which side, Cr or Dr, the paymode combo writes; the cancel link sets it True and a
    ''' committed employee choice sets it False.
    ''' </summary>
    Dim flagSalaryAdvanceCancel As Boolean = False
    ''' <summary>
    ''' Set only by the one-argument constructor; a nonzero value makes Load show that single
    ''' advance instead of all of them.
    ''' </summary>
    Dim mySalaryAdvanceID As Integer = 0
    ''' <summary>
    ''' Remaining balance of the selected advance; the cancel link copies it into txtAmount as the
    ''' amount to reverse.
    ''' </summary>
    Dim SalaryAdvanceBal As Decimal = 0
    ''' <summary>
    ''' Default currency read on Load; every combo loader and the cash balance lookup are filtered
    ''' by it, so Load sets it before loading them.
    ''' </summary>
    Dim CurrencyId As Integer


    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the form on one advance: the id is kept until Load, which then lists only that
    ''' advance.
    ''' </summary>
    Sub New(ByVal lonID As Integer)
        InitializeComponent()
        mySalaryAdvanceID = lonID
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    ''' <summary>
    ''' Validates the form, builds a payrollSalaryAdvance from the controls and fields, and asks it
    ''' to add itself posting against the credit-side account chosen in cboCashTransfer.
    ''' </summary>
    Private Sub saveInfo()
        Try
            ' Marks every missing field on the ErrorProvider first, so the user sees which values
            ' are missing even when the checks below stop the save.
            myerrors()

            ' accountItemName is checked rather than the combo text because it is the value
            ' actually saved as the paymode.
            If cboEmployee.Text = "" Or accountItemName = "" Or txtAmount.Text.Trim = "" Or cboCashTransfer.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            End If

            'If the selected account is debtors, then they need to record at least one proforma before receiving Salary Advance on this loan
            If accountItemName.ToUpper = "Debtors".ToUpper And invID = 0 Then
                MsgBox("Please record invoice number")
                Exit Sub
            End If

            ' A Checking Account paymode also needs a cheque number; this exit only refreshes the
            ' error markers and leaves the result label unchanged.
            If accountItemName.ToLower = "Checking Account".ToLower Then
                If txtChequeNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                End If
            End If


            Dim mySalaryAdvance As New payrollSalaryAdvance

            ' Needs a real employee object selected in the combo; a Nothing selection throws and
            ' the Catch reports it in a message box.
            Dim myemp As New employee(DirectCast(cboEmployee.SelectedItem, employee).employeeid)
            With mySalaryAdvance
                .Paymode = accountItemName
                .MyEmployee = myemp
                .SalaryAdvanceAmount = txtAmount.Text.Trim
                .user = auser
                .Notes = txtNotes.Text.ToUpper
                .SalaryAdvanceDate = dtpSalaryAdvanceDate.Value.Date
                .SalaryAdvanceID = SalaryAdvanceid
                .DateToPay = dtpDateToPay.Value.Date
            End With

            ' On success the form returns to Add mode with the panel locked and inputs cleared; on
            ' failure it stays in Save mode so the user can correct and retry.
            If mySalaryAdvance.addpayrollSalaryAdvance(bankid, CrAccountID, CrAccountItemID, CraccType, accountItemName, txtChequeNumber.Text, invID) Then
                lblSaveResults.Text = "Save Successful"
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                pnlMain.Enabled = False
                lvExaminationPending.Enabled = True
                cleaner_add()
            Else
                lblSaveResults.Text = "Save unsuccessful"
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
            End If
            ' Starts the one-shot timer whose tick blanks lblSaveResults, so the result message
            ' shows only briefly.
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list rows by hand from an ArrayList of payrollSalaryAdvance objects and totals
    ''' their balances; any exception, including an element of another type, is swallowed silently.
    ''' </summary>
    Private Sub fillListview(ByRef ar As ArrayList)
        Try
            Dim lvi As ListViewItem
            Dim mon As Decimal = 0

            Dim mypayrollSalaryAdvance As New payrollSalaryAdvance

            lvExaminationPending.Items.Clear()
            For Each mypayrollSalaryAdvance In ar


                lvi = New ListViewItem(mypayrollSalaryAdvance.MyEmployee.Fullname & " (" & mypayrollSalaryAdvance.MyEmployee.Dept.name & ")")

                With lvi.SubItems
                    .Add(mypayrollSalaryAdvance.SalaryAdvanceDate)
                    .Add(mypayrollSalaryAdvance.SalaryAdvanceAmount)
                    .Add(mypayrollSalaryAdvance.TotalPaid)
                    .Add(mypayrollSalaryAdvance.Balance)
                    .Add(mypayrollSalaryAdvance.user.name)
                    .Add(mypayrollSalaryAdvance.Notes)
                    .Add(mypayrollSalaryAdvance.Paymode)
                    .Add(mypayrollSalaryAdvance.MyEmployee.employeeid)
                    .Add(mypayrollSalaryAdvance.SalaryAdvanceID)
                    .Add(mypayrollSalaryAdvance.MyEmployee.Fullname)
                    .Add(mypayrollSalaryAdvance.TransID)
                End With
                lvExaminationPending.Items.Add(lvi)

                ' Running total of outstanding balances, e.g. rows with balances 100 and 250.50
                ' show 350.50 in lblTotalSalaryAdvance.
                mon = mon + mypayrollSalaryAdvance.Balance

            Next
            lblTotalSalaryAdvance.Text = mon

            ' SubItem 0 is the employee text, so the indexes read here follow the Add order above:
            ' 4 Balance, 6 Notes, 7 Paymode, 8 employee id, 9 SalaryAdvanceID, 10 Fullname,
            ' 11 TransID. Keep the two in step when adding or moving a column.
            If lvExaminationPending.Items.Count = 1 Then
                ' With exactly one row, that advance is loaded into the fields and the form is put
                ' in Save mode with cancelling enabled, without the user having to click the row.
                With lvExaminationPending.Items(0)
                    accountItemName = .SubItems.Item(7).Text
                    SalaryAdvanceid = CInt(.SubItems.Item(9).Text)
                    empid = CInt(.SubItems.Item(8).Text)
                    SalaryAdvanceBal = CDec(.SubItems.Item(4).Text)
                    txtNotes.Text = .SubItems.Item(6).Text
                    cboEmployee.Text = .SubItems.Item(10).Text
                    transid = CInt(.SubItems.Item(11).Text)
                End With
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lnkCancelSalaryAdvance.Enabled = True
            Else
                ' With zero or several rows no advance is current, so the id goes back to 0.
                SalaryAdvanceid = 0
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same build as saveInfo but calls editpayrollSalaryAdvance; it does not check Debtors or
    ''' cheque rules and does not send DateToPay.
    ''' </summary>
    Private Sub updateInfo()
        Try
            myerrors()

            If cboEmployee.Text = "" Or txtAmount.Text = "" Or cboCashTransfer.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            End If

            Dim mySalaryAdvance As New payrollSalaryAdvance

            Dim myemp As New employee(DirectCast(cboEmployee.SelectedItem, employee).employeeid)
            With mySalaryAdvance
                .Paymode = accountItemName
                .MyEmployee = myemp
                .SalaryAdvanceID = SalaryAdvanceid
                .SalaryAdvanceAmount = txtAmount.Text.Trim
                .user = auser
                .Notes = txtNotes.Text.Trim.ToUpper
                .SalaryAdvanceDate = dtpSalaryAdvanceDate.Value.Date
            End With

            If mySalaryAdvance.editpayrollSalaryAdvance(bankid, CrAccountID, CrAccountItemID, CraccType, accountItemName, txtChequeNumber.Text) Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update unsuccessful"
            End If

            ' The panel is locked again whether or not the update succeeded.
            worker.Start()
            pnlMain.Enabled = False
            lvExaminationPending.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the selected advance, using the ids kept from the list row and the debit-side
    ''' account chosen after the cancel link.
    ''' </summary>
    Private Sub deleteInfo()

        Dim mySalaryAdvance As New payrollSalaryAdvance

        mySalaryAdvance.SalaryAdvanceID = SalaryAdvanceid
        mySalaryAdvance.TransID = transid

        mySalaryAdvance.MyEmployee = New employee(empid)
        mySalaryAdvance.SalaryAdvanceDate = dtpSalaryAdvanceDate.Value.Date
        mySalaryAdvance.Paymode = accountItemName
        mySalaryAdvance.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, _
       False, False, False, False, False, False, False, False, False, False, _
       False, False, False, False, False, False, False, True, True, False, True, True, _
       False, False, False, False, False, False, False, False, False, False, False, False)
        ' The amount is needed as a number for the reversal; non-numeric text stops here before
        ' anything is sent.
        If Not IsNumeric(txtAmount.Text) Then
            lblSaveResults.Text = "Value is required"
            Exit Sub
        End If
        mySalaryAdvance.SalaryAdvanceAmount = CDec(txtAmount.Text)

        ' Only a return of exactly 1 shows success; any other value leaves the label as it was
        ' while the form below still resets.
        If mySalaryAdvance.deletepayrollSalaryAdvance(bankid, DrAccountID, DrAccountItemID, DraccType, accountItemName, txtChequeNumber.Text) = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvExaminationPending.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' Clears the hand-built rows; the list is not reloaded here.
        lvExaminationPending.Items.Clear()

    End Sub

    ''' <summary>
    ''' Resets after cancel or delete and reloads the employee combo through loademployees, a
    ''' different loader from the LoadPayrollEmployees call used on Load.
    ''' </summary>
    Private Sub cleaner()
        txtAmount.Text = ""
        loademployee()
        pnlCheque.Visible = False
    End Sub
    Private Sub loademployee()
        Dim myloadsticombos As New loadsticombos
        myloadsticombos.loademployees(cboEmployee)
    End Sub

    ''' <summary>
    ''' Clears the entry fields after a save or a list load. Setting SelectedIndex to -1 raises the
    ''' paymode combo's handler when an item was selected; that handler finds no item, throws inside
    ''' its Try and leaves the Cr and Dr fields unchanged.
    ''' </summary>
    Private Sub cleaner_add()
        txtAmount.Text = ""
        accountItemName = ""
        cboCashTransfer.SelectedIndex = -1
        txtChequeNumber.Text = ""
        txtNotes.Text = ""
        worker.Start()
    End Sub
    ''' <summary>
    ''' Sets or clears one error marker per field; the cheque field is marked whenever it is empty,
    ''' whatever the paymode.
    ''' </summary>
    Private Sub myerrors()

        If cboEmployee.Text = "" Then
            ErrorProvider1.SetError(cboEmployee, "Please select an employee")
        Else
            ErrorProvider1.SetError(cboEmployee, "")
        End If

        If accountItemName = "" Then
            ErrorProvider1.SetError(cboCashTransfer, "Please select paymode")
        Else
            ErrorProvider1.SetError(cboCashTransfer, "")
        End If

        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If

        If txtChequeNumber.Text = "" Then
            ErrorProvider1.SetError(txtChequeNumber, "Please enter cheque no.")
        Else
            ErrorProvider1.SetError(txtChequeNumber, "")
        End If
    End Sub

    ''' <summary>
    ''' Credit-side choices: current-asset accounts in the default currency.
    ''' </summary>
    Private Sub loadCashTransferFrom()
        Dim myloadsticombos As New loadsticombos
        myloadsticombos.loadCurrentAssets(cboCashTransfer, CurrencyId)
    End Sub

    ''' <summary>
    ''' Debit-side choices used when cancelling an advance.
    ''' </summary>
    Private Sub loadCashTransferto()
        Dim myloadsticombos As New loadsticombos
        myloadsticombos.loadIncomeAssetAccountTypes(cboCashTransfer)
    End Sub

    ''' <summary>
    ''' Order matters here: the currency is read first because loadCashTransferFrom filters by
    ''' CurrencyId.
    ''' </summary>
    Private Sub UIAddEmployeeSalaryAdvance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim myc As New currency(0, "")
        myc = myc.selectcurrency
        CurrencyId = myc.currencyid
        loadCashTransferFrom()
        ' Date to pay defaults to the last day of the advance date's month, e.g. an advance on the
        ' 10th of a 30-day month gets the 30th.
        dtpDateToPay.Value = New Date(dtpSalaryAdvanceDate.Value.Year, dtpSalaryAdvanceDate.Value.Month, Date.DaysInMonth(dtpSalaryAdvanceDate.Value.Year, dtpSalaryAdvanceDate.Value.Month))

        Try
            lblCurr1.Text = myc.currencyname
            ' Default paymode, although both list loaders below end in cleaner_add, which clears
            ' it again unless they fail first.
            accountItemName = "Cheque"

            loadcombos()

            If mySalaryAdvanceID <> 0 Then
                EmployeeSalaryAdvanceBySalaryAdvanceID()
            Else
                AllEmployeeSalaryAdvance()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the single advance through fillListview rather than SetObjects, so the single-row
    ''' auto-selection applies; cleaner_add then clears the notes and paymode that fillListview set.
    ''' </summary>
    Private Sub EmployeeSalaryAdvanceBySalaryAdvanceID()
        Try

            Dim mypayrollSalaryAdvance As New payrollSalaryAdvance(mySalaryAdvanceID)
            Dim ar As ArrayList = mypayrollSalaryAdvance.selectpayrollSalaryAdvanceBySalaryAdvanceID()
            fillListview(ar)
            lvExaminationPending.Enabled = True
            cleaner_add()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub deductAmount()

        Dim mySalaryAdvance As New employeededuction

        mySalaryAdvance.employee = New employee(empid)

    End Sub

    Private Sub loadcombos()
        Dim myloadsticombos As New loadsticombos
        myloadsticombos.LoadPayrollEmployees(cboEmployee)


    End Sub
    ''' <summary>
    ''' The caption is the mode: each case must match the exact text including the ampersand
    ''' access-key marker that the other handlers assign.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvExaminationPending.Enabled = False
                txtAmount.Text = ""

            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()
                btnExit.Text = "&Cancel"
                lvExaminationPending.Enabled = False


            Case "&Update"

            Case "&Save"
                saveInfo()
        End Select
    End Sub

    ''' <summary>
    ''' Any caption other than E&amp;xit counts as Cancel, which abandons the edit and restores Add
    ''' mode without saving.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvExaminationPending.Enabled = True
                btnDelete.Enabled = False
        End Select

    End Sub


    ''' <summary>
    ''' Deletion, which reverses the advance, runs only after an explicit Yes.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to cancel this SalaryAdvance?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' One-shot: stopping on the first tick means each Start clears the label exactly once.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub


    ''' <summary>
    ''' Reloads every advance; AllEmployeeSalaryAdvance reports its own errors, so this outer Catch
    ''' is reached only if that handling itself throws.
    ''' </summary>
    Private Sub btnSalaryAdvances_Click(sender As Object, e As EventArgs) Handles lnkSalaryAdvances.LinkClicked

        Try


            AllEmployeeSalaryAdvance()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Lists only the advances of empid, replacing the rows through SetObjects, then clears the
    ''' entry fields.
    ''' </summary>
    Private Sub EmployeeSalaryAdvance()
        Try


            Dim mypayrollSalaryAdvance As New payrollSalaryAdvance

            mypayrollSalaryAdvance.MyEmployee = New employee(empid)

            Dim ar As ArrayList = mypayrollSalaryAdvance.selectpayrollSalaryAdvance()

            lvExaminationPending.SetObjects(ar)
            cleaner_add()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the list with every employee's advances and clears the entry fields.
    ''' </summary>
    Private Sub AllEmployeeSalaryAdvance()


        Try


            Dim mypayrollSalaryAdvance As New payrollSalaryAdvance

            Dim ar As ArrayList = mypayrollSalaryAdvance.selectAllpayrollSalaryAdvance()

            lvExaminationPending.SetObjects(ar)
            cleaner_add()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub lnkRecordCash_LinkClicked(sender As Object, e As EventArgs)
        addBankDeposit.ShowDialog()
    End Sub

    Private Sub cboPayMode_SelectedIndexChanged(sender As Object, e As EventArgs)
        If accountItemName.ToLower = "Cheque".ToLower Then
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        Else
            pnlCashInHand.Visible = True
            pnlCheque.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Turns the chosen account item into the ledger fields for the side picked by
    ''' flagSalaryAdvanceCancel and shows the panels that paymode needs; any failure abandons the
    ''' rest silently.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged

        Try


            If flagSalaryAdvanceCancel = False Then
                CrAccountID = 0
                CrAccountItemID = 0
                CraccType = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                CrAccountID = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                accountItemName = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemName
                AccountName = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountName

                Dim myloadsticombos As New loadsticombos
                ' Treated as a bank paymode when the item is named Checking Account or its account
                ' type contains Bank, which is a case-sensitive match.
                If accountItemName.ToLower = "Checking Account".ToLower Or CraccType.Contains("Bank") Then
                    myloadsticombos.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                    ' Assumes the loader leaves a bank selected; a Nothing selection throws and
                    ' skips the rest of the handler, including the fallback at its end.
                    bankid = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                    myloadsticombos.loadSavingsbanks(cboCashBank, CurrencyId)
                    bankid = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Cash".ToLower Then
                    ' Cash shows the current cash-in-hand balance for the default currency.
                    cashBalance()
                    pnlCashInHand.Visible = True
                    pnlCheque.Visible = True
                    pnlBank.Visible = False
                    invID = 0
                ElseIf accountItemName.ToLower = "Debtors".ToLower Then
                    bankid = 0
                    pnlCashInHand.Visible = False
                    pnlCheque.Visible = False
                End If
            Else
                DrAccountID = 0
                DrAccountItemID = 0
                DraccType = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                DrAccountID = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                DrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                accountItemName = DirectCast(cboCashTransfer.SelectedItem, accountItem).AccountItemName
                AccountName = DirectCast(cboCashTransfer.SelectedItem, accountItem).Account.accountName

                Dim myloadsticombos As New loadsticombos

                ' Mirror of the credit branch above, but writing the debit-side fields used by
                ' deleteInfo.
                If accountItemName.ToLower = "Checking Account".ToLower Or DraccType.Contains("Bank") Then
                    myloadsticombos.loadCheckingbanks(cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)
                    bankid = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                    myloadsticombos.loadSavingsbanks(cboCashBank, CurrencyId)
                    bankid = DirectCast(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Cash".ToLower Then
                    cashBalance()
                    pnlCashInHand.Visible = True
                    pnlCheque.Visible = True
                    pnlBank.Visible = False
                    invID = 0
                ElseIf accountItemName.ToLower = "Debtors".ToLower Then
                    bankid = 0
                    pnlCashInHand.Visible = False
                    pnlCheque.Visible = False
                End If
            End If

            ' An item without a name falls back to its account name, so the paymode saved is never
            ' blank when an item is chosen.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reads the cash balance for the default currency into the cash-in-hand label.
    ''' </summary>
    Private Sub cashBalance()
        Dim myAccountItem As New accountItem
        myAccountItem = myAccountItem.selectcashbalance(CurrencyId)
        LblCashInHand.Text = myAccountItem.AccountItemBalance
    End Sub

    Private Sub lnkSalaryAdvancePayment_LinkClicked(sender As Object, e As EventArgs) Handles lnkSalaryAdvancePayment.LinkClicked

    End Sub

    Private Sub UIAddEmployeeSalaryAdvance_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
    End Sub


    Private Sub StiGroupBox1_Click(sender As Object, e As EventArgs) Handles StiGroupBox1.Click

    End Sub

    ''' <summary>
    ''' Switches the form to reversal: the paymode combo now offers debit accounts, the amount
    ''' becomes the remaining balance, and the flag makes the next paymode choice fill the Dr fields
    ''' that deleteInfo uses.
    ''' </summary>
    Private Sub lnkCancelSalaryAdvance_LinkClicked(sender As Object, e As EventArgs) Handles lnkCancelSalaryAdvance.LinkClicked
        'If they want to cancel salary advance, then reverse the account item from Debtors to Cash 
        loadCashTransferto()
        btnAdd.Text = "&Add"
        txtAmount.Text = SalaryAdvanceBal
        btnDelete.Enabled = True
        lblCashTransfer.Text = "Transfer to (Dr):"
        flagSalaryAdvanceCancel = True
    End Sub

    ''' <summary>
    ''' Keeps bankid in step when the user picks a different bank than the one the loader selected.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        bankid = DirectCast(cboCashBank.SelectedItem, bank).bankid
    End Sub

    ''' <summary>
    ''' Only the current month is accepted, checked when the calendar closes. Year*12+Month gives
    ''' one number per month, e.g. March of one year is Y*12+3 and January of the next is Y*12+13,
    ''' so any other month is rejected and reset to today.
    ''' </summary>
    Private Sub dtpSalaryAdvanceDate_CloseUp(sender As Object, e As EventArgs) Handles dtpSalaryAdvanceDate.CloseUp
        If dtpSalaryAdvanceDate.Value.Year * 12 + dtpSalaryAdvanceDate.Value.Month > Now.Year * 12 + Now.Month Then
            MsgBox("Cannot enter an advance in a future month")
            dtpSalaryAdvanceDate.Value = Now.Date
        ElseIf dtpSalaryAdvanceDate.Value.Year * 12 + dtpSalaryAdvanceDate.Value.Month < Now.Year * 12 + Now.Month Then
            MsgBox("Cannot enter an advance in a past month")
            dtpSalaryAdvanceDate.Value = Now.Date
        End If
    End Sub

    ''' <summary>
    ''' Fires only on a user choice, not when cboEmployee.Text is set in code. It returns the form
    ''' to credit mode, shows the employee's salary and loan figures, and lists only that employee's
    ''' advances.
    ''' </summary>
    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        flagSalaryAdvanceCancel = False
        btnDelete.Enabled = False
        lnkCancelSalaryAdvance.Enabled = False
        lblCashTransfer.Text = "Transfer from (Cr):"
        Try
            SalaryAdvanceid = 0
            ' A new employee means no advance is selected yet, so the id is reset before anything
            ' else can fail.
            empid = CType(cboEmployee.SelectedItem, employee).employeeid
            lblBasicSalary.Text = CType(cboEmployee.SelectedItem, employee).PayrollSalary.basicsalary
            lblLoanDeduction.Text = CType(cboEmployee.SelectedItem, employee).Loan.MonthlyDeduction
            lblLoan.Text = CType(cboEmployee.SelectedItem, employee).Loan.balance
            EmployeeSalaryAdvance()

        Catch ex As Exception

        End Try

    End Sub

    Private Async Sub lvExaminationPending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim aa = Await GetLVObjects()

    End Sub
    ''' <summary>
    ''' Loads the selected list objects into the fields and puts the form in Save mode with
    ''' cancelling enabled; errors are swallowed and the result is always "ok".
    ''' </summary>
    Private Async Function GetLVObjects() As Task(Of String)
        Try

            'await the lengthy operation
            Await Threading.Tasks.Task.Delay(10)

            ' With several rows selected each one overwrites the fields in turn, so the last one
            ' wins.
            For Each myPayrollSalaryAdvance As payrollSalaryAdvance In lvExaminationPending.SelectedObjects
                dtpSalaryAdvanceDate.Value = myPayrollSalaryAdvance.SalaryAdvanceDate
                txtAmount.Text = myPayrollSalaryAdvance.SalaryAdvanceAmount
                transid = myPayrollSalaryAdvance.TransID
                accountItemName = myPayrollSalaryAdvance.Paymode
                txtNotes.Text = myPayrollSalaryAdvance.Notes
                SalaryAdvanceBal = myPayrollSalaryAdvance.Balance
                SalaryAdvanceid = myPayrollSalaryAdvance.SalaryAdvanceID
                cboEmployee.Text = myPayrollSalaryAdvance.MyEmployee.Fullname
                empid = myPayrollSalaryAdvance.MyEmployee.employeeid
            Next

            pnlMain.Enabled = True
            btnAdd.Text = "&Save"
            btnExit.Text = "&Cancel"
            lnkCancelSalaryAdvance.Enabled = True
        Catch ex As Exception

        End Try
        Return "ok"

    End Function

End Class
