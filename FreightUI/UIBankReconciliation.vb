' Reconciles the entries recorded against one chosen bank with the balance shown on a bank
' statement, in a Windows Forms screen. Choosing a bank in cboReconcileBanks stores that bank's
' ledger account ids, name, type and currency in form fields, then refreshes the transaction list
' and the period balance. calc_total_CheckedList nets the listed transactions into Totalamt and
' lblReconcileAmount. calcDifference and the statement grid's CellValueChanged handler compare
' that figure with the balance typed into txtBankBalance. Statement adjustments are saved one row
' at a time, the cash-book grid posts entries between the bank account and a chosen account, and a
' separate panel posts one debit/credit pair set by the two transaction combos.
Imports LansaVex

Public Class UIBankReconciliation
    Dim TransID As Integer = 0
    Dim balance As Decimal
    Dim bankid As Integer = 0
    Dim type As String
    Dim auser As New User(myuserid)
    Dim EmID As Integer
    Dim updateType As String
    ''' <summary>
    ''' The debit-side ids, names and type are filled by CboDrTransaction_SelectedIndexChanged and
    ''' read only when LedgerTransaction builds its entry.
    ''' </summary>
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    ''' <summary>
    ''' The credit-side counterparts are filled by CboCrTransaction_SelectedIndexChanged, which
    ''' resets them to 0 when the same account is picked on both sides.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim bnkAccountItem As Short = 0
    Dim cashAccountItemID As Short = 0
    Dim cashAccountID As Short = 0

    Dim DrtransferID As Short = 0
    Dim AccountName As String = ""
    Dim DrAccountName As String = ""
    Dim CrAccountName As String = ""
    Dim accountItemName As String = ""
    Dim DraccountItemName As String = ""
    Dim CraccountItemName As String = ""
    Dim transferAccount As String = ""
    Dim CraccType As String = ""
    Dim DraccType As String = ""
    Dim accType As String = ""
    Dim checkBankID As Short = 0
    Dim bankBankID As Short = 0
    Dim SavingsBankID As Short = 0
    Dim PettyCashAccountItemID As Short = 0
    Dim empID As Short
    Dim pettycashBal As Decimal
    Dim da, da1, da2 As Date
    Dim todayDate As Date
    Dim dayClosed As Boolean = False
    Dim reset As Boolean = False
    ''' <summary>
    ''' The selected bank's id stays 0 until a bank is chosen, and the transaction list, period
    ''' balance, statement rows and cash-book postings all query with this value.
    ''' </summary>
    Dim reconBankID As Integer = 0
    Dim reconAccountID As Integer = 0
    Dim lastListDate As Date

    Dim BankCurRate As Decimal
    Dim cb As New loadsticombos
    Dim CurrentMarker As Integer = -1
    ''' <summary>
    ''' Holds the net of the listed transactions, with debits added and credits subtracted.
    ''' calcDifference reads it, so it is only current after calc_total_CheckedList has run.
    ''' </summary>
    Dim Totalamt As Decimal
    ''' <summary>
    ''' The chosen bank's ledger account is cached here and becomes one side of every cash-book
    ''' adjustment posted by AdjustCashBook.
    ''' </summary>
    Dim recoBankAccID As Integer
    Dim recoBankAccItemID As Integer
    Dim recoBankAccName As String
    Dim recoBankAccType As String
    Dim bankBalanceamt As Decimal = 0
    Dim reconAccountItemID As Integer
    Dim reconAccountName As String = ""
    Dim reconAccountType As String = ""
    Dim reconAccountItemName As String = ""
    ''' <summary>
    ''' Set first to the default currency on load, then replaced by the chosen bank's freight
    ''' currency id. The transaction combos and AdjustBankCashbook use this value.
    ''' </summary>
    Dim CurrencyId As Integer
    ''' <summary>
    ''' Set from cboTransactionCurrency, and used only by LedgerTransaction when posting.
    ''' </summary>
    Dim TransactionCurrencyId As Integer
    ''' <summary>
    ''' Within AdjustCashBook, whichever side holds the bank account gets reconBankID and the other
    ''' side gets 0.
    ''' </summary>
    Dim DrBankId As Integer
    Dim CrBankId As Integer
    Dim Refr As String
    Dim AdjustMode As String
    ''' <summary>
    ''' Both subtotals are rebuilt from scratch by the statement grid's CellValueChanged handler:
    ''' Add rows go into SubTotalAdd and Less rows into SubTotalLess.
    ''' </summary>
    Dim SubTotal As Decimal
    Dim SubTotalAdd As Decimal
    Dim SubTotalLess As Decimal

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Stores the mode string passed in by the caller, after the designer has built the controls.
    ''' </summary>
    Public Sub New(ByVal UpdType As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        updateType = UpdType
        ' Only the exact text "Opening Balance" shortens the form. Any other value keeps the
        ' designer height.
        If updateType = "Opening Balance" Then
            Me.Height = 311
        End If
    End Sub
    ''' <summary>
    ''' Shows a form as an MDI child of MainForm1. If the active child has the same Name, that child
    ''' is closed first, so two copies are not left open side by side.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            ' With no active child, ActiveMdiChild is Nothing and reading .Name throws. The Catch
            ' below treats that case as "nothing open" and still shows the form.
            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()

            Else

                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            ' Any other exception is swallowed without showing the form.
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If

        Finally
            Me.ResumeLayout()
        End Try

    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboTransactionCurrency)
    End Sub
    ''' <summary>
    ''' The order matters. Currencies are loaded before cboTransactionCurrency.Text is set to the
    ''' default currency name, and the balance is computed last with whatever reconBankID holds at
    ''' that point. An exception at any step silently skips the steps after it.
    ''' </summary>
    Private Sub addBankDeposit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            loadcurrencies()
            Dim defaultcurr As New currency(0, "")
            Dim defaultclient As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid), "", 0, False, "", "", Date.MinValue, 0)
            defaultcurr = defaultcurr.selectcurrency
            ' CurrencyId starts as the default currency until a bank selection replaces it.
            CurrencyId = defaultcurr.currencyid
            cboTransactionCurrency.Text = defaultcurr.currencyname
            LoadReconBanks()
            loadReconTimingItems()
            loadExpIncTransaction()
            CalBankBalanceCurrency()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Reloads dgvReconciliationStatement with the saved adjustment rows for reconBankID dated
    ''' between the two date pickers.
    ''' </summary>
    Private Sub LoadReconStatement()

        Try

            ' This inner Try keeps a grid with no current row from stopping the reload.
            Try

                If dgvReconciliationStatement.Rows.Count > 0 Then
                    CurrentMarker = CInt(dgvReconciliationStatement.CurrentRow.Cells(0).Value)
                End If

            Catch ex As Exception

            End Try

            Dim autoval As Boolean = True
            Dim recStatement As New ReconciliationStatement(0, "", "", 0, Date.MinValue, New bank(reconBankID))
            Dim recStatementList As New ReconciliationStatement(0, "", "", 0, Date.MinValue, New bank(reconBankID))

            Dim recStmList As ArrayList

            recStmList = recStatementList.selectReconciliationStatementByDate(dtpfrom.Value.Date, dtpto.Value.Date)
            Dim SaveAuto As Object = dgvReconciliationStatement.AllowUserToAddRows
            ' Rows can only be added while AllowUserToAddRows is on. The original setting is kept
            ' in SaveAuto and restored after filling.
            dgvReconciliationStatement.AllowUserToAddRows = True
            Dim rowCopy As DataGridViewRow = Nothing
            Dim recStm As ReconciliationStatement

            Try
                ' Empties the grid before it is refilled. Any exception raised here is ignored so
                ' the fill below still runs.
                For Each Row As DataGridViewRow In dgvReconciliationStatement.Rows
                    dgvReconciliationStatement.Rows.Clear()
                Next
            Catch ex As Exception

            End Try

            For Each recStm In recStmList

                With recStm
                    ' The array order must match the grid's column order: adjustment, details,
                    ' amount, id. Keeping ReconId in the last column lets SaveReconStatement send
                    ' each loaded row back with its id.
                    dgvReconciliationStatement.Rows.Add(New Object() {.Adjustment, .Details, .ReconciliationAmount, .ReconId})


                End With

            Next
            dgvReconciliationStatement.AllowUserToAddRows = SaveAuto
        Catch ex As Exception

        End Try 'Fill statement

    End Sub

    ''' <summary>
    ''' Lists only accounts in CurrencyId, so call it after CurrencyId is set. The same applies to
    ''' loadCrTransaction.
    ''' </summary>
    Private Sub loadDrTransaction()
        cb.loadTransactionAccount(CboDrTransaction, CurrencyId)

    End Sub
    Private Sub loadExpIncTransaction()
        cb.loadOtherIncomeExpensesAccount(cboAccountItem)
    End Sub
    Private Sub loadReconTimingItems()
        ' Fills the timing-details combo, filtered by AdjustMode.
        cb.loadReconTimingItems(cboTimingDetails, AdjustMode)
    End Sub
    Private Sub loadCrTransaction()
        cb.loadTransactionAccount(CboCrTransaction, CurrencyId)
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick

    End Sub

    ''' <summary>
    ''' Zeroes the cash balance only after the user presses OK. Cancel leaves the data untouched.
    ''' </summary>
    Private Sub lnkReset_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("Cash in hand balance will be set to zero (0)", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Update Cash Balance") = MsgBoxResult.Ok Then
            Try
                Dim resetTransactions As New cashtransactions(0)
                If resetTransactions.ResetCashTransaction = True Then

                End If


            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Builds one transaction from the amount, date and details boxes, with debit and credit sides
    ''' made from the ids and names cached by the two combo handlers. It posts with
    ''' TransactionCurrencyId.
    ''' </summary>
    Private Sub LedgerTransaction()
        Try
            Dim emptrans As New transaction(0)

            ' Text is converted to a number implicitly. Non-numeric or empty text throws, and the
            ' Catch shows the message.
            emptrans.transAmount = txtTransactionAmt.Text
            emptrans.transDate = dtpTransactionDate.Value.Date
            emptrans.transDescription = txtTransactionDetails.Text

            emptrans.DrAccountItem = New accountItem(DrAccountItemID, DraccountItemName, "", 0, New account(DrAccountID, DrAccountName, DraccType))
            emptrans.CrAccountItem = New accountItem(CrAccountItemID, CraccountItemName, "", 0, New account(CrAccountID, CrAccountName, CraccType))
            emptrans.User = New User(myuserid)
            If emptrans.Addtransaction(TransactionCurrencyId, 1) = True Then

                MsgBox("Transaction Updated", MsgBoxStyle.Information, "Transaction Update")
                ' After a successful post, the amount box and button are locked so the same entry
                ' is not posted twice. Picking a new credit account unlocks them.
                txtTransactionAmt.Enabled = False
                btnLedgerTransaction.Enabled = False
            Else
                MsgBox("Error Updating")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Transaction Update")
        End Try

    End Sub

    Private Sub lnkNewBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the AddBank form modally, so this screen waits until it closes.
        AddBank.ShowDialog()
    End Sub
    Private Sub EmployeeReimbursementID()
        Dim account As New account(0)
        PettyCashAccountItemID = account.EmployeeReimbursementID
    End Sub

    ''' <summary>
    ''' Copies the debit-side account type, ids and names from the selected accountItem into the
    ''' form fields read by LedgerTransaction.
    ''' </summary>
    Private Sub CboDrTransaction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboDrTransaction.SelectedIndexChanged
        DrAccountID = 0
        DrAccountItemID = 0
        accType = ""

        DraccType = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountType
        DrAccountID = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountId
        DrAccountItemID = CType(CboDrTransaction.SelectedItem, accountItem).AccountItemId
        DraccountItemName = CType(CboDrTransaction.SelectedItem, accountItem).AccountItemName
        DrAccountName = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountName

        Dim trans As New loadsticombos

        ' When the item has no name of its own, the account name is used instead. For example, an
        ' empty item name under account "Rent" stores "Rent".
        If DraccountItemName.Length > 0 Then
            DraccountItemName = DraccountItemName
        Else
            DraccountItemName = DrAccountName

        End If

    End Sub

    Private Sub CboCrTransaction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCrTransaction.SelectedIndexChanged

        ' Choosing the same account on both sides returns focus, clears the previous credit ids
        ' and disables entry, so one account can't be both debit and credit.
        If CboCrTransaction.Text = CboDrTransaction.Text Then 'tHIS WILL NOT ALLOW FOR WRONG BALANCE
            CrAccountID = 0
            CrAccountItemID = 0
            btnLedgerTransaction.Enabled = False
            txtTransactionAmt.Enabled = False
            CboCrTransaction.Focus()
            Exit Sub
        End If

        ' With distinct accounts on each side, the credit fields are taken from the selected item
        ' and posting is re-enabled.
        CrAccountID = 0
        CrAccountItemID = 0
        CraccType = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountType


        CrAccountID = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountId
        CrAccountItemID = CType(CboCrTransaction.SelectedItem, accountItem).AccountItemId
        CraccountItemName = CType(CboCrTransaction.SelectedItem, accountItem).AccountItemName
        CrAccountName = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountName
        Dim trans As New loadsticombos
        btnLedgerTransaction.Enabled = True
        txtTransactionAmt.Enabled = True
        ' Falls back to the account name when the item name is empty, as the debit handler does.
        If CraccountItemName.Length > 0 Then
            CraccountItemName = CraccountItemName
        Else
            CraccountItemName = CrAccountName

        End If


    End Sub

    Private Sub btnLedgerTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLedgerTransaction.Click
        LedgerTransaction()
    End Sub
    ''' <summary>
    ''' Filling the bank combo can raise its SelectedIndexChanged event, which is where the bank
    ''' fields get set.
    ''' </summary>
    Private Sub LoadReconBanks()
        cb.loadbanks(cboReconcileBanks)
    End Sub

    ''' <summary>
    ''' Clears the total, fetches the bank's transactions in the date range and hands them to
    ''' lvReconcileList. It then recomputes the totals from the list's contents.
    ''' </summary>
    Private Sub fillReconcilliationList()
        Dim DrTransAmount As Decimal = 0
        Dim CrTransAmount As Decimal = 0
        Dim drRows As Integer = 0
        Dim crRows As Integer = 0
        lblReconcileAmount.Text = CStr(0)
        Try
            Dim ReconcileTransaction As New transaction(0)
            Dim reconcileList As New ArrayList
            Dim checkIndex As Integer = 0

            ' CShort throws for ids above 32767. The Catch then leaves the list as it was, while
            ' lblReconcileAmount has already been reset to 0.
            reconcileList = (ReconcileTransaction.SelectBankTransactionsChecked(dtpfrom.Value.Date, dtpto.Value.Date, CShort(reconBankID)))

            lvReconcileList.SetObjects(reconcileList)
            calc_total_CheckedList()

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Moves dtpTransactionDate to the 1st of next month. The month rolls past 12, so running it in
    ''' December gives 1 January of the following year.
    ''' </summary>
    Private Sub NextMonth()
        Dim dy As Integer = 1
        Dim mth As Integer
        Dim yr As Integer
        Dim nextDate As Date
        Dim dtLast As Date
        Dim numDaysLast As Integer

        mth = Now.Month + 1

        If mth > 12 Then
            mth = 1
            yr = Now.Year + 1
        Else
            yr = Now.Year
        End If
        'get the next month, the 1st of the month
        nextDate = New Date(yr, mth, 1)
        'Get the number of days in that month
        numDaysLast = System.DateTime.DaysInMonth(yr, mth)
        'Select last date in this month
        dtLast = New Date(yr, mth, numDaysLast)
        dtpTransactionDate.Value = nextDate

    End Sub
    ''' <summary>
    ''' Sets dtpfrom and dtpto to cover one whole calendar month picked by name. Text that matches
    ''' no branch leaves both pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim mIndex As Integer
        Dim dy As Integer = 1
        Dim mth As Integer
        Dim yr As Integer
        Dim numDays As Integer
        Dim dt1 As Date
        Dim dt2 As Date
        If cboDate.Text = "This month" Then
            dy = 1
            ' DaysInMonth supplies the last day, so February ends on the 28th or 29th and other
            ' months on the 30th or 31st.
            numDays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            dt1 = New Date(Now.Year, Now.Month, 1) 'Now.Month is the current month
            dt2 = New Date(Now.Year, Now.Month, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "Last month" Then
            dy = 1

            'Select first date in the previous month
            mth = Now.Month - 1
            ' In January, "Last month" wraps to December of the previous year.
            If mth = 0 Then
                mth = 12
                yr = Now.Year - 1
            Else
                yr = Now.Year
            End If
            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "January" Then
            dy = 1 'any other month but now
            ' Named months always use the current year, so "December" picked in January points
            ' eleven months ahead rather than back.
            mth = 1
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "February" Then
            dy = 1 'any other month but now
            mth = 2
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "March" Then
            dy = 1 'any other month but now
            mth = 3
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "April" Then
            dy = 1 'any other month but now
            mth = 4
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "May" Then
            dy = 1 'any other month but now
            mth = 5
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "June" Then
            dy = 1 'any other month but now
            mth = 6
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2

        ElseIf cboDate.Text = "July" Then
            dy = 1 'any other month but now
            mth = 7
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2

        ElseIf cboDate.Text = "August" Then
            dy = 1 'any other month but now
            mth = 8
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2

        ElseIf cboDate.Text = "September" Then
            dy = 1 'any other month but now
            mth = 9
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2

        ElseIf cboDate.Text = "October" Then
            dy = 1 'any other month but now
            mth = 10
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2

        ElseIf cboDate.Text = "November" Then
            dy = 1 'any other month but now
            mth = 11
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2


        ElseIf cboDate.Text = "December" Then
            dy = 1 'any other month but now
            mth = 12
            yr = Now.Year

            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2


        ElseIf cboDate.Text = "Next month" Then
            dy = 1
            'Select first date in the Next month
            mth = Now.Month + 1
            ' In December, "Next month" wraps to January of the next year.
            If mth > 12 Then
                mth = 1
                yr = Now.Year + 1
            Else
                yr = Now.Year
            End If
            'get the next month, the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "Next 2 months" Then
            dy = 1
            'Select first date in the next 2 months
            mth = Now.Month + 2
            ' Only the single month two ahead is selected. For example, November plus 2 gives 13,
            ' which becomes January of the next year.
            If mth > 12 Then
                mth -= 12
                yr = Now.Year + 1
            Else
                yr = Now.Year
            End If
            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2
        ElseIf cboDate.Text = "Next 3 months" Then
            dy = 1
            'Select first date in the next 3 months
            mth = Now.Month + 3
            ' Likewise, this selects only the month three ahead: October plus 3 gives 13, which
            ' becomes January of next year.
            If mth > 12 Then
                mth -= 12
                yr = Now.Year + 1
            Else
                yr = Now.Year
            End If
            'get the 1st of the month
            dt1 = New Date(yr, mth, dy)
            'Get the number of days in that month
            numDays = System.DateTime.DaysInMonth(yr, mth)
            'Select last date in this month
            dt2 = New Date(yr, mth, numDays)
            dtpfrom.Value = dt1
            dtpto.Value = dt2

        End If
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps the range ordered by pulling the end date up to the start date when the start
            ' passes it.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' The mirror case: the start date is pulled back to an earlier end date.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Recomputes Totalamt, the bracketed total label and the separate debit and credit sums from
    ''' every transaction currently in lvReconcileList.
    ''' </summary>
    Private Sub calc_total_CheckedList()
        Try
            Totalamt = 0
            Dim drAmt As Decimal = 0
            Dim crAmt As Decimal = 0
            Dim indexCount As Integer = 1
            Dim totalDrAmt As Decimal = 0
            Dim totalCrAmt As Decimal = 0
            lblReconcileAmount.Text = CStr(0)
            For Each item As transaction In lvReconcileList.Objects

                ' A row counts on one side only, with the debit tested first. For example, Dr 100
                ' on one row and Cr 40 on another give Totalamt 60. A row with both sides positive
                ' adds only its debit.
                If item.DrAccountItem.AccountItemBalance > 0 Then
                    Totalamt += (item.DrAccountItem.AccountItemBalance)

                ElseIf item.CrAccountItem.AccountItemBalance > 0 Then
                    Totalamt -= item.CrAccountItem.AccountItemBalance
                End If

            Next
            ' Negative totals show as an absolute value in parentheses, for example -60.456
            ' becomes "(60.46)". Positive totals are rounded to two places with no brackets.
            lblReconcileAmount.Text = IIf(Totalamt < 0, "(" & CStr(Math.Round(Math.Abs(Totalamt), 2)) & ")", Math.Round(Totalamt, 2))

            Dim tran As transaction

            'calculate sum of dr and cr
            For Each tran In lvReconcileList.Objects
                totalDrAmt += tran.DrAccountItem.AccountItemBalance
                totalCrAmt += tran.CrAccountItem.AccountItemBalance
            Next

            ' "#,0.00" keeps invariant separators, e.g. 1234.5
            ' gives "1,234.50" and 5 gives "5.00".
            lblDRSum.Text = Math.Round(totalDrAmt, 2).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            lblCRSum.Text = Math.Round(totalCrAmt, 2).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Caches the chosen bank's id, ledger account and currency, then refreshes the list and
    ''' balance for it. A selection that is not a bank, or has no AccountItem, throws and leaves the
    ''' earlier values in place.
    ''' </summary>
    Private Sub cboReconcileBanks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboReconcileBanks.SelectedIndexChanged

        Try
            reconBankID = CType(cboReconcileBanks.SelectedItem, bank).bankid
            recoBankAccID = CType(cboReconcileBanks.SelectedItem, bank).AccountItem.Account.accountId
            recoBankAccItemID = CType(cboReconcileBanks.SelectedItem, bank).AccountItem.AccountItemId
            recoBankAccName = CType(cboReconcileBanks.SelectedItem, bank).AccountItem.AccountItemName
            If recoBankAccName = "" Then recoBankAccName = CType(cboReconcileBanks.SelectedItem, bank).AccountItem.Account.accountName
            recoBankAccType = CType(cboReconcileBanks.SelectedItem, bank).AccountItem.AccountItemType

            If recoBankAccType = "" Then
                recoBankAccType = CType(cboReconcileBanks.SelectedItem, bank).AccountItem.Account.accountType
            End If

            lblCurrency.Text = CType(cboReconcileBanks.SelectedItem, bank).Currency.currencysymbol
            ' Changing banks also changes CurrencyId, which AdjustCashBook later passes when
            ' posting.
            CurrencyId = CType(cboReconcileBanks.SelectedItem, bank).Currency.freightcurrencyid

            fillReconcilliationList()
            CalBankBalanceCurrency()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the balance, the transaction list and the saved statement rows, in that order, for
    ''' the current bank and dates.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        CalBankBalanceCurrency()
        fillReconcilliationList()
        LoadReconStatement()
    End Sub

    ''' <summary>
    ''' Asks the bank for its balance over the picked period and shows it, with negatives in
    ''' brackets.
    ''' </summary>
    Private Sub CalBankBalanceCurrency()
        Try

            Dim BankBalance As bank

            BankBalance = New bank(reconBankID)

            ' The balance passes through a two-decimal invariant string before parsing, so the stored
            ' amount is rounded to cents, e.g. 1234.567 becomes "1,234.57" and then 1234.57. The
            ' string is parsed back under the same invariant culture.
            bankBalanceamt = Decimal.Parse(BankBalance.SelectBankPeriodBalance(dtpfrom.Value.Date, dtpto.Value.Date).ToString("0,0.00", System.Globalization.CultureInfo.InvariantCulture), System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)


            ' For example, -250.5 becomes -250.50 after parsing and displays as "( 250.50 )".
            If bankBalanceamt < 0 Then
                lblBankBalance.Text = "( " & CStr(Math.Abs(bankBalanceamt)) & " )"
            Else
                lblBankBalance.Text = CStr(bankBalanceamt)
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Shows the bank's overall balance instead of a period balance. The formatted text is read
    ''' back with CDec under the current culture.
    ''' </summary>
    Private Sub BankBalance()
        Dim BankBalance As New bank(reconBankID)
        BankBalance = BankBalance.selectbankBalance
        bankBalanceamt = CDec(BankBalance.AccountBalance.ToString("0,0.00", System.Globalization.CultureInfo.InvariantCulture))
        lblBankBalance.Text = CStr(bankBalanceamt)

    End Sub

    Private Sub cboReconcileAccount_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Compares the typed statement balance with Totalamt. An empty box counts as 0, and
    ''' non-numeric text throws, so the label keeps its previous message.
    ''' </summary>
    Private Sub calcDifference()
        Try
            Dim difference As Decimal = 0
            ' For example, typing 1000 against a Totalamt of 1200 gives -200, reported as "reduce
            ' by 200.00".
            difference = CDec(If(txtBankBalance.Text = "", 0, txtBankBalance.Text)) - Totalamt

            'Called from MaskedTextBox1_TextChanged
            If difference < 0 Then
                lblDifference.Text = "Transactions Balance will reduce by " & Math.Abs(difference).ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            ElseIf difference > 0 Then
                lblDifference.Text = "Transactions Balance will increase by " & difference.ToString("#,0.00", System.Globalization.CultureInfo.InvariantCulture)
            Else
                lblDifference.Text = " No Difference"
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub MaskedTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBankBalance.TextChanged
        calcDifference()

    End Sub

    Private Sub btnReport_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub dtpto_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpto.ValueChanged

    End Sub

    Private Sub lnkBankTransaction_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens addBankDeposit modally.
        addBankDeposit.ShowDialog()
    End Sub

    Private Sub btnPostNextMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Stores the chosen currency's id and puts its exchange rate in txtBillCurRate, where
    ''' AdjustCashBook reads it. A selection of another type is ignored.
    ''' </summary>
    Private Sub cboTransactionCurrency_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTransactionCurrency.SelectedIndexChanged
        Try
            TransactionCurrencyId = CType(cboTransactionCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtBillCurRate.Text = CType(cboTransactionCurrency.SelectedItem, freightcurrency).exchangerate
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Posts one cash-book entry per grid row through a single transSave object. Every field is set
    ''' again for each row before it is posted.
    ''' </summary>
    Private Sub AdjustCashBook()
        Dim transSave As New transaction(0)
        ' Stops before the last row, treating it as the grid's empty new row.
        For i As Int16 = 0 To dgvOrderDetails.RowCount - 2

            With transSave
                .User = New User(myuserid)
                ' A missing date is replaced with a fixed default date, so the row is still
                ' posted.
                If dgvOrderDetails("dtpTransDate", i).Value Is DBNull.Value OrElse dgvOrderDetails("dtpTransDate", i).Value Is Nothing Then
                    .transDate = "2001-01-01"
                Else

                    .transDate = dgvOrderDetails("dtpTransDate", i).Value
                End If

                ' A non-empty debit cell debits the bank account and credits the account chosen in
                ' the row, for example Dr 500 sends 500 into the bank. Otherwise the credit cell's
                ' amount moves the other way.
                If Not dgvOrderDetails("txtDrItem", i).Value Is DBNull.Value AndAlso Not dgvOrderDetails("txtDrItem", i).Value Is Nothing AndAlso CStr(dgvOrderDetails("txtDrItem", i).Value) <> "" Then
                    .transAmount = dgvOrderDetails("txtDrItem", i).Value
                    .DrAccount = New account(recoBankAccID, recoBankAccName, recoBankAccType)
                    .CrAccount = New account(dgvOrderDetails("cboAccountItem", i).Value)

                    DrBankId = reconBankID
                    CrBankId = 0
                Else
                    .transAmount = dgvOrderDetails("txtCrItem", i).Value
                    .DrAccount = New account(dgvOrderDetails("cboAccountItem", i).Value)
                    .CrAccount = New account(recoBankAccID, recoBankAccName, recoBankAccType)
                    DrBankId = 0
                    CrBankId = reconBankID
                End If
                ' A missing reference is sent as a single space.
                If dgvOrderDetails("txtRef", i).Value Is DBNull.Value Then
                    Refr = " "
                Else
                    Refr = dgvOrderDetails("txtRef", i).Value
                End If

                ' An empty or non-numeric rate throws here and stops the remaining rows. Rows
                ' already posted stay posted.
                .AdjustBankCashbook(CShort(DrBankId), CShort(CrBankId), CurrencyId, Refr, CDec(txtBillCurRate.Text))

            End With
        Next
    End Sub

    Private Sub dtpfrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfrom.ValueChanged

    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvReconciliationStatement.CellLeave

    End Sub

    Private Sub dgvReconciliationStatement_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvReconciliationStatement.CellValueChanged
        Try
            ' Both subtotals are reset on every cell change before every row's amount is
            ' added.
            SubTotalAdd = 0
            SubTotalLess = 0
            For Each row As DataGridViewRow In dgvReconciliationStatement.Rows
                ' Only rows marked Add or Less that have an amount count. Any other row is
                ' skipped.
                If row.Cells("cboAdjust").Value = "Add" And Not row.Cells("txtAmount").Value Is Nothing Then
                    SubTotalAdd += CDec(row.Cells("txtAmount").Value)
                ElseIf row.Cells("cboAdjust").Value = "Less" And Not row.Cells("txtAmount").Value Is Nothing Then

                    SubTotalLess += CDec(row.Cells("txtAmount").Value)
                End If
            Next


            ' Statement balance equals the reconciled total plus adds minus lesses. For example,
            ' 1000 + 200 - 50 gives 1150.
            lblBalancePerBankStatement.Text = CDbl(lblReconcileAmount.Text) + CDbl(SubTotalAdd) - CDbl(SubTotalLess)
            ' The amounts are compared as numbers rounded to two places, with an empty box taken
            ' as 0.
            If Math.Round(CDec(lblBalancePerBankStatement.Text), 2) = Math.Round(CDec(If(txtBankBalance.Text = "", 0, txtBankBalance.Text)), 2) Then
                lblReconStatus.Text = "Reconciled"
            Else
                lblReconStatus.Text = "Not Reconciled"
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Saves each statement row, except the trailing new row, through one reused object. Every row
    ''' is dated to the end of the range and tied to reconBankID.
    ''' </summary>
    Private Sub SaveReconStatement()
        Dim reconSave As New ReconciliationStatement(0)

        For i As Int16 = 0 To dgvReconciliationStatement.RowCount - 2

            With reconSave
                'id
                If dgvReconciliationStatement("txtReconId", i).Value Is DBNull.Value Then
                    .ReconId = 0
                Else
                    .ReconId = CInt(dgvReconciliationStatement("txtReconId", i).Value)
                End If

                'adjustment type
                If dgvReconciliationStatement("cboAdjust", i).Value Is DBNull.Value OrElse dgvReconciliationStatement("cboAdjust", i).Value Is Nothing Then
                    .Adjustment = "Add"
                Else
                    .Adjustment = dgvReconciliationStatement("cboAdjust", i).Value
                End If
                'description/details
                If dgvReconciliationStatement("cboTimingDetails", i).Value Is DBNull.Value Then
                    .Details = ""
                Else
                    .Details = dgvReconciliationStatement("cboTimingDetails", i).Value
                End If
                'amount
                If dgvReconciliationStatement("txtAmount", i).Value Is DBNull.Value Then
                    .ReconciliationAmount = 0
                Else
                    .ReconciliationAmount = dgvReconciliationStatement("txtAmount", i).Value
                End If

                .ReconciliationDate = dtpto.Value.Date
                .Bank = New bank(reconBankID)

                ' Every row carries the current reconciled total, converted from the label text
                ' with CDec.
                .addReconciliationStatement(CDec(lblReconcileAmount.Text))

            End With
        Next
    End Sub

    Private Sub btnSaveReconciliationStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveReconciliationStatement.Click
        SaveReconStatement()

    End Sub

    ''' <summary>
    ''' New rows start with id 0, so SaveReconStatement reads 0 rather than an empty cell for them.
    ''' </summary>
    Private Sub dgvReconciliationStatement_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvReconciliationStatement.DefaultValuesNeeded
        Try
            e.Row.Cells("txtReconId").Value = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handling DataError keeps the grid from showing its default error dialog when a cell value
    ''' can't be converted.
    ''' </summary>
    Private Sub dgvReconciliationStatement_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvReconciliationStatement.DataError
        e.Cancel = True
    End Sub

    Private Sub lnkReconciliationStatement_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkReconciliationStatement.LinkClicked
        ' Shows the default instance of the statement form without blocking this one.
        UIReconciliationStatement.Show()
    End Sub

    Private Sub btnAdjustCashBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdjustCashBook.Click
        ' Posts only after the user confirms the date. Afterwards the grid is cleared and the list
        ' reloaded so the new entries appear.
        If MsgBox("Is the Transaction Date correct?", MsgBoxStyle.YesNo, "Transaction") = MsgBoxResult.Yes Then
            ' The count includes the new-row placeholder. A grid holding only that row still calls
            ' AdjustCashBook, whose loop then runs zero times.
            If dgvOrderDetails.Rows.Count > 0 Then
                AdjustCashBook()
                dgvOrderDetails.Rows.Clear()
                fillReconcilliationList()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Colours checked transactions red. Unchecked rows keep the list's default colour.
    ''' </summary>
    Private Sub lvReconcileList_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvReconcileList.FormatRow
        Dim trans = New transaction(0)

        trans = e.Model
        If trans.Checked = True Then
            e.Item.ForeColor = Color.Red
        End If
    End Sub
End Class
