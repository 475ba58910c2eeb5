' Records payroll loans given to employees, lists them, and cancels them, posting each against an
' account picked in the cash-transfer combo. Load reads the currency, fills the asset accounts and
' employees, and totals the outstanding loans. Picking an employee loads that employee's loans and
' monthly deduction. The cash-transfer handler fills shared fields (account ids, account type,
' item name, bank id) that saveInfo and deleteInfo later pass to the payroll_loan object, so an
' account must be picked after the last clear and before saving. flagLoanCancel decides whether
' that pick fills the Cr or the Dr fields, and the captions of btnAdd and btnExit act as the
' form's mode.
Imports LansaVex

Public Class UIAddEmployeeLoan

    ''' <summary>
    ''' User built from myuserid with a fixed set of flags; saveInfo and updateInfo attach it to
    ''' each loan as the recording user.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    ''' <summary>
    ''' Zero means the next save adds a new loan. fillListview and the list click set it from
    ''' subitem 7 of a row, and an employee selection resets it to 0.
    ''' </summary>
    Dim loanid As Integer = 0
    Dim bankid As Integer = 0
    Dim empid As Integer = 0
    Dim transid As Integer = 0
    Dim mybankid As Int16 = 0
    Dim chequeNo As String
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    ''' <summary>
    ''' The Cr fields are written by the cash-transfer handler only while flagLoanCancel is False,
    ''' and saveInfo and updateInfo read them.
    ''' </summary>
    Dim CrAccountID As Int16 = 0
    Dim CrAccountItemID As Int16 = 0
    Dim DrAccountName As String = ""
    Dim DraccountItemName As String = ""
    ''' <summary>
    ''' The Dr fields are written only while flagLoanCancel is True, and deleteInfo reads them when
    ''' a loan is cancelled.
    ''' </summary>
    Dim DrAccountID As Int16 = 0
    Dim DrAccountItemID As Int16 = 0
    Dim bnkAccountItem As Int16 = 0
    Dim CraccType As String = ""
    Dim DraccType As String = ""
    ''' <summary>
    ''' Reset to 0 by the bank and cash branches of the cash-transfer handler; saveInfo refuses a
    ''' Debtors pay mode while it is 0.
    ''' </summary>
    Dim invID As Integer = 0
    ''' <summary>
    ''' True after the cancel link is clicked, so the next account pick fills the Dr fields instead
    ''' of the Cr ones; the Cancel button and an employee selection set it back to False.
    ''' </summary>
    Dim flagLoanCancel As Boolean = False
    Dim myLoanID As Integer = 0
    Dim loanBal As Decimal = 0
    ''' <summary>
    ''' Set in Load from selectcurrency; the account, bank and cash-balance lookups are all filtered
    ''' by it.
    ''' </summary>
    Dim CurrencyId As Integer

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opening with a loan id makes Load also list just that loan, which fillListview then selects
    ''' into the editor.
    ''' </summary>
    Public Sub New(ByVal lonID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        myLoanID = lonID
    End Sub
    Private Sub saveInfo()
        Try
            ' Marks empty fields beside their controls; the markers are only visual, and the
            ' checks below decide whether the save goes ahead.
            Call myerrors()

            ' An empty accountItemName means no account has been picked since cleaner_add last
            ' cleared it, even if the combo shows text.
            If cboEmployee.Text = "" Or accountItemName = "" Or txtAmount.Text.Trim = "" Or cboCashTransfer.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub

            End If

            ' A Debtors pay mode needs an invoice id to be passed on to addpayroll_loan.
            If accountItemName.ToUpper = "Debtors".ToUpper And invID = 0 Then
                MsgBox("Please record invoice number")
                Exit Sub
            End If

            ' For a checking account an empty cheque number stops the save, with only the error
            ' markers as feedback.
            If accountItemName.ToLower = "Checking Account".ToLower Then
                If txtChequeNumber.Text = "" Then
                    Call myerrors()
                    Exit Sub
                End If
            End If

            Dim loan As New payroll_loan(0, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
            ' Only the employee id is copied from the selected combo item. If the text was typed
            ' and no item is selected, reading employeeid throws and the Catch shows the message.
            Dim fetchemp As employee = CType(cboEmployee.SelectedItem, employee)
            Dim emp As New employee(fetchemp.employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            loan.paymode = accountItemName
            loan.myemployee = emp
            ' CDec throws on a non-numeric amount, which is reported by the Catch below.
            loan.loanamount = CDec(txtAmount.Text.Trim)
            loan.user = auser
            loan.notes = txtNotes.Text.ToUpper
            loan.loandate = dtpLoanDate.Value.Date
            loan.loanid = loanid
            ' The Cr account fields and bank id come from the last cash-transfer selection. On
            ' success the form goes back to read-only Add mode.
            If loan.addpayroll_loan(bankid, CrAccountID, CrAccountItemID, CraccType, accountItemName, txtChequeNumber.Text, invID) = True Then
                lblSaveResults.Text = "Save Successful"
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                pnlMain.Enabled = False
                lvResults.Enabled = True
                ' accountItemName and the cboCashTransfer selection are cleared, so the next save
                ' needs an account picked again.
                Call cleaner_add()
            Else
                lblSaveResults.Text = "Save unsuccessful"
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
            End If
            ' The timer's first tick clears the status label and stops the timer.
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Fills one row per loan. Column 0 is the name with department, and subitems 1 to 9 are date,
    ''' amount, user name, notes, pay mode, employee id, loan id, plain name and transaction id,
    ''' which the index reads below rely on.
    ''' </summary>
    Private Sub fillListview(ByRef ar As ArrayList)
        Dim i As payroll_loan
        Dim amCr As Decimal = 0
        Try
            Dim Loans As New payroll_loan(0, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
            With lvResults
                .Items.Clear()
                With ar

                    For Each i In ar
                        Dim lvItem As New ListViewItem(i.myemployee.CompleteNameAndDept)
                        With lvItem.SubItems
                            .Add(i.loandate)
                            .Add(i.loanamount)
                            .Add(i.user.name)
                            .Add(i.notes)
                            .Add(i.paymode)
                            .Add(i.myemployee.employeeid)
                            .Add(i.loanid)
                            .Add(i.myemployee.CompleteName)
                            .Add(i.transid)
                        End With
                        lvResults.Items.Add(lvItem)
                    Next
                End With

                ' With exactly one row, for example after EmployeeLoanByLoanID, the row is loaded
                ' into the editor as if clicked. With zero or several rows loanid is 0, so a save
                ' adds a new loan.
                If lvResults.Items.Count = 1 Then
                    With lvResults.Items(0)
                        accountItemName = .SubItems.Item(5).Text
                        loanid = CInt(.SubItems.Item(7).Text)
                        txtNotes.Text = .SubItems.Item(4).Text
                        cboEmployee.Text = .SubItems.Item(8).Text
                        transid = CInt(.SubItems.Item(9).Text)
                    End With
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    btnExit.Text = "&Cancel"
                    lnkCancelLoan.Enabled = True
                Else
                    loanid = 0
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        ' Uses the same subitem indices as fillListview: 5 is the pay mode, 7 the loan id, 4 the
        ' notes, 8 the plain name that matches the employee combo text, and 9 the transaction id.
        With lvResults.SelectedItems.Item(0)
            accountItemName = .SubItems.Item(5).Text
            loanid = CInt(.SubItems.Item(7).Text)
            txtNotes.Text = .SubItems.Item(4).Text
            cboEmployee.Text = .SubItems.Item(8).Text
            transid = CInt(.SubItems.Item(9).Text)
        End With
        pnlMain.Enabled = True
        btnAdd.Text = "&Save"
        btnExit.Text = "&Cancel"
        lnkCancelLoan.Enabled = True
    End Sub

    ''' <summary>
    ''' Same checks and loan building as saveInfo, but calls editpayroll_loan, which takes no
    ''' invoice id.
    ''' </summary>
    Private Sub updateInfo()
        'update
        Try
            Call myerrors()
            If cboEmployee.Text = "" Or txtAmount.Text = "" Or cboCashTransfer.Text = "" Then
                lblSaveResults.Text = "Value is required"
                Exit Sub
            End If
            Dim loan As New payroll_loan(0, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
            Dim fetchemp As employee = CType(cboEmployee.SelectedItem, employee)
            Dim emp As New employee(fetchemp.employeeid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            loan.paymode = accountItemName
            loan.myemployee = emp
            loan.loanid = loanid
            loan.loanamount = CDec(txtAmount.Text.Trim)
            loan.user = auser
            loan.notes = txtNotes.Text.Trim.ToUpper
            loan.loandate = dtpLoanDate.Value.Date
            If loan.editpayroll_loan(bankid, CrAccountID, CrAccountItemID, CraccType, accountItemName, txtChequeNumber.Text) = True Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update unsuccessful"
            End If
            worker.Start()
            pnlMain.Enabled = False
            lvResults.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Cancels the loan identified by loanid and transid, posting the amount to the Dr account
    ''' chosen after the cancel link switched flagLoanCancel on. The employee comes from empid,
    ''' which is set by the employee selection.
    ''' </summary>
    Private Sub deleteInfo()
        Dim loan As New payroll_loan(0, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
        loan.loanid = loanid
        loan.transid = transid
        loan.myemployee = New employee(empid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        loan.loandate = dtpLoanDate.Value.Date
        loan.paymode = accountItemName
        loan.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        ' txtAmount holds the value the cancel link copied from loanBal, unless the user changed
        ' it.
        loan.loanamount = CDec(txtAmount.Text)
        ' Success is signalled by a return value of 1; any other value leaves the status label
        ' unchanged.
        If loan.deletepayroll_loan(bankid, DrAccountID, DrAccountItemID, DraccType, accountItemName, txtChequeNumber.Text) = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        worker.Start()
        ' Resets the form to Add mode, with the list emptied until loans are reloaded.
        Call cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Items.Clear()
    End Sub

    Private Sub cleaner()
        txtAmount.Text = ""
        ' Reloads the employee combo through loademployees, a different loader from the
        ' LoadPayrollEmployees call in loadcombos.
        Call loademployee()
        pnlCheque.Visible = False
    End Sub

    Private Sub loademployee()
        Dim remp As New loadsticombos
        remp.loademployees(cboEmployee)
    End Sub

    Private Sub cleaner_add()
        txtAmount.Text = ""
        accountItemName = ""
        ' If an item was selected, this raises SelectedIndexChanged. The handler's access on the
        ' empty selection throws and is swallowed, so accountItemName stays empty and the account
        ' ids keep their old values.
        cboCashTransfer.SelectedIndex = -1
        txtChequeNumber.Text = ""
        txtNotes.Text = ""
        worker.Start()
    End Sub


    ''' <summary>
    ''' Sets or clears one marker per field and returns nothing, so callers must do their own
    ''' checks.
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
    ''' Lists the current asset accounts of the form currency as sources of the loan money (the Cr
    ''' side).
    ''' </summary>
    Private Sub loadCashTransferFrom()
        Dim curA As New loadsticombos
        curA.loadCurrentAssets(cboCashTransfer, CurrencyId)
    End Sub

    ''' <summary>
    ''' Lists income and asset account types as destinations when a loan is cancelled (the Dr side).
    ''' </summary>
    Private Sub loadCashTransferto()
        Dim curA As New loadsticombos
        curA.loadIncomeAssetAccountTypes(cboCashTransfer)
    End Sub
    Private Sub UIAddEmployeeLoan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myCurrency As New currency(0, "")
        Dim t As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        ' The currency must be read before loadCashTransferFrom, because that list is filtered by
        ' CurrencyId.
        myCurrency = myCurrency.selectcurrency()
        CurrencyId = myCurrency.currencyid
        Call loadCashTransferFrom()
        Try
            lblCurr1.Text = myCurrency.currencyname
            ' AllEmployeeLoan below calls cleaner_add, which clears this again unless an exception
            ' stops it first.
            accountItemName = "Cheque"
            Call loadcombos()

            Call AllEmployeeLoan()
            ' myLoanID is non-zero only when the form was built with the loan-id constructor.
            If myLoanID <> 0 Then Call EmployeeLoanByLoanID()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EmployeeLoanByLoanID()
        Try
            Dim Loans As New payroll_loan(myLoanID, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
            ' If the lookup returns one loan, fillListview selects it into the editor.
            Dim ar As ArrayList = Loans.selectpayroll_loanByLoanID
            Call cleaner_add()
            Call fillListview(ar)
            lvResults.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reads the monthly loan deduction for empid, so it must run after the employee selection has
    ''' set empid.
    ''' </summary>
    Private Sub deductAmount()
        Dim loans As New employeededuction(Nothing, Nothing, 0, "")
        loans.employee = New employee(empid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        txtDeductions.Text = CStr(loans.EmpMonthlyLoanDeduction())
    End Sub
    Private Sub loadcombos()

        Dim rloanbank As New loadsticombos
        ' Fills the employee combo with payroll employees; their items carry the PayrollSalary and
        ' Loan data read on selection.
        rloanbank.LoadPayrollEmployees(cboEmployee)
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click

        ' The button caption is the mode: Add opens the editor, Edit switches it to update mode,
        ' and Save runs saveInfo.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtAmount.Text = ""
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
            Case "&Save"
                Call saveInfo()
        End Select
    End Sub

    Private Sub cboEmployee_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmployee.SelectedIndexChanged

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            ' Any caption other than Exit means Cancel: it leaves edit or cancel mode and restores
            ' the Cr account list and label.
            Case Else
                Call cleaner()
                ' The flag is cleared before the list reloads, so a later pick fills the Cr fields
                ' again.
                flagLoanCancel = False
                Call loadCashTransferFrom()
                lblCashTransfer.Text = "Transfer from (Cr):"
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' deleteInfo runs only after a Yes answer.
        Dim result As MsgBoxResult = MsgBox("Are you sure you want to cancel this loan?", MsgBoxStyle.Question + vbYesNo, "Deletion Confirmation")
        If result = MsgBoxResult.Yes Then
            Call deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' The timer is one-shot: each start clears the status label once, then it stops.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnLoans_Click(sender As Object, e As EventArgs) Handles lnkLoans.LinkClicked
        Try
            Call AllEmployeeLoan()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EmployeeLoan()
        Try
            Dim Loans As New payroll_loan(0, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
            Loans.myemployee = New employee(empid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            Dim ar As ArrayList = Loans.selectpayroll_loan
            Call cleaner_add()
            Call fillListview(ar)
            lvResults.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows every loan still to be processed and the sum of their balances. For example, balances
    ''' of 1500 and 250.5 show 1750.5.
    ''' </summary>
    Private Sub AllEmployeeLoan()
        Try
            Dim TotalBal As Decimal = 0
            Dim Loans As New payroll_loan(0, Nothing, Nothing, Nothing, Nothing, "", "", 0, 0, 0, 0)
            Dim ar As ArrayList = Loans.SelectAllPayrolTotalLoansToProcess
            ' Balances are summed from lvStaffLoans.Objects after SetObjects, so the total matches
            ' what the list holds.
            lvStaffLoans.SetObjects(ar)

            For Each s As payroll_loan In lvStaffLoans.Objects
                TotalBal += s.balance
            Next
            lblTotalLoan.Text = CStr(TotalBal)


            Call cleaner_add()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkRecordCash_LinkClicked(sender As Object, e As EventArgs)
        addBankDeposit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the cheque panel when the pay mode is Cheque and the cash panel otherwise.
    ''' </summary>
    Private Sub cboPayMode_SelectedIndexChanged(sender As Object, e As EventArgs)
        If accountItemName.ToLower = "Cheque".ToLower Then
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        Else
            pnlCashInHand.Visible = True
            pnlCheque.Visible = False
        End If
    End Sub

    Private Sub btnSet_Click(sender As Object, e As EventArgs) Handles btnSet.Click
        Dim demp As New employee(empid, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        Dim loan As New employeededuction(Nothing, Nothing, 0, "")
        ' Cancel on the prompt stops without saving. OK goes on with no check against the loan
        ' amount here.
        If MsgBox("Deduction Cannot be more than Loan Amount", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Monthly Deductions") = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        loan.employee = demp
        Try
            ' A non-numeric deduction shows the conversion message and saves nothing.
            loan.deductionamount = CDec(txtDeductions.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' On success the deduction box and button stay disabled until another employee is
        ' selected.
        If loan.addMonthLoanDeduct() = True Then
            txtDeductions.Enabled = False
            btnSet.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Turns the picked account item into the shared Cr or Dr fields and shows the matching panels.
    ''' Branches are tried in order: Checking Account name or a Bank-type account, then Savings
    ''' Account, then Cash by name or account name, then Debtors. A Bank-type item named Savings
    ''' Account takes the first branch. An item that matches none changes no panels.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            If flagLoanCancel = False Then 'If not canceling a loan debit
                ' Nothing assigned to an Int16 stores 0.
                CrAccountID = Nothing
                CrAccountItemID = Nothing
                CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
                AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
                Dim acc As New loadsticombos
                If accountItemName.ToLower = "Checking Account".ToLower Or CraccType.Contains("Bank") Then
                    acc.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                    ' Takes the bank selected after loading. If no bank is selected, the property
                    ' access throws, and the empty Catch skips the panel changes that follow.
                    bankid = CType(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                    acc.loadSavingsbanks(cboCashBank, CurrencyId)
                    bankid = CType(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Cash".ToLower Or AccountName.Contains("Cash") Then
                    ' Shows the cash-in-hand balance of the form currency before the cash panel is
                    ' made visible.
                    Call cashBalance()
                    pnlCashInHand.Visible = True
                    pnlCheque.Visible = True
                    pnlBank.Visible = False
                    invID = 0
                ElseIf accountItemName.ToLower = "Debtors".ToLower Then
                    ' A Debtors account uses no bank, so bankid is set to 0 for the save.
                    bankid = 0
                    pnlCashInHand.Visible = False
                    pnlCheque.Visible = False
                End If

            Else  'if canceling a loan Credit paymode
                ' Same branches as above, but the ids and type go to the Dr fields used by
                ' deleteInfo; bankid, accountItemName and AccountName are shared by both sides.
                DrAccountID = Nothing
                DrAccountItemID = Nothing
                DraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                DrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                DrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
                AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
                Dim acc As New loadsticombos
                If accountItemName.ToLower = "Checking Account".ToLower Or DraccType.Contains("Bank") Then
                    acc.loadCheckingbanks(cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)
                    bankid = CType(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                    acc.loadSavingsbanks(cboCashBank, CurrencyId)
                    bankid = CType(cboCashBank.SelectedItem, bank).bankid
                    pnlCheque.Visible = True
                    pnlCashInHand.Visible = False
                    pnlBank.Visible = True
                    invID = 0
                ElseIf accountItemName.ToLower = "Cash".ToLower Or AccountName.Contains("Cash") Then
                    Call cashBalance()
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

            ' An item with an empty name falls back to the account name, so the checks in saveInfo
            ' still see a pay mode.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

        Catch ex As Exception


        End Try
    End Sub
    Private Sub cashBalance()
        Dim acc As New accountItem(0, "", "", 0, Nothing, "")
        ' Replaces the placeholder item with the balance record returned for CurrencyId.
        acc = acc.selectcashbalance(CurrencyId)
        LblCashInHand.Text = acc.AccountItemBalance
    End Sub
    Private Sub lnkLoanPayment_LinkClicked(sender As Object, e As EventArgs) Handles lnkLoanPayment.LinkClicked
        ' Opens the loan payment window modally.
        UILoanPayment.ShowDialog()
    End Sub

    Private Sub UIAddEmployeeLoan_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub StiGroupBox1_Click(sender As Object, e As EventArgs) Handles StiGroupBox1.Click

    End Sub

    Private Sub lnkCancelLoan_LinkClicked(sender As Object, e As EventArgs) Handles lnkCancelLoan.LinkClicked
        ' Switches the account list to destination accounts. The flag set below makes the next
        ' pick fill the Dr fields, and the delete button becomes available.
        Call loadCashTransferto()
        btnAdd.Text = "&Add"
        ' The decimal balance is converted to text implicitly.
        txtAmount.Text = loanBal
        btnDelete.Enabled = True
        lblCashTransfer.Text = "Transfer to (Dr):"
        flagLoanCancel = True
    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        ' Keeps bankid in step when a bank is picked by hand or a loader changes the selection.
        bankid = CType(cboCashBank.SelectedItem, bank).bankid
    End Sub

    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboEmployee.SelectionChangeCommitted
        ' A new employee leaves cancel mode and disables cancel and delete until one of that
        ' employee's loans is selected.
        flagLoanCancel = False
        btnDelete.Enabled = False
        lnkCancelLoan.Enabled = False
        lblCashTransfer.Text = "Transfer from (Cr):"
        Try

            loanid = 0
            ' empid must be set before EmployeeLoan and deductAmount, since both build their
            ' queries from it.
            empid = CType(cboEmployee.SelectedItem, employee).employeeid
            ' If PayrollSalary or Loan is Nothing, the access throws and the empty Catch skips
            ' loading the loans and enabling the deduction controls.
            lblBasicSalary.Text = CStr(CType(cboEmployee.SelectedItem, employee).PayrollSalary.basicsalary)
            lblLoanDeduction.Text = CStr(CType(cboEmployee.SelectedItem, employee).Loan.MonthlyDeduction)
            lblLoan.Text = CStr(CType(cboEmployee.SelectedItem, employee).Loan.balance)
            Call EmployeeLoan()
            Call deductAmount()
            txtDeductions.Enabled = True
            btnSet.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

End Class
