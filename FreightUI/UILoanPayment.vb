' Records a repayment against an employee's payroll loan. Choosing an employee fills the results
' list with that employee's loans. Clicking a row, or the list holding a single loan, picks the
' loan, its balance and the employee. Choosing a source account in cboCashTransfer sets the debit
' account fields and shows the bank, cheque or cash panels. The Add button checks the amount
' against the loan balance, then saveinfo builds a payroll_loanpayment from the form-level fields
' and reloads every loan.
Imports LansaVex

Public Class UILoanPayment
    Private myemployeeid As Integer
    ''' <summary>
    ''' User attached to each saved payment as its userdetail.
    ''' </summary>
    Private auser As New User(myuserid)
    Private chequeFlag As Boolean
    Private payroll_loanid As Integer
    Private bankid As Short = 0, chequeNo As String
    Private loanid As Integer = 0, AccountName As String = "", accountItemName As String = ""
    Private DrAccountID As Short = 0, DrAccountItemID As Short = 0
    Private bnkAccountItem As Short = 0, DraccType As String = ""
    ''' <summary>
    ''' Balance of the chosen loan, taken from the list's balance column, and compared with the
    ''' amount typed before saving.
    ''' </summary>
    Private loanBal As Decimal = 0
    Private CurrencyId As Integer
    Public Sub New()
        InitializeComponent()
        loadmyemployees()
    End Sub

    Public Sub New(ByVal Pmyemployee As String)
        InitializeComponent()
        loadmyemployees()
        Me.cboMyemployee.Text = Pmyemployee
        pnlMain.Enabled = True
        Me.lblMessage.Text = ""
    End Sub
    ''' <summary>
    ''' The currency is fetched first because the account combo is filtered by CurrencyId.
    ''' </summary>
    Private Sub PaymentList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objcurr As New currency, objclient As New client
        objcurr = objcurr.selectcurrency()
        CurrencyId = objcurr.currencyid
        Call loadmyemployees()
        Call loadCashTransferFrom()
    End Sub
    Private Sub AllEmployeeLoan()
        Try
            Dim paygloan As New payroll_loan
            Dim ar As ArrayList = paygloan.selectAllpayroll_loan
            fillListview(ar)
            Me.lvResults.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Columns follow the item text: 1 date, 2 amount, 3 paid, 4 balance, 5 user, 6 notes, 7 pay
    ''' mode, 8 employee id, 9 loan id, 10 name, 11 transaction id. Other handlers read these by
    ''' index, so adding or moving a column shifts them all.
    ''' </summary>
    Private Sub fillListview(ByRef ar As ArrayList)
        Try

            'TEMP CODE
            Dim totbalance As Decimal = 0

            Dim paygloan As New payroll_loan
            Dim aLVItem As ListViewItem
            lvResults.Items.Clear()
            For Each paygloan In ar

                aLVItem = New ListViewItem(paygloan.myemployee.Fullname + " (" + paygloan.myemployee.Dept.name + ")") 'employee

                With aLVItem.SubItems
                    .Add(paygloan.loandate)   'date
                    .Add(paygloan.loanamount)   'loan amount
                    .Add(paygloan.totalpaid)
                    .Add(paygloan.balance)
                    .Add(paygloan.user.name)
                    .Add(paygloan.notes)
                    .Add(paygloan.paymode)
                    .Add(paygloan.myemployee.employeeid)
                    .Add(paygloan.loanid)
                    .Add(paygloan.myemployee.Fullname)
                    .Add(paygloan.transid)


                End With
                Me.lvResults.Items.Add(aLVItem)

                'TEMP CODE
                totbalance += paygloan.balance
            Next
            'TEMP CODE 
            lblTotalLoan.Text = totbalance


            ' Each refill clears the chosen loan, so saving is blocked until a loan is picked
            ' again. With exactly one row it is picked here, and the amount is prefilled with its
            ' full balance.
            loanid = 0 : loanBal = 0
            If lvResults.Items.Count = 1 Then
                With lvResults.Items(0)
                    If Me.cboCashTransfer.SelectedItem Is Nothing Then accountItemName = .SubItems(7).Text
                    loanid = CInt(.SubItems(9).Text)
                    txtAmountPaid.Text = .SubItems(4).Text
                    Me.cboMyemployee.Text = .SubItems(10).Text 'employee
                    loanBal = CDec(.SubItems(4).Text)
                    myemployeeid = .SubItems(8).Text 'Emp id
                End With
                pnlMain.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadCashTransferFrom()
        Dim sti As New loadsticombos
        sti.loadCurrentAssets(Me.cboCashTransfer, CurrencyId)
    End Sub
    Private Sub loadmyemployees()
        Dim sti As New loadsticombos
        sti.loademployees4Payment(Me.cboMyemployee)
    End Sub
    ''' <summary>
    ''' Only sets or clears the error marks; saveinfo makes its own checks and decides whether to
    ''' stop.
    ''' </summary>
    Private Sub myerrors()

        If Me.cboMyemployee.Text = "" Then
            ErrorProvider1.SetError(cboMyemployee, "Please select myemployee to accept payment from")
        Else
            ErrorProvider1.SetError(cboMyemployee, "")
        End If

        If accountItemName = "" Then
            ErrorProvider1.SetError(cboCashTransfer, "Please select mode of payment")
        Else
            ErrorProvider1.SetError(cboCashTransfer, "")
        End If

        If Me.pnlCheque.Visible And Me.txtChequeNumber.Text = "" Then
            ErrorProvider1.SetError(txtChequeNumber, "Please enter cheque number")
        Else
            ErrorProvider1.SetError(txtChequeNumber, "")
        End If
        If Me.txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(txtAmountPaid, "")
        End If
    End Sub
    ''' <summary>
    ''' Wired to both the committed and index-changed events, so a selection made in code also
    ''' reloads the loans.
    ''' </summary>
    Private Sub cbomyemployee_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMyemployee.SelectionChangeCommitted, cboMyemployee.SelectedIndexChanged
        Try
            myemployeeid = DirectCast(Me.cboMyemployee.SelectedItem, employee).employeeid
            Try
                EmployeeLoan()
            Catch ex As Exception

            End Try

            ' Any failure while loading leaves the list as it was, so this message reflects
            ' whatever rows remain.
            If lvResults.Items.Count = 0 Then
                Me.lblMessage.Text = "No outstanding balance"
                pnlMain.Enabled = False
            Else
                pnlMain.Enabled = True
                Me.lblMessage.Text = ""
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A payment needs an employee, a payment mode, an amount and a non-zero loanid; loanid comes
    ''' only from a list click or from a list holding a single loan.
    ''' </summary>
    Private Sub saveinfo()
        myerrors()

        If Me.cboMyemployee.Text = "" Or accountItemName = "" Or Me.txtAmountPaid.Text = "" Or loanid = 0 Then
            Me.lblMessage.Text = "Please check payment details"
            Exit Sub
        End If
        ' A cheque number is needed only when the mode is the checking account, compared without
        ' regard to case. The cheque panel is also shown for savings and cash, but is not required
        ' there.
        If accountItemName.ToLower = "Checking Account".ToLower And Me.txtChequeNumber.Text = "" Then
            Me.lblMessage.Text = "Please enter cheque number"
            Exit Sub
        End If

        Try

            Dim i As Integer = 0
            Dim payroll_I As New payroll_loanpayment(i, Nothing)
            Dim empl As New employee(myemployeeid)
            Dim mycheque As chequenumber

            payroll_I.amountpaid = Me.txtAmountPaid.Text.Trim
            payroll_I.Loan = New payroll_loan(loanid)
            payroll_I.datepaid = Me.dtpDatePaid.Value.Date
            payroll_I.myemployee = New employee(myemployeeid)
            payroll_I.userdetail = auser
            payroll_I.paymentmode = accountItemName

            mycheque = New chequenumber(0, Me.txtChequeNumber.Text)
            payroll_I.cheque = mycheque


            ' The bank and debit account ids come from the two account combos' handlers, so they
            ' keep whatever was last chosen there.
            Dim result As Boolean = payroll_I.addloanpayment(Me.bankid, Me.DrAccountID, Me.DrAccountItemID, Me.DraccType, accountItemName)

            If result = True Then
                ' Reloads every employee's loans, not only this employee's, which also clears
                ' loanid unless a single loan remains.
                AllEmployeeLoan()
                Call cleaner()
                pnlMain.Enabled = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Payment not saved")
        End Try
    End Sub
    Private Sub EmployeeLoan()
        Try
            ' Reads the employee again from the combo rather than trusting myemployeeid, so the
            ' two stay in step.
            myemployeeid = DirectCast(Me.cboMyemployee.SelectedItem, employee).employeeid
            Dim paygloan As New payroll_loan
            paygloan.myemployee = New employee(myemployeeid)
            Dim ar As ArrayList = paygloan.selectpayroll_loan
            fillListview(ar)
            Me.lvResults.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cleaner()
        Me.txtAmountPaid.Text = ""
        Me.txtChequeNumber.Text = ""
        Me.pnlMain.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes this form, then opens the receipt form as a maximized MDI child, passing the id shown
    ''' in lblID.
    ''' </summary>
    Private Sub btnReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
            Dim fm As New UIReceipt(Me.lblID.Text)
            fm.MdiParent = MainForm1
            fm.WindowState = FormWindowState.Maximized
            fm.Show()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboPayMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' With only an OK button the message box always returns Ok, so an amount above the balance
    ''' ends here. For example, with a balance of 500, 600 shows the prompt and stops, while 300 or
    ''' 500 goes on to save.
    ''' </summary>
    Private Sub btnAdd_Click_1(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Non-numeric text is rejected here. Empty text counts as 0.
        Dim amount As Decimal = 0
        If Me.txtAmountPaid.Text.Trim <> "" AndAlso Not Decimal.TryParse(Me.txtAmountPaid.Text.Trim, amount) Then
            Me.lblMessage.Text = "Please enter a valid amount"
            Exit Sub
        End If
        If amount > loanBal Then
            If MsgBox("Amount More than Loan Amount?", MsgBoxStyle.Information, "Check Amount") = MsgBoxResult.Ok Then
                Exit Sub
            Else
                saveinfo()
            End If
        Else
            saveinfo()
        End If
    End Sub
    ''' <summary>
    ''' Shows the cash account's balance in the selected currency.
    ''' </summary>
    Private Sub cashBalance()
        Dim accIt As New accountItem
        accIt = accIt.selectcashbalance(CurrencyId)
        Me.LblCashInHand.Text = accIt.AccountItemBalance
    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' Ids are zeroed first, so if the cast below throws because nothing is selected, they
            ' stay zero and the catch swallows the error.
            DrAccountID = 0 : DrAccountItemID = 0
            DraccType = DirectCast(Me.cboCashTransfer.SelectedItem, accountItem).Account.accountType
            DrAccountID = DirectCast(Me.cboCashTransfer.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = DirectCast(Me.cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = DirectCast(Me.cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = DirectCast(Me.cboCashTransfer.SelectedItem, accountItem).Account.accountName

            Dim li As New loadsticombos
            ' Checking accounts and any Bank-type account load banks tied to this account item.
            ' bankid takes the bank selected after loading, and if none is selected the cast
            ' throws before the panels change.
            If accountItemName.ToLower = "Checking Account".ToLower Or DraccType.Contains("Bank") Then
                li.loadCheckingbanks(Me.cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)

                bankid = DirectCast(Me.cboCashBank.SelectedItem, bank).bankid
                Me.pnlCheque.Visible = True
                Me.pnlCashInHand.Visible = False
                Me.pnlBank.Visible = True

            ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                li.loadSavingsbanks(Me.cboCashBank, CurrencyId)
                bankid = DirectCast(Me.cboCashBank.SelectedItem, bank).bankid
                Me.pnlCheque.Visible = True
                Me.pnlCashInHand.Visible = False
                Me.pnlBank.Visible = True

            ElseIf accountItemName.ToLower = "Cash".ToLower Then
                Call cashBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = True
                Me.pnlBank.Visible = False
            End If

            ' An item with an empty name falls back to the account name, so saveinfo's non-empty
            ' check still passes.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

            ' Enables Add only when an amount is already typed; txtAmountPaid_TextChanged keeps
            ' this up to date afterwards.
            If Me.txtAmountPaid.Text.Length > 0 Then Me.btnAdd.Enabled = True Else Me.btnAdd.Enabled = False
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            bankid = DirectCast(Me.cboCashBank.SelectedItem, bank).bankid
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the selected row using the column order set in fillListview.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        With lvResults.SelectedItems(0)
            ' The loan's pay mode column is used only when no account is chosen in cboCashTransfer.
            If Me.cboCashTransfer.SelectedItem Is Nothing Then accountItemName = .SubItems(7).Text
            loanid = CInt(.SubItems(9).Text)
            ' Column 4 is the outstanding balance, not the original loan amount, so the
            ' overpayment check in btnAdd_Click_1 uses what is still owed.
            loanBal = CDec(.SubItems(4).Text)
            Me.cboMyemployee.Text = .SubItems(10).Text 'employee
            myemployeeid = .SubItems(8).Text 'Emp id
        End With
    End Sub

    Private Sub txtAmountPaid_TextChanged(sender As Object, e As EventArgs) Handles txtAmountPaid.TextChanged
        ' Add needs both a chosen account and some amount; the amount is not checked as a number
        ' until it is clicked.
        If Me.cboCashTransfer.Text.Length > 0 And Me.txtAmountPaid.Text.Length > 0 Then
            Me.btnAdd.Enabled = True
        Else
            Me.btnAdd.Enabled = False
        End If
    End Sub
End Class
