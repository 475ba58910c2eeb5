' Runs the bank, cash and ledger side of the deposit form. It fills the account, employee and
' currency combo boxes, posts bank balance updates, cash transfers and ledger transactions through
' the data classes, and then refreshes the bank list and the petty cash balance. Form-level fields
' carry state between the handlers: the transfer combo handler sets the debit and credit account
' ids, names, types and bank ids that updateinfo and LedgerTransaction later pass on, and cleaner
' or cashCleaner zero some of them after a post. The direction radio buttons reload the transfer
' combo, so the account must be picked after the direction is chosen.
Imports LansaVex
Imports MySql.Data.MySqlClient

Partial Public Class addBankDeposit
    Inherits Form

    ''' <summary>
    ''' Returns True when a cash entry may go ahead for the date in dtpCashDate. It stops on a
    ''' closed day. When the latest recorded day is earlier than the chosen date, it asks the user
    ''' before carrying the balance forward.
    ''' </summary>
    Private Function checkPettyCashCash() As Boolean
        Try

            ' Refreshes pettycashBal first so the prompt below shows the current balance.
            PettyCashBalance()
            ' The chosen date must be captured before selectLastDayCash runs, because that call
            ' moves dtpCashDate to the last recorded day.
            todayDate = dtpCashDate.Value.Date
            Dim daystart As New daystartamount()
            dayClosed = daystart.PettyCashDayClose(dtpCashDate.Value.Date)
            If dayClosed = True Then
                MsgBox("Petty cash for this day closed")
                Return False
            End If
            ' Example: the picker is on day 10, the last petty cash day is day 7 and the last
            ' float day is day 8. The later day, day 8, is kept and the picker moves to it, so the
            ' prompt appears. Answering Yes puts the picker back on day 10 and returns True;
            ' answering No leaves it on day 8 and returns False.
            selectLastDayCash()
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" & vbNewLine & "Current Balance: " & pettycashBal & " all previous days will be closed.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Petty Cash Balance") = MsgBoxResult.Yes Then
                    dtpCashDate.Value = todayDate
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Petty Cash Balance")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes the later of the last petty cash day for CurrencyId and the last float day and moves
    ''' dtpCashDate to it. Any exception is swallowed, which leaves the date fields as they were.
    ''' </summary>
    Private Sub selectLastDayCash()
        Try

            Dim daystart As New daystartamount()
            da = daystart.selectpettycashLastDay(CurrencyId).pettycashday
            da1 = daystart.selectLastFloat().pettycashday
            ' When the float day equals 01-01-1990, the picker's own date is used instead, so the
            ' comparison below falls back to the chosen date.
            If da1 = "01-01-1990" Then da1 = dtpCashDate.Value.Date
            If da < da1 Then
                da2 = da1
            Else
                da2 = da
            End If

            If da2 = todayDate Then
                dtpCashDate.Value = todayDate
            ElseIf da2 < todayDate Then
                dtpCashDate.Value = da2
            ElseIf da2 > todayDate Then
                dtpCashDate.Value = da2
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works like checkPettyCashCash but reads and moves dtpTransactionDate. The order still
    ''' matters: todayDate is read before selectLastDayTrans moves the picker.
    ''' </summary>
    Private Function checkPettyCashTrans() As Boolean
        Try

            PettyCashBalance()
            todayDate = dtpTransactionDate.Value.Date
            Dim daystart As New daystartamount()
            dayClosed = daystart.PettyCashDayClose(dtpTransactionDate.Value.Date)
            If dayClosed = True Then
                MsgBox("Petty cash for this day closed")
                Return False
            End If
            selectLastDayTrans()
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" & vbNewLine & "Current Balance: " & pettycashBal & " all previous days will be closed.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Petty Cash Balance") = MsgBoxResult.Yes Then
                    dtpTransactionDate.Value = todayDate
                    Return True
                Else
                    Return False
                End If

            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Petty Cash Balance")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Works like selectLastDayCash, but looks up the last petty cash day for CashCurrencyId and
    ''' moves dtpTransactionDate.
    ''' </summary>
    Private Sub selectLastDayTrans()
        Try
            Dim daystart As New daystartamount()
            da = daystart.selectpettycashLastDay(CashCurrencyId).pettycashday
            da1 = daystart.selectLastFloat().pettycashday
            If da1 = "01-01-1990" Then da1 = dtpTransactionDate.Value.Date
            If da < da1 Then
                da2 = da1
            Else
                da2 = da
            End If

            If da2 = todayDate Then
                dtpTransactionDate.Value = todayDate
            ElseIf da2 < todayDate Then
                dtpTransactionDate.Value = da2
            ElseIf da2 > todayDate Then
                dtpTransactionDate.Value = da2
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The checks run in this order: a description of at least three characters, then a debit or
    ''' credit choice, then a non-empty amount, which exits silently when empty, and finally a
    ''' Yes/No confirmation. Only after all of them does anything get posted.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click

        ' The checked radio button's caption becomes the transaction kind named in the
        ' confirmation prompt.
        Dim TransType As String = ""
        If rbCredit.Checked = True Then
            TransType = rbCredit.Text
        Else
            TransType = rbDebit.Text
        End If
        If txtAmtDescription.Text.Length < 3 Then
            MsgBox("Please give a details for the balance update", MsgBoxStyle.Information, "Balance Update")
        Else
            If rbDebit.Checked = False And rbCredit.Checked = False Then
                errors()
            Else
                If txtNewBalance.Text.Length = 0 Then Exit Sub
                If MsgBox("Is the date correct? " & vbNewLine & " Are you sure you want to enter the " & TransType & " transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Update Bank Balance") = MsgBoxResult.Yes Then

                    Try

                        ' updateinfo returns no result, so the bank list refresh, the petty cash
                        ' refresh and the log entry run after it unless it throws.
                        updateinfo()
                        newBalance()
                        PettyCashBalance()
                        With log
                            .Createdby = ModMain.myUserName
                            .Activity = ModMain.myUserName & " BANK TRANSACTION - " & " TRANS:" & Me.txtAmtDescription.Text & " " & Me.lblBankName.Text
                            .ActivityCategory = "BANKTRANS"
                            .CreatorId = ModMain.myuserid
                            .HostDescription = ModMain.GetIp()
                            .Log()
                        End With
                        ' The form is reset only after a successful post and log entry, so a
                        ' failed post keeps the typed values for another try.
                        cleaner()

                    Catch ex As Exception
                        ' The "Error Updating" exception thrown by updateinfo also ends up here,
                        ' which skips the log entry.
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Update Bank Balance")
                    End Try
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' Shows an error beside rbDebit while neither direction is chosen. Setting an empty string
    ''' clears the error once one is chosen.
    ''' </summary>
    Private Sub errors()

        If rbDebit.Checked = False And rbCredit.Checked = False Then
            ErrorProvider1.SetError(rbDebit, "Please select update type")
        Else
            ErrorProvider1.SetError(rbDebit, "")
        End If
    End Sub


    Private Sub cleaner()

        ' Clearing the amount raises txtNewBalance_TextChanged, which enables btnUpdate. The
        ' disable below must therefore come after this line, or the button would stay enabled.
        txtNewBalance.Text = ""

        transid = 0
        txtAmtDescription.Text = ""
        btnUpdate.Enabled = False
        updateType = ""
        CboTransfer.Enabled = True
    End Sub

    ''' <summary>
    ''' Zeroes the debit and credit account ids so the next cash transfer cannot reuse the accounts
    ''' picked for this one.
    ''' </summary>
    Private Sub cashCleaner()

        txtCashTransferAmt.Text = ""
        CrAccountID = 0
        DrAccountID = 0
        DrAccountItemID = 0
        CrAccountItemID = 0

        btnCashTransfer.Enabled = False
        updateType = ""
        cboCashTransfer.Enabled = True
    End Sub

    ''' <summary>
    ''' Posts a bank balance change for the bank in bankid, using the account ids and types set by
    ''' CboTransfer_SelectedIndexChanged. It throws on failure so the caller skips the refresh and
    ''' the log entry.
    ''' </summary>
    Private Sub updateinfo()
            Dim astatisticstring As String = ""
            Dim ev As New banktransactions()
            Dim bk As New bank(bankid)
            ev.bankbalance = txtNewBalance.Text
            ev.mybank = bk
            astatisticstring = txtAmtDescription.Text.Trim.ToUpper()

            ' For a debit, the current bank is the debit bank and the transaction type is "Opening
            ' Balance" or "Debit Bank", depending on updateType. For a credit, the current bank is
            ' the credit bank and the type is "Credit Bank".
            If rbDebit.Checked = True Then
                drBankID = bankid

                If updateType = "Opening Balance" Then
                    type = "Opening Balance"
                Else
                    type = "Debit Bank"
                End If
            Else
                crBankID = bankid
                type = "Credit Bank"
            End If

            ' An empty cheque box is stored as the text "NO CHEQUE" rather than an empty value.
            If txtChequeNumberBankTrans.Text.Length = 0 Then
                ev.ChequeNo = "NO CHEQUE"
            Else
                ev.ChequeNo = txtChequeNumberBankTrans.Text
            End If
            ev.Recipient = New employee(empID)
            ev.TransDate = dtpDate.Value.Date
            If ev.Editbankbalance(auser.userid, type, astatisticstring, DrAccountID, DrAccountItemID, drBankID, CrAccountID, CrAccountItemID, DraccType, CraccType, FAssetID, txtForexRate.Text, crBankID, CurrencyId) Then
                MsgBox("Bank Balance updated", MsgBoxStyle.Information, "Bank Balance")
                txtNewBalance.Enabled = False
                ' The amount box is locked after a successful post, and the cash account list is
                ' reloaded so it shows the new balance.
                CashAccounts()
            Else
                Throw New Exception("Error Updating")
            End If

    End Sub

    ''' <summary>
    ''' CurrencyId must be set from the selected currency before the bank list and transfer combos
    ''' load, because those loaders filter on it. An exception at any step is swallowed, and every
    ''' later step is skipped.
    ''' </summary>
    Private Sub addBankDeposit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            loadcurrencies()
            Dim mycurrency As New currency()
            mycurrency = mycurrency.selectcurrency()
            CurrencyId = mycurrency.currencyid
            cboCashCurrency.Text = mycurrency.currencyname
            cboTransactionCurrency.Text = mycurrency.currencyname
            newBalance()
            loadEmployees()
            PettyCashBalance()
            ' If rbDebit was not already checked, this raises rbDebit_CheckedChanged, which fills
            ' CboTransfer with source accounts.
            rbDebit.Checked = True
            rbCashDebit.Checked = True
            loadCrTransaction()
            loadDrTransaction()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadEmployees()
        Dim mycombos As New loadsticombos()
        mycombos.loademployees(cboPettyCashEmployee)
    End Sub
    Private Sub CashAccounts()
        Dim mycombos As New loadsticombos()
        mycombos.loadCashAccounts(cboCashAccounts, CurrencyId)
    End Sub

    ''' <summary>
    ''' Shows the petty cash balance and also stores it in pettycashBal for the date prompts and its
    ''' id in PettyCashAccountItemID.
    ''' </summary>
    Private Sub PettyCashBalance()
        Dim cost As New cashtransactions()
        cost = cost.selectPettyCashbalance(1)
        txtPettyCashBalance.Text = cost.cashbalance
        PettyCashAccountItemID = cost.cashtransid
        pettycashBal = cost.cashbalance
    End Sub

    Private Sub loadTransferFrom()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransferFromAccount(CboTransfer, CurrencyId)
    End Sub
    Private Sub loadDrTransaction()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransactionAccount(CboDrTransaction, TransactionCurrencyId)
    End Sub
    Private Sub loadCrTransaction()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransactionAccount(CboCrTransaction, TransactionCurrencyId)
    End Sub

    Private Sub loadCashTransferFrom()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransferFromAccount(cboCashTransfer, CashCurrencyId)
    End Sub
    Private Sub loadEmployeeTransferFrom()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransferFromAccount(cboPettyCashTransfer, CurrencyId)
    End Sub

    ''' <summary>
    ''' When AccountsPayable is False, the target list comes from loadTransferToAccountNoLiability
    ''' instead of loadTransferToAccount.
    ''' </summary>
    Private Sub loadTransferTo()
        Dim mycombos As New loadsticombos()

        If AccountsPayable = True Then
            mycombos.loadTransferToAccount(CboTransfer, CurrencyId)
        Else
            mycombos.loadTransferToAccountNoLiability(CboTransfer, CurrencyId)
        End If

    End Sub
    Private Sub loadCashTransferTo()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransferToAccount(cboCashTransfer, CashCurrencyId)

    End Sub
    Private Sub loadEmployeeTransferTo()
        Dim mycombos As New loadsticombos()
        mycombos.loadTransferToAccount(cboPettyCashTransfer, CurrencyId)

    End Sub
    ''' <summary>
    ''' Reloads the bank list view from selectbank. Errors are swallowed, so the list keeps its old
    ''' rows when the load fails.
    ''' </summary>
    Private Sub newBalance()
        Try

            Dim transNo As New bank()
            Dim outstandingBalance As Decimal = 0.0
            Dim FeeProfit As Decimal = 0.0
            Dim cketlist As ArrayList = transNo.selectbank()
            lvBankList.SetObjects(cketlist)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves the rate typed in txtForexRate against CurrencyId through
    ''' freightcurrency.editForexRate.
    ''' </summary>
    Private Sub UpdateForexRate()

        Dim mycurrency As New freightcurrency(CurrencyId, "", txtForexRate.Text, "", Nothing, Nothing, "", "")
        mycurrency.editForexRate()
    End Sub

    Private Sub worker_Tick(sender As Object, e As System.EventArgs) Handles worker.Tick

    End Sub

    Private Sub txtTransferAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPettyCashAmt.TextChanged
        ' The petty cash transfer button is enabled only while an amount is typed.
        If txtPettyCashAmt.TextLength > 0 Then
            btnPettyCashTransfer.Enabled = True
        Else
            btnPettyCashTransfer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler runs both when rbDebit is checked and when it is unchecked. Checking rbCredit
    ''' unchecks rbDebit, so the ElseIf branch is how the credit list gets loaded.
    ''' </summary>
    Private Sub rbDebit_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbDebit.CheckedChanged
        If rbDebit.Checked = True Then
            lblTransfer.Text = "Transfer From (Cr):"
            loadTransferFrom()
            ' An opening balance has no source account, so the combo shows a fixed label and is
            ' locked.
            If updateType = "Opening Balance" Then
                CboTransfer.Text = " : Opening Balance : "
                CboTransfer.Enabled = False
            Else
                CboTransfer.Enabled = True
            End If
        ElseIf rbCredit.Checked = True Then
            lblTransfer.Text = "  Transfer To (Dr):"
            loadTransferTo()
        End If
    End Sub

    Private Sub txtNewBalance_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNewBalance.TextChanged
        btnUpdate.Enabled = True
    End Sub

    ''' <summary>
    ''' Asks for OK before resetting cash in hand to zero. The cash account list is reloaded only
    ''' when the reset reports success, and errors are swallowed.
    ''' </summary>
    Private Sub lnkReset_LinkClicked(sender As System.Object, e As System.EventArgs) Handles lnkReset.LinkClicked
        If MsgBox("Cash in hand balance will be set to zero (0)", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Update Cash Balance") = MsgBoxResult.Ok Then

            Try
                Dim trans As New cashtransactions()
                Dim res = trans.ResetCashTransaction()
                If res = True Then
                    CashAccounts()
                End If


            Catch ex As Exception

            End Try

        End If


    End Sub
    Private Sub cboEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboPettyCashEmployee.SelectedIndexChanged

        empID = CType(cboPettyCashEmployee.SelectedItem, employee).employeeid
    End Sub
    ''' <summary>
    ''' Every account id and the type are zeroed first, so an empty or changed selection never keeps
    ''' ids from the last pick.
    ''' </summary>
    Private Sub CboTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboTransfer.SelectedIndexChanged
        Try
            CrAccountID = 0
            CrAccountItemID = 0
            DrAccountID = 0
            DrAccountItemID = 0
            accType = ""
            If CboTransfer.Text.Length > 0 Then


                ' For a debit, the selected account is the credit side and the form's own bank
                ' account (the bnk fields) is the debit side. The else branch swaps these roles
                ' for a credit.
                If rbDebit.Checked = True Then
                    CrAccountID = CType(CboTransfer.SelectedItem, accountItem).Account.accountId
                    CrAccountItemID = CType(CboTransfer.SelectedItem, accountItem).AccountItemId
                    CraccountItemName = CType(CboTransfer.SelectedItem, accountItem).AccountItemName
                    CrAccountName = CType(CboTransfer.SelectedItem, accountItem).Account.accountName
                    ' An item with an empty name falls back to its account's name for the
                    ' description and for the bank test below.
                    If CraccountItemName.Length = 0 Then CraccountItemName = CrAccountName
                    ' Only the account named "fixed assets", in any letter case, shows the fixed
                    ' asset picker.
                    If CrAccountName.ToLower = "fixed assets".ToLower Then
                        loadFixedAssets()
                        cboFixedAssets.Visible = True

                    Else
                        cboFixedAssets.Visible = False
                    End If



                    If CraccountItemName.ToUpper = "PETTY CASH" Then
                        txtAmtDescription.Text = CraccountItemName & " FLOAT. CH. No. " & txtChequeNumberBankTrans.Text & " Bank " & lblBankName.Text

                    Else
                        txtAmtDescription.Text = CraccountItemName
                    End If

                    txtAmtDescription.Text = "Transfer From ".ToUpper + CraccountItemName
                    accType = CType(CboTransfer.SelectedItem, accountItem).Account.accountType
                    CraccType = accType
                    DrAccountItemID = bnkAccountItemId
                    DrAccountID = bnkAccountID
                    DraccType = bnkAccountType
                    DrAccountName = bnkAccountName

                    Dim mycombos = New loadsticombos()
                    ' The selected account counts as a bank when its item is named Checking
                    ' Account or Savings Account, when its account name contains BANK or when its
                    ' type is bank. In that case the bank combo is filled and its first selected
                    ' bank becomes crBankID.
                    If CraccountItemName.ToUpper = "Checking Account".ToUpper Or CraccountItemName.ToUpper = "Savings Account".ToUpper Or CrAccountName.ToUpper.Contains("BANK") Or CraccType.ToLower = "bank" Then
                        mycombos.loadCheckingbanks(cboBankBankTransfer, CurrencyId, CrAccountID, CrAccountItemID)
                        ' If the bank list loads empty, SelectedItem is Nothing and this line
                        ' throws, which sends control to the catch block below.
                        crBankID = CType(cboBankBankTransfer.SelectedItem, bank).bankid
                        cboBankBankTransfer.Enabled = True
                    Else
                        ' DataSource is cleared before Items.Clear because a WinForms ComboBox
                        ' refuses changes to Items while a data source is bound.
                        cboBankBankTransfer.DataSource = Nothing
                        cboBankBankTransfer.Items.Clear()
                        cboBankBankTransfer.Enabled = False
                        crBankID = 0
                    End If

                Else
                    DraccType = CType(CboTransfer.SelectedItem, accountItem).Account.accountType
                    DrAccountID = CType(CboTransfer.SelectedItem, accountItem).Account.accountId
                    DrAccountItemID = CType(CboTransfer.SelectedItem, accountItem).AccountItemId
                    DraccountItemName = CType(CboTransfer.SelectedItem, accountItem).AccountItemName
                    DrAccountName = CType(CboTransfer.SelectedItem, accountItem).Account.accountName

                    If DraccountItemName.Length = 0 Then DraccountItemName = DrAccountName
                    If DrAccountName.ToLower = "fixed assets".ToLower Then
                        loadFixedAssets()
                        cboFixedAssets.Visible = True

                    Else
                        cboFixedAssets.Visible = False
                    End If


                    If DraccountItemName.ToUpper.Contains("PETTY CASH") Or DraccountItemName.ToUpper.Contains("PETTYCASH") Then
                        txtAmtDescription.Text = DraccountItemName & " FLOAT. CH. No. " & txtChequeNumberBankTrans.Text & " Bank " & lblBankName.Text

                    Else
                        txtAmtDescription.Text = DraccountItemName
                    End If

                    txtAmtDescription.Text = "Transfer To ".ToUpper + DraccountItemName
                    CrAccountItemID = bnkAccountItemId
                    CrAccountID = bnkAccountID
                    CrAccountName = bnkAccountName
                    CraccType = bnkAccountType

                    Dim mycombos = New loadsticombos()
                    ' This test is narrower than the one on the debit side: the item name must
                    ' equal Checking Account or contain BANK, or the account name must contain
                    ' BANK.
                    If DraccountItemName.ToUpper = "Checking Account".ToUpper Or DraccountItemName.ToUpper.Contains("BANK") Or DrAccountName.ToUpper.Contains("BANK") Then
                        mycombos.loadCheckingbanks(cboBankBankTransfer, CurrencyId, DrAccountID, DrAccountItemID)
                        drBankID = CType(cboBankBankTransfer.SelectedItem, bank).bankid
                        cboBankBankTransfer.Enabled = True
                    Else
                        cboBankBankTransfer.DataSource = Nothing
                        cboBankBankTransfer.Items.Clear()
                        cboBankBankTransfer.Enabled = False
                        drBankID = 0
                    End If

                End If
            End If
            ' Reached only when no exception was raised, so the amount box stays as it was after a
            ' failed bank lookup.
            txtNewBalance.Enabled = True

        Catch ex As Exception
            ' A bank account whose bank list loads empty leaves no bank: none is kept from an
            ' earlier pick.
            crBankID = 0
            drBankID = 0
        End Try
    End Sub

    ''' <summary>
    ''' Works like rbDebit_CheckedChanged for the cash transfer combo, using CashCurrencyId.
    ''' </summary>
    Private Sub rbCashDebit_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbCashDebit.CheckedChanged
        If rbCashDebit.Checked = True Then
            lblCashTransfer.Text = "Transfer From (Cr):"
            loadCashTransferFrom()
        ElseIf rbCashCredit.Checked = True Then
            lblCashTransfer.Text = "  Transfer To (Dr):"
            loadCashTransferTo()
        End If
    End Sub
    ''' <summary>
    ''' Posts a cash transfer for the amount in txtCashTransferAmt, dated from dtpCashDate, as
    ''' "Debit Cash" or "Credit Cash" according to the cash radio buttons. It throws "Error
    ''' Updating" when editCashBalance reports failure.
    ''' </summary>
    Private Sub updateCashinfo()

            Dim ev As New cashtransactions()
            ev.cashbalance = Me.txtCashTransferAmt.Text
            If Me.rbCashDebit.Checked = True Then

                type = "Debit Cash"
            Else

                type = "Credit Cash"

            End If

            ev.Transdate = dtpCashDate.Value.Date
            ev.cashtransid = checkBankID
            If ev.editCashBalance(auser.userid, type, transferAccount, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID, accountItemName, DraccType, CraccType, txtMoreDetails.Text, CashCurrencyId, txtCashForexRate.Text) Then

                MsgBox("Cash Balance updated", MsgBoxStyle.Information, "Cash Balance")
                Me.txtCashTransferAmt.Enabled = False

                ' cashCleaner zeroes the account ids only after editCashBalance has used them. The
                ' cash accounts and the bank list are then reloaded to show the new balances.
                cashCleaner()
                CashAccounts()

                newBalance()
                btnCashTransfer.Enabled = False
            Else

                Throw New Exception("Error Updating")

            End If


    End Sub

    ''' <summary>
    ''' Posts a double-entry ledger transaction, building both account items from the Dr and Cr
    ''' fields exactly as they stand. Those fields must therefore be set before it runs.
    ''' </summary>
    Private Sub LedgerTransaction()
        Try
            Dim ev As New transaction()
            ev.transAmount = txtTransactionAmt.Text
            ev.transDate = dtpTransactionDate.Value.Date
            ev.transDescription = txtTransactionDetails.Text

            ev.DrAccountItem = New accountItem(DrAccountItemID, DraccountItemName, "", Nothing, New account(DrAccountID, DrAccountName, DraccType))
            ev.CrAccountItem = New accountItem(CrAccountItemID, CraccountItemName, "", Nothing, New account(CrAccountID, CrAccountName, CraccType))
            ev.User = New User(myuserid)
            ' On success the amount box and the post button are locked. On failure or on an
            ' exception, a message is shown and the form is left unchanged.
            If ev.Addtransaction(TransactionCurrencyId, txtTransForexRate.Text) = True Then
                MsgBox("Transaction Updated", MsgBoxStyle.Information, "Transaction Update")
                txtTransactionAmt.Enabled = False

                btnLedgerTransaction.Enabled = False
            Else
                MsgBox("Error Updating")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Transaction Update")
        End Try

    End Sub

End Class
