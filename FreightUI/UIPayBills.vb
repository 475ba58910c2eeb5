' Lets the user pay vendor (shipping agent) bills and apply or reverse withholding tax on them.
' Choosing a vendor fills the bill grid through fillListview with that vendor's bills in
' currencyId. Clicking a bill copies its balance, id and currency into the labels and fields and
' enables the payment panel. Choosing a payment source in cboCashTransfer stores the credit
' account fields and picks the cheque, cash or petty cash panel. btnAdd confirms the rate and
' amount before saveinfo posts through billpayment.addbillpayment, so every step relies on
' form-level fields set earlier by other handlers.
Imports LansaVex
Public Class UIPayBills
    Dim vendorid As Integer
    ''' <summary>
    ''' Built for myuserid with a fixed set of flags and attached to each payment in saveinfo as its
    ''' userdetail; the same argument list is repeated wherever a User is needed below.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                         False, False, False, False, False, False, False, False, False, False, False, False,
                         False, False, False, False, False, False, True, True, False, True, True, False,
                         False, False, False, False, False, False, False, False, False, False, False)


    Dim chequeFlag As Boolean
    Dim billid As Integer
    ''' <summary>
    ''' Filled from cboCashBank when a bank-backed source is picked or the bank changes. It keeps
    ''' its last value when a cash source is chosen, and it is passed to addbillpayment either way.
    ''' </summary>
    Dim bankid As Int16
    Dim chequeNo As String
    Dim AccountName As String = "" 'Global to captured the account name entered
    Dim accountItemName As String = "" 'Global to captured the account Item name entered
    ''' <summary>
    ''' CrAccountID, CrAccountItemID, CraccType and the name fields describe the chosen payment
    ''' source. cboCashTransfer_SelectedIndexChanged sets them, and saveinfo passes them on as the
    ''' credit side.
    ''' </summary>
    Dim CrAccountID As Int16 = 0
    Dim CrAccountItemID As Int16 = 0
    Dim bnkAccountItem As Int16 = 0
    Dim CraccType As String = ""
    Dim ChargeID As Integer
    Dim billStatus As String
    Dim billDetailID As Integer = 0
    Dim TransNo As Integer = 0
    Dim curID As Integer = 0
    ''' <summary>
    ''' da, da1 and da2 are only set in selectLastDay; da2 ends up as the later of da and da1.
    ''' </summary>
    Dim da As Date
    Dim da1 As Date
    Dim da2 As Date 'The most recent day
    Dim todayDate As Date
    Dim dayClosed As Boolean = False
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Filters the bill grid and all account lists. It is first set from the default currency on
    ''' load, then replaced by the selected item's freightcurrencyid.
    ''' </summary>
    Dim currencyId As Integer
    Dim CurrencySymbol As String
    Dim vendorName As String = "" 'instanciated when form is opened from list vendor rightclick

    ''' <summary>
    ''' The _WHT fields hold the withholding tax account chosen in cboWitholdingTaxAccount and are
    ''' the credit side of ApplyBillWHT.
    ''' </summary>
    Dim CraccType_WHT As String = ""
    Dim CrAccountID_WHT As Integer = 0
    Dim CrAccountItemID_WHT As Integer = 0
    Dim CraccountItemName_WHT As String = ""
    Dim CrAccountName_WHT As String = ""
    ''' <summary>
    ''' The Dr fields hold the chosen payable account and are the debit side of ApplyBillWHT; a
    ''' currency change zeroes the two ids.
    ''' </summary>
    Dim DrAccountID As Integer
    Dim DrAccountItemID As Integer
    Dim DrAccountName As String
    Dim DrAccountItemName As String
    Dim DrAccountType As String

    ''' <summary>
    ''' Withholding tax of the last bill clicked; it decides whether the link offers Apply or
    ''' Reverse.
    ''' </summary>
    Dim _whtAmt As Decimal

    ''' <summary>
    ''' Opened without a vendor; the vendor list is filled here and filled again by
    ''' PaymentList_Load.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        loadvendors()

    End Sub 'New

    ''' <summary>
    ''' Opened for one vendor: the name is kept so that Load can select it once the vendor list
    ''' exists, and the main panel starts enabled.
    ''' </summary>
    Sub New(ByVal Pvendor As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        vendorName = Pvendor
        pnlMain.Enabled = True
        lblMessage.Text = ""


    End Sub 'New
#Region "LOADING COMBOS"
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
#End Region

    ''' <summary>
    ''' Currencies and vendors are loaded first, so the text assignments that follow have items to
    ''' match.
    ''' </summary>
    Private Sub PaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadcurrencies()
        loadvendors()
        If vendorName IsNot "" Then
            cboVendor.Text = vendorName
        End If
        'Get default currency
        Dim mycurrency = New LansaVex.currency(0, "")
        Dim myclient = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "",
               New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                       False, False, False, False, False, False, False, False, False, False, False, False,
                       False, False, False, False, False, False, True, True, False, True, True, False,
                       False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        ' selectcurrency supplies the default currency; its id is used until the combo selection
        ' replaces it.
        mycurrency = mycurrency.selectcurrency()
        currencyId = mycurrency.currencyid
        ' Setting the text may raise cboCurrency_SelectedIndexChanged. That replaces currencyId
        ' with the item's freightcurrencyid and loads the account lists below for it.
        cboCurrency.Text = mycurrency.currencyname

        ' When the text selected a currency, cboCurrency_SelectedIndexChanged has already loaded
        ' these lists for it.
        If cboCurrency.SelectedItem Is Nothing Then
            'Load Withholding Tax Account
            loadWithholdingTaxAccount()
            ' These lists are filtered by currencyId and are reloaded when the currency changes.
            loadAccountsPayable()
            'Load cash transfer Combobox based on Bill Currency
            loadCashTransferFrom()
        End If
    End Sub
    ''' <summary>
    ''' The payable list is filtered by currencyId, and its selection handler fills the Dr fields
    ''' used for withholding tax.
    ''' </summary>
    Private Sub loadAccountsPayable()
        cb.loadAccountsPayable(cboAccountsPayable, currencyId)
    End Sub
    Private Sub loadWithholdingTaxAccount()
        cb.loadWithholdingAccounts(cboWitholdingTaxAccount, currencyId)
    End Sub
    ''' <summary>
    ''' Uses its own loadsticombos instance rather than the shared cb field.
    ''' </summary>
    Private Sub loadCashTransferFrom()
        Dim loadCombo = New loadsticombos
        loadCombo.loadTransferFromAccount(cboCashTransfer, currencyId)
    End Sub

#Region "LOAD VENDORS" 'Shipping agents
    Private Sub loadvendors()
        cb.loadvendors4Payment(cboVendor)
    End Sub

#End Region

#Region "CHECKING IF ALL ARE ENTERED"
    ''' <summary>
    ''' Marks each empty required field with an ErrorProvider message and clears the mark on filled
    ''' ones. It only shows markers; saveinfo makes its own checks and decides whether to stop. The
    ''' cheque number counts only while pnlCheque is visible.
    ''' </summary>
    Private Sub myerrors()

        If cboVendor.Text = "" Then
            ErrorProvider1.SetError(Me.cboVendor, "Please select shippingagent to accept payment from")

        Else
            ErrorProvider1.SetError(Me.cboVendor, "")
        End If


        If cboCashTransfer.Text = "" Then
            ErrorProvider1.SetError(Me.cboCashTransfer, "Please select mode of payment")

        Else
            ErrorProvider1.SetError(Me.cboCashTransfer, "")
        End If
        If pnlCheque.Visible And txtChequeNumber.Text = "" Then
            ErrorProvider1.SetError(Me.txtChequeNumber, "Please enter cheque number")
        Else
            ErrorProvider1.SetError(Me.txtChequeNumber, "")
        End If


        If txtAmountPaid.Text = "" Then
            ErrorProvider1.SetError(Me.txtAmountPaid, "Please enter amount paid")
        Else
            ErrorProvider1.SetError(Me.txtAmountPaid, "")
        End If
    End Sub
#End Region

#Region "FILL LISTVIEW ON CHANGE OF VENDOR"
    ''' <summary>
    ''' Reloads the grid for the selected vendor and currencyId. Any load error is swallowed, which
    ''' leaves the grid as it was.
    ''' </summary>
    Private Sub fillListview()
        Try
            Dim myBill = New LansaVex.bill(0, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing,
                                             0, 0, Nothing, Nothing, 0)
            ' When no vendor item is selected (for example, typed text), reading shippingagentid
            ' throws, and vendorid keeps the previous vendor's id.
            Try
                vendorid = DirectCast(cboVendor.SelectedItem, LansaVex.shippingagent).shippingagentid
            Catch ex As Exception
                'pass
            End Try
            myBill.shippingagent = New LansaVex.shippingagent(vendorid, "", "", "", "",
                                                        "", "", "", "")
            ' The bills depend on currencyId, but a currency change alone does not call this; the
            ' grid refreshes on the next vendor event or after a payment.
            Dim mybills As ArrayList = myBill.selectpaidunpaidbills1(currencyId)
            lvBills.SetObjects(mybills)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Handles both events, and cboVendor_TextChanged also calls fillListview, so one selection can
    ''' reload the grid more than once.
    ''' </summary>
    Private Sub cboVendor_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboVendor.SelectionChangeCommitted, cboVendor.SelectedIndexChanged
        Try
            If cboVendor.Text IsNot "" Then
                fillListview()
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "ACTUAL PAYMENT SAVING"
    ''' <summary>
    ''' Validates the entry, then posts one payment against the selected bill. A validation failure
    ''' returns without saving; an error while posting is shown to the user.
    ''' </summary>
    Private Sub saveinfo()
        ' Runs first so every empty field gets its marker, even though the check below stops at
        ' the first problem.
        myerrors()


        'Create Credit to Cash or Credit to bank
        If cboVendor.Text = "" Or cboCashTransfer.Text = "" Or txtAmountPaid.Text = "" Then
            lblMessage.Text = "Please check payment details"
            Return
        Else
            If pnlCheque.Visible = True Then
                If txtChequeNumber.Text = "" Then
                    lblMessage.Text = "Please enter cheque number"
                    Return
                End If

            End If
            ' With the cash-in-hand panel shown, an amount above lblCashInHand ends the save
            ' without any message.
            If pnlCashInHand.Visible = True Then
                If CDec(txtAmountPaid.Text) > CDec(lblCashInHand.Text) Then
                    Return
                End If
            End If
            Try
                Dim mypayment = New LansaVex.billpayment(0, Nothing, 0, 0, Nothing, Nothing, 0, "", "")
                Dim mybill = New LansaVex.bill(billid, 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing,
                                                 0, 0, Nothing, Nothing, 0)
                mypayment.userdetail = auser
                ' The amount posted is capped at the balance captured when the bill was clicked:
                ' balance 500, entered 650 posts 500.
                If (CDec(txtAmountPaid.Text) > CDec(lblOldAmountdue.Text)) Then
                    mypayment.amountpaid = CDec(lblOldAmountdue.Text)
                Else
                    mypayment.amountpaid = CDec(txtAmountPaid.Text.Trim)
                End If
                ' This is the bill's balance from the grid at click time, not a fresh value.
                mypayment.billamountdue = CDec(lblOldAmountdue.Text)
                mypayment.cheque = txtChequeNumber.Text
                mypayment.datepaid = dtpDatePaid.Value.Date
                mypayment.mybill = mybill
                'Select cash transfer account and payable account and add payment
                If mypayment.addbillpayment(bankid, CrAccountID, CrAccountItemID, CraccType, accountItemName, currencyId, CDec(txtBillCurRate.Text)) Then
                    fillListview()
                    cleaner()
                    pnlMain.Enabled = False

                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub
#End Region

#Region "CASH RECEIVED EQUALS CASH BOOK ENTRY"
    ''' <summary>
    ''' Clears only the entry fields and amount labels. The vendor, currency, payment source, bank
    ''' and billid stay as they were.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        txtChequeNumber.Text = ""
        pnlMain.Enabled = False
        pnlCheque.Visible = False
        lblAmountDue.Text = ""
        lblAmountPaid.Text = ""
    End Sub
#End Region

    Private Sub cboVendor_TextChanged(sender As Object, e As EventArgs) Handles cboVendor.TextChanged
        Try
            fillListview()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Any edit of the amount re-enables Add.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(sender As Object, e As EventArgs) Handles txtAmountPaid.TextChanged
        Try
            btnAdd.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAdd_Click_1(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Only rates above 1 need confirmation: 1 or 0.85 pass silently, while 110 asks first.
        If CDec(txtBillCurRate.Text) > 1 Then
            Dim ans = MsgBox("Is the exchange rate (" & txtBillCurRate.Text & ") correct?",
                                 MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "FX Rate Confirmation")
            If ans = vbNo Then
                Return
            End If
        End If
        'Check overpayment
        Dim aAmount As Decimal = 0
        ' An empty amount leaves aAmount at 0 and lets saveinfo reject the empty field;
        ' non-numeric text stops here.
        If txtAmountPaid.Text.Trim <> "" AndAlso Not Decimal.TryParse(txtAmountPaid.Text.Trim, aAmount) Then
            lblMessage.Text = "Please enter a valid amount paid"
            Return
        End If
        ' Checked against the current balance: with 300 due and 350 entered, difference is -50 and
        ' the user is asked. If they continue, saveinfo still posts only 300.
        Dim difference As Decimal = CDec(lblAmountDue.Text) - aAmount
        If (difference < 0) Then
            Dim msg As New MsgBoxResult
            msg = MsgBox("Please check amount entered, continue?",
                           MsgBoxStyle.YesNo + vbInformation, "Check Amount")
            If msg = vbNo Then  'If No is clicked the payment is not saved
                Return
            Else
                saveinfo()
            End If
        Else
            saveinfo()
        End If
    End Sub

#Region "APPROPRIATELY LOADING THE CORRECT PANELS"

    Private Sub cboPayMode_Click_1(sender As Object, e As EventArgs)

    End Sub
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        txtAmountPaid.Enabled = True

        Try
            ' Ids are cleared first, so a failed read below leaves them 0 rather than the previous
            ' source's values.
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountType
            CrAccountID = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountId
            CrAccountItemID = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemId
            accountItemName = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemName
            AccountName = DirectCast(cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountName
            ' An account item without a name takes its account's name, and the branch tests below
            ' use that name.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

            Dim cb As New loadsticombos
            ' The first matching branch wins. Any name other than the savings account containing
            ' "account" or "bank" takes the cheque path, even if it also contains "cash".
            If accountItemName.ToLower <> "Savings Account".ToLower And (accountItemName.ToUpper.Contains("CHECKING") Or AccountName.ToUpper.Contains("BANK") Or CraccType.ToLower.Contains("bank") Or accountItemName.ToLower.Contains("bank") Or accountItemName.ToLower.Contains("account")) Then
                ' Loads the banks tied to this account. bankid is taken from the selection only
                ' when the list has items; otherwise it stays as before.
                cb.loadCheckingbanks(Me.cboCashBank, currencyId, CrAccountID, CrAccountItemID)
                Try
                    If cboCashBank.Items.Count > 0 Then
                        bankid = DirectCast(cboCashBank.SelectedItem, LansaVex.bank).bankid
                    End If
                Catch ex As Exception
                    'pass
                End Try
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
                pnlPettyCash.Visible = False
                'show the textbox of the refereneumber of the bank mode
            ElseIf accountItemName.ToLower = "Savings Account".ToLower Then
                ' Here bankid is read with no count check. If nothing is selected, the cast throws
                ' and the outer Catch ends the handler before the panels change.
                cb.loadSavingsbanks(Me.cboCashBank, currencyId)
                bankid = DirectCast(cboCashBank.SelectedItem, LansaVex.bank).bankid
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
                pnlPettyCash.Visible = False
            ElseIf accountItemName.ToLower <> "Petty Cash".ToLower And (accountItemName.ToLower = "Cash".ToLower Or accountItemName.ToLower.Contains("cash")) Then
                pnlCheque.Visible = False
                pnlPettyCash.Visible = False
            ElseIf accountItemName.ToLower = "Petty Cash".ToLower Then
                ' Petty cash: shows the fund balance, records whether the paid date's day is
                ' closed in dayClosed, and then moves the paid date to the last open day.
                currentBalance()
                pnlPettyCash.Visible = True
                pnlCashInHand.Visible = False
                pnlCheque.Visible = False


                ' todayDate must be set before selectLastDay, which compares da2 against it.
                todayDate = dtpDatePaid.Value.Date
                Dim pDayClose = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
                dayClosed = pDayClose.PettyCashDayClose(dtpDatePaid.Value.Date)
                selectLastDay()
                If da2 < todayDate Then 'this ensures you can have payments as last as the recent closed date
                    ' selectLastDay has already moved the picker to da2 at this point; the
                    ' Question style shows only an OK button, so this tells the user rather than
                    ' asking.
                    Dim myday As MsgBoxResult = MsgBox("Last date entered is " & da2, MsgBoxStyle.Question, "Petty Cash Date")
                    If myday = MsgBoxResult.Ok Then
                        dtpDatePaid.Value = da2
                    End If
                End If

            End If

        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region "PETTY CASH CURRENT ACCOUNT BALANCE"
    ''' <summary>
    ''' da is the last petty cash day for currencyId, and da1 is the day of the last float. The
    ''' later one becomes da2, and all three date branches leave the picker on da2. Example: last
    ''' petty day 3, float day 5, today 10 gives da2 = 5, and the picker shows day 5.
    ''' </summary>
    Private Sub selectLastDay()
        Dim daynow = New LansaVex.daystartamount(0, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing)
        da = daynow.selectpettycashLastDay(currencyId).pettycashday 'compare date and set if it is a greater
        da1 = daynow.selectLastFloat.pettycashday 'Set when float is given, can we pay from previous day
        ' This fixed date is treated as "no float recorded", and the paid date stands in for it.
        If da1 = #1/1/1990# Then
            da1 = dtpDatePaid.Value.Date
        End If

        If da < da1 Then
            da2 = da1
        Else
            da2 = da
        End If
        'if last date of transaction is not the same as todaysdate, display the last closed day and reflect time
        If da2 = todayDate Then
            dtpDatePaid.Value = todayDate
        ElseIf da2 < todayDate Then
            dtpDatePaid.Value = da2
        ElseIf da2 > todayDate Then
            dtpDatePaid.Value = da2
        End If

    End Sub
    ''' <summary>
    ''' Shows the petty cash item's balance, or 0 when there is none. Errors are swallowed and leave
    ''' the label unchanged.
    ''' </summary>
    Private Sub currentBalance()
        Try
            Dim acItem As New accountItem(0, "", "", 0, Nothing, "")
            acItem = acItem.selectpettycash()
            If acItem IsNot Nothing Then
                lblPettyCash.Text = acItem.AccountItemBalance

            Else
                lblPettyCash.Text = 0
            End If

        Catch ex As Exception
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' The id, symbol and stored exchange rate all come from the selected freightcurrency, so any
    ''' rate typed earlier is overwritten. All three account lists are then rebuilt for the new
    ''' currency.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        currencyId = DirectCast(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
        CurrencySymbol = DirectCast(cboCurrency.SelectedItem, LansaVex.freightcurrency).currencysymbol
        txtBillCurRate.Text = DirectCast(cboCurrency.SelectedItem, LansaVex.freightcurrency).exchangerate
        loadCashTransferFrom()
        loadWithholdingTaxAccount()
        ' The reloaded payable list has nothing picked, so WHT debits the bill's own payable.
        DrAccountID = 0
        DrAccountItemID = 0
        loadAccountsPayable()
    End Sub

#Region "CASH IN HAND FOR SELECTED USERS"

    ''' <summary>
    ''' Prefers the item's own balance and falls back to the parent account's balance when the
    ''' item's is zero or negative; for example, item 0 with account 1200 shows 1200.
    ''' </summary>
    Private Sub cashBalance()
        Dim itemBalance As Decimal
        itemBalance = DirectCast(cboCashTransfer.SelectedItem,
                                         LansaVex.accountItem).AccountItemBalance
        If itemBalance > 0 Then
            lblCashInHand.Text = itemBalance
        Else
            lblCashInHand.Text = DirectCast(cboCashTransfer.SelectedItem,
                                         LansaVex.accountItem).Account.accountBalance
        End If

    End Sub

#End Region

#Region "ADDING ADDITIONAL BANK"

    Private Sub lnkAddBank_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddBank.LinkClicked
        ' Opens the add-bank dialog modally; this handler does not reload cboCashBank afterwards.
        AddBank.ShowDialog()
    End Sub

#End Region

    Private Sub cboWitholdingTaxAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWitholdingTaxAccount.SelectedIndexChanged
        If cboWitholdingTaxAccount.SelectedItem Is Nothing Then
            Return
        End If
        ' These fields are read only by ApplyMultiWithholdingTax. Selecting nothing returns early
        ' and keeps the previous values.
        CraccType_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, LansaVex.accountItem).Account.accountType
        CrAccountID_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, LansaVex.accountItem).Account.accountId
        CrAccountItemID_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, LansaVex.accountItem).AccountItemId
        CraccountItemName_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, LansaVex.accountItem).AccountItemName
        CrAccountName_WHT = DirectCast(cboWitholdingTaxAccount.SelectedItem, LansaVex.accountItem).Account.accountName
        If CraccountItemName_WHT IsNot "" Then
            CrAccountName_WHT = CraccountItemName_WHT
        End If
    End Sub

    Private Sub cboAccountsPayable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAccountsPayable.SelectedIndexChanged
        Try
            ' Any failed read, such as no selection, is ignored and leaves the fields partly
            ' updated.
            DrAccountID = CInt(DirectCast(cboAccountsPayable.SelectedItem, LansaVex.accountItem).Account.accountId)
            DrAccountItemID = CInt(DirectCast(cboAccountsPayable.SelectedItem, LansaVex.accountItem).AccountItemId)
            DrAccountName = DirectCast(cboAccountsPayable.SelectedItem, LansaVex.accountItem).Account.accountName
            DrAccountItemName = DirectCast(cboAccountsPayable.SelectedItem, LansaVex.accountItem).AccountItemName
            DrAccountType = DirectCast(cboAccountsPayable.SelectedItem, LansaVex.accountItem).Account.accountType
            ' When an account item is chosen, its name is used as the debit name passed to
            ' ApplyBillWHT.
            If DrAccountItemID > 0 Then
                DrAccountName = DrAccountItemName
            Else
                DrAccountName = DrAccountName
            End If
        Catch ex As Exception

        End Try

    End Sub

#Region "WITHOLDING TAX CALCULATIONS"
    Private Sub lnkWithholdingTax_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWithholdingTax.LinkClicked
        ' The link text acts as the mode switch. GetLvBillObject sets it from the clicked bill,
        ' and it does not change after applying or reversing until a bill is clicked again.
        If lnkWithholdingTax.Text = "Apply Withholding Tax" Then
            ApplyMultiWithholdingTax()
            ' ApplyMultiWithholdingTax sets the box to "0", and this then leaves it empty.
            txtWHTAmount.Text = ""
        ElseIf lnkWithholdingTax.Text = "Reverse Withholding Tax" Then
            ApplyMultiReverseWithholdingTax()
        End If
    End Sub

    Private Sub ApplyMultiWithholdingTax()
        If txtWHTAmount.Text Is String.Empty Then
            MsgBox("Please enter WHT Amount")
            Return
        End If
        Dim ans As MsgBoxResult = MsgBox("Is the WHT Amount and Date Correct?", MsgBoxStyle.YesNo, "WHT")
        If ans = MsgBoxResult.Yes Then


            'if user selects apply
            Dim myBill = New LansaVex.bill(billid, Nothing, Nothing, Nothing, New shippingagent(vendorid, "", "", "", "", "", "", "", ""), Nothing,
                    New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                           False, False, False, False, False, False, False, False, False, False, False, False,
                           False, False, False, False, False, False, True, True, False, True, True, False,
                           False, False, False, False, False, False, False, False, False, False, False), "", dtpDatePaid.Value.Date, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing,
                    CDec(txtWHTAmount.Text))
            myBill.ApplyBillWHT(DrAccountID, DrAccountItemID, DrAccountType, DrAccountName, CrAccountID_WHT, CrAccountItemID_WHT, CraccType_WHT, CrAccountName_WHT, CDec(txtBillCurRate.Text), currencyId)
            ' The grid refreshes, but the bill labels and _whtAmt keep their old values until the
            ' bill is clicked again.
            fillListview()
            txtWHTAmount.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Reverses without asking for confirmation; only the bill id and user are set on the bill.
    ''' </summary>
    Private Sub ApplyMultiReverseWithholdingTax()

        Dim myBill = New LansaVex.bill(billid, 0, 0, 0, Nothing, Nothing,
                 New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                 False, False, False, False, False, False, False, False, False, False, False, False,
                 False, False, False, False, False, False, True, True, False, True, True, False,
                 False, False, False, False, False, False, False, False, False, False, False), "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, 0)
        myBill.ReverseWHT()
        fillListview()
        txtWHTAmount.Text = "0"
    End Sub
    Private Sub txtWHTAmount_TextChanged(sender As Object, e As EventArgs) Handles txtWHTAmount.TextChanged
        ' Any edit of the amount re-enables the link.
        lnkWithholdingTax.Enabled = True
    End Sub
#End Region

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        ' bankid follows the chosen bank only when the combo shows text.
        If cboCashBank.Text.Length > 0 Then
            bankid = DirectCast(cboCashBank.SelectedItem, LansaVex.bank).bankid
        End If


    End Sub

    Private Async Sub lvBills_Click(sender As Object, e As EventArgs) Handles lvBills.Click
        ' The click is handled asynchronously so the selection can be read after the short delay
        ' in GetLvBillObject.
        Await GetLvBillObject()
    End Sub

#Region "ONCLICK GRID POPULATE THE OTHER FIELDS ON FORM"
    Private Async Function GetLvBillObject() As Task(Of String)
        ' Awaiting the delay lets pending UI messages run before SelectedObjects is read.
        Await Threading.Tasks.Task.Delay(10)

        ' If several bills are selected, the last one wins. If none is selected, nothing is
        ' changed and pnlMain is not enabled.
        If lvBills.SelectedObjects.Count = 0 Then
            Return "OK"
        End If
        For Each mybill As LansaVex.bill In lvBills.SelectedObjects
            Dim newbill = mybill
            vendorid = newbill.shippingagent.shippingagentid
            ' lblAmountDue drives the overpayment prompt in btnAdd, while lblOldAmountdue supplies
            ' the cap and billamountdue in saveinfo; both start from the same balance.
            lblAmountDue.Text = newbill.billbalance
            lblOldAmountdue.Text = newbill.billbalance
            lblAmountPaid.Text = newbill.BillTotalPaid
            ' The invoice number is what fills lblInvoiceAmount.
            lblInvoiceAmount.Text = newbill.BillInvoicenumber
            lblID.Text = newbill.Billid
            billid = newbill.Billid
            ' Setting the currency text can raise cboCurrency_SelectedIndexChanged. That
            ' overwrites txtBillCurRate with the currency's stored rate and reloads the
            ' transfer-from, withholding tax and payable lists.
            cboCurrency.Text = newbill.Currency.currencysymbol
            txtWHTAmount.Text = newbill.WithholdingTax
            _whtAmt = newbill.WithholdingTax
            newbill = Nothing

        Next
        ' A bill with 25 withheld offers Reverse; a bill with 0 offers Apply.
        If _whtAmt > 0 Then
            lnkWithholdingTax.Text = "Reverse Withholding Tax"
        Else
            lnkWithholdingTax.Text = "Apply Withholding Tax"

        End If
        ' The paid panel is shown only here and never hidden, so it stays visible after a later
        ' bill with nothing paid.
        If CDbl(lblAmountPaid.Text) > 0 Then
            pnlAmountpaid.Visible = True
        End If
        pnlMain.Enabled = True
        pnlAmountDue.Enabled = True
        Return "OK"

    End Function
#End Region
End Class
