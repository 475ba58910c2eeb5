' Records cash, petty cash, bank-to-bank and general ledger transfers on the bank deposit form,
' and fills the account, bank and currency lists they use. Each selection handler reads which
' debit/credit radio button is checked at that moment. It then writes the credit and debit account
' IDs, item IDs, account types, transferAccount and checkBankID into form fields that all the
' handlers share. The commit buttons read those fields later, through updateCashinfo,
' updatePettyCashinfo and LedgerTransaction. The direction must therefore be chosen before the
' account, because changing the radio afterwards does not rewrite IDs that were already set.
' GetLvObjects copies the selected bank's details into the same shared fields.
Imports System.Threading.Tasks
Imports LansaVex
Imports MimeKit
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Report.Print
Partial Public Class addBankDeposit
    Inherits Form

    ''' <summary>
    ''' The confirmation comes first, and the checks after it exit without any message. If
    ''' updateCashinfo or PettyCashBalance throws, the log entry is not written and the error
    ''' message is shown.
    ''' </summary>
    Private Sub btnCashTransfer_Click(sender As Object, e As EventArgs) Handles btnCashTransfer.Click
        Dim answer As MsgBoxResult = MsgBox("Is the date correct? Are you sure you want commit the cash transaction?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Cash Balance")
        If answer = MsgBoxResult.Yes Then
            ' The direction is checked here only so that something is chosen. The IDs themselves
            ' were fixed by cboCashTransfer_SelectedIndexChanged using whichever radio was checked
            ' at selection time.
            If rbCashDebit.Checked = False And rbCashCredit.Checked = False Then
                Exit Sub
            End If

            ' Only an empty box stops the commit. Any other text goes on to updateCashinfo without
            ' further checks in this handler.
            If txtCashTransferAmt.Text.Length = 0 Then
                Exit Sub
            End If
            ' Both sides are lowered, so "PETTY CASH" or "petty cash" also match.
            ' checkPettyCashCash's answer is kept in the form field reset, and False ends the
            ' commit.
            If accountItemName.ToLower = "Petty Cash".ToLower Then
                reset = checkPettyCashCash()

                If reset = False Then
                    Exit Sub
                End If
            End If

            Try
                ' PettyCashBalance runs only after updateCashinfo succeeds, so the displayed petty
                ' cash figure is refreshed after the change.
                updateCashinfo()
                PettyCashBalance()
                With log
                    .Createdby = myUserName
                    ' The log text joins the user name, the current description text and the bank
                    ' label, so it reflects whatever those controls hold at commit time.
                    .Activity = myUserName & " CASH TRANSACTION -  TRANS:" & txtAmtDescription.Text & " " & lblBankName.Text
                    .ActivityCategory = "BANKTRANS"
                    .CreatorId = myuserid
                    .HostDescription = GetIp()
                    .Log()
                End With
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Wired to KeyUp, so any key release enables the commit button, even one that leaves the box
    ''' empty. The length check in btnCashTransfer_Click covers that empty case.
    ''' </summary>
    Private Sub txtCashTransferAmt_TextChanged(sender As Object, e As EventArgs) Handles txtCashTransferAmt.KeyUp
        btnCashTransfer.Enabled = True
    End Sub
    ''' <summary>
    ''' Refreshes the bank balance, the petty cash balance and the cash account list, in that order.
    ''' </summary>
    Private Sub lnkBankBalance_LinkClicked(sender As Object, e As EventArgs) Handles lnkBankBalance.LinkClicked
        newBalance()
        PettyCashBalance()
        CashAccounts()

    End Sub

    Private Sub lnkNewBank_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewBank.LinkClicked
        AddBank.ShowDialog()
    End Sub
    Private Sub EmployeeReimbursementID()
        Dim pac As New account
        ' The stored item ID becomes the petty cash side, debit or credit, in
        ' cboPettyCashTransfer_SelectedIndexChanged.
        PettyCashAccountItemID = pac.EmployeeReimbursementID()
    End Sub

    Private Sub btnEditBankTransactions_LinkClicked(sender As Object, e As EventArgs) Handles btnEditBankTransactions.LinkClicked
        Dim frm As New UIGeneralLedger(bankid, lblBankName.Text)
        showForm(frm)
    End Sub

    Private Sub lblBankStatement_LinkClicked(sender As Object, e As EventArgs) Handles lblBankStatement.LinkClicked
        Dim frm As New UIBankTransactions(bankid, lblBankName.Text)
        showForm(frm)
    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        ' All four IDs and accType are cleared first, so a selection that fails part way leaves no
        ' IDs from an earlier pick.
        CrAccountID = Nothing
        CrAccountItemID = Nothing
        DrAccountID = Nothing
        DrAccountItemID = Nothing
        accType = ""

        Try
            ' A Nothing selection raises here and falls to the catch below, which disables the
            ' amount box and the button.
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName


            ' An empty item name falls back to the account name. For example, an item named ""
            ' under the account "Sales" gives accountItemName "Sales".
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

            ' Debit means the chosen account is credited and the cash account debited, with the
            ' cash side's type fixed as "Assets". The credit branch mirrors this.
            If rbCashDebit.Checked = True Then

                accType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType

                CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                DrAccountItemID = cashAccountItemID
                DrAccountID = cashAccountID
                CraccType = accType
                DraccType = "Assets"

                Dim crSTI As New loadsticombos
                ' The debit side loads banks for an exact "CHECKING ACCOUNT" name, any name
                ' containing "BANK", or a type containing "Bank" (case-sensitive). The credit side
                ' below instead accepts exact Checking or Savings names. So an item "Bank Loan" of
                ' type "Liabilities" loads banks only when debiting.
                If accountItemName.ToUpper = "checking account".ToUpper Or accountItemName.ToUpper.Contains("BANK") Or
                        accType.Contains("Bank") Then
                    crSTI.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                    ' If the bank list comes back empty, SelectedItem is Nothing and this line
                    ' throws. The catch then clears the IDs, the bank and transferAccount and
                    ' disables the amount box.
                    checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                    cboCashBank.Enabled = True
                Else
                    ' DataSource is cleared before Items.Clear because WinForms refuses
                    ' Items.Clear while a DataSource is bound. checkBankID 0 marks that no bank is
                    ' involved.
                    cboCashBank.DataSource = Nothing
                    cboCashBank.Items.Clear()
                    cboCashBank.Enabled = False
                    checkBankID = 0
                End If

            ElseIf rbCashCredit.Checked = True Then

                accType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType

                DrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                DrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
                CrAccountItemID = cashAccountItemID
                CrAccountID = cashAccountID

                DraccType = accType
                CraccType = "Assets"

                Dim drSTI As New loadsticombos
                If accountItemName.ToUpper = "Checking Account".ToUpper Or accountItemName.ToUpper = "Savings Account".ToUpper Or
                    accType.Contains("Bank") Then

                    drSTI.loadCheckingbanks(cboCashBank, CurrencyId, DrAccountID, DrAccountItemID)
                    checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                    cboCashBank.Enabled = True
                Else
                    cboCashBank.DataSource = Nothing
                    cboCashBank.Items.Clear()
                    cboCashBank.Enabled = False
                    checkBankID = 0
                End If


            End If

            ' transferAccount is set only when the whole selection succeeded, and the amount box
            ' is opened only then.
            transferAccount = accountItemName
            txtCashTransferAmt.Enabled = True
        Catch exp As Exception
            CrAccountID = Nothing
            CrAccountItemID = Nothing
            DrAccountID = Nothing
            DrAccountItemID = Nothing
            checkBankID = 0
            transferAccount = ""
            txtCashTransferAmt.Enabled = False
            btnCashTransfer.Enabled = False

        End Try

    End Sub

    Private Sub lnkCashStatement_LinkClicked(sender As Object, e As EventArgs) Handles lnkCashStatement.LinkClicked
        ' Uses the cash account and item IDs last set by cboCashAccounts_SelectedIndexChanged.
        Dim cash As New UICashTransactions(cashAccountID, CashaccItemId)
        cash.Show()
    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        ' The empty catch means a Nothing or non-bank selection leaves checkBankID at its previous
        ' value.
        Try
            checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns the petty cash panel to its starting state after a successful update: amount and IDs
    ''' cleared, button disabled, employee list reloaded and the transfer combo re-enabled.
    ''' </summary>
    Private Sub PettycashCleaner()
        txtPettyCashAmt.Text = ""
        CrAccountID = Nothing
        DrAccountID = Nothing
        DrAccountItemID = Nothing
        CrAccountItemID = Nothing
        btnPettyCashTransfer.Enabled = False
        loadEmployees()
        updateType = ""
        cboPettyCashTransfer.Enabled = True
    End Sub
    Private Sub cboPettyCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPettyCashTransfer.SelectedIndexChanged
        ' Unlike the cash handler there is no Try, so a failing cast leaves the handler with the
        ' IDs already cleared. The petty cash side is identified by its item ID alone; its account
        ' ID stays cleared.
        CrAccountID = Nothing
        CrAccountItemID = Nothing
        DrAccountID = Nothing
        DrAccountItemID = Nothing
        accType = ""
        If rbPettyCashDebit.Checked = True Then
            accType = CType(cboPettyCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboPettyCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboPettyCashTransfer.SelectedItem, accountItem).AccountItemId
            DrAccountItemID = PettyCashAccountItemID
            CraccType = accType
            DraccType = "Assets"
        ElseIf rbPettyCashCredit.Checked = True Then
            accType = CType(cboPettyCashTransfer.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboPettyCashTransfer.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboPettyCashTransfer.SelectedItem, accountItem).AccountItemId
            CrAccountItemID = PettyCashAccountItemID
            DraccType = accType
            CraccType = "Assets"
        End If
        accountItemName = CType(cboPettyCashTransfer.SelectedItem, accountItem).AccountItemName
        AccountName = CType(cboPettyCashTransfer.SelectedItem, accountItem).Account.accountName
        Dim pct As New loadsticombos

        ' Same name fallback as the cash handler: an empty item name becomes the account name.
        If accountItemName.Length > 0 Then
            accountItemName = accountItemName
        Else
            accountItemName = AccountName
        End If
        transferAccount = accountItemName
        txtPettyCashAmt.Enabled = True

    End Sub

    Private Sub rbPettyCashCredit_CheckedChanged(sender As Object, e As EventArgs) Handles rbPettyCashCredit.CheckedChanged

        ' Both radio handlers run the same rule against the current checked state. Whichever of
        ' them fires, the label and the loaded list match the checked direction.
        If rbPettyCashDebit.Checked = True Then
            lblPettyCashTransfer.Text = "Transfer From (Cr):"
            loadEmployeeTransferFrom()
        ElseIf rbPettyCashCredit.Checked = True Then
            lblPettyCashTransfer.Text = "  Transfer To (Dr):"
            loadEmployeeTransferTo()

        End If
    End Sub

    Private Sub rbEmployeeTransfer_CheckedChanged(sender As Object, e As EventArgs) Handles rbPettyCashDebit.CheckedChanged
        If rbPettyCashDebit.Checked = True Then
            lblPettyCashTransfer.Text = "Transfer From (Cr):"
            loadEmployeeTransferFrom()
        ElseIf rbPettyCashCredit.Checked = True Then
            lblPettyCashTransfer.Text = "  Transfer To (Dr):"
            loadEmployeeTransferTo()

        End If
    End Sub

    Private Sub lnkPettyCashStatement_LinkClicked(sender As Object, e As EventArgs) Handles lnkPettyCashStatement.LinkClicked
        Dim pc As New UIPettyCashTransactions
        pc.Show()
    End Sub

    Private Sub cboPettyCashEmployee_Click(sender As Object, e As EventArgs) Handles cboPettyCashEmployee.Click
        ' The employee list is reloaded on every click of the combo, not only once.
        loadEmployees()
    End Sub

    ''' <summary>
    ''' updatePettyCashinfo shows and rethrows its failures, "Error Updating" included, so
    ''' PettycashCleaner runs only after a successful update and a failed one keeps the entries.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnPettyCashTransfer.Click

        Try
            Dim answer As MsgBoxResult = MsgBox("Are you sure you want change the balance?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Employee Balance")
            If answer = MsgBoxResult.Yes Then

                ' The inner empty catch absorbs the rethrown exception, since updatePettyCashinfo
                ' has already shown its message. The outer Try guards only the confirmation box.
                Try
                    updatePettyCashinfo()
                    PettycashCleaner()

                Catch ex As Exception

                End Try

            End If

        Catch exm As Exception

        End Try

    End Sub

    Private Sub updatePettyCashinfo()

        Try
            Dim cb As New cashtransactions

            ' The amount text is handed over as typed. Any conversion or failure on bad text comes
            ' from the cashtransactions property.
            cb.cashbalance = txtPettyCashAmt.Text

            ' When neither radio is checked, type keeps whatever value the form field already
            ' held.
            If rbPettyCashDebit.Checked = True Then
                type = "Debit Pettycash"

            ElseIf rbPettyCashCredit.Checked = True Then
                type = "Credit Pettycash"

            End If

            ' Only the date part of the picker is sent, so the time of day is dropped.
            cb.Transdate = dtpCashDate.Value.Date
            ' The bank chosen in the cash panel, or 0, is passed through the transaction's
            ' cashtransid.
            cb.cashtransid = checkBankID

            ' A False result is turned into the "Error Updating" exception, so the catch shows it
            ' and rethrows. On success the balances are refreshed, and the amount box and button
            ' are disabled until a new selection.
            If cb.editPettyCashBalance(auser.userid, type, transferAccount, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID, AccountName, DraccType, CraccType, empID, txtPettyCashDetails.Text, txtPaidOnBehalf.Text) = True Then
                MsgBox("Cash Balance updated", MsgBoxStyle.Information, "Pettycash Balance")
                txtPettyCashAmt.Enabled = False
                PettyCashBalance()
                CashAccounts()
                newBalance()
                btnPettyCashTransfer.Enabled = False

            Else
                Throw New Exception("Error Updating")
            End If


        Catch exc As Exception
            MsgBox(exc.Message)
            Throw


        End Try
    End Sub

    Private Sub txtPettyCashVoucher_LinkClicked(sender As Object, e As EventArgs) Handles txtPettyCashVoucher.LinkClicked
        UIPettycashVoucher.Show()
    End Sub
    Private Sub CboDrTransaction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboDrTransaction.SelectedIndexChanged
        ' No Try here, so a Nothing selection raises after the debit IDs are cleared.
        ' DraccountItemName falls back to the account name when the item name is empty.
        DrAccountID = Nothing
        DrAccountItemID = Nothing
        accType = ""

        DraccType = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountType
        DrAccountID = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountId
        DrAccountItemID = CType(CboDrTransaction.SelectedItem, accountItem).AccountItemId
        DraccountItemName = CType(CboDrTransaction.SelectedItem, accountItem).AccountItemName
        DrAccountName = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountName
        Dim Drtrans As New loadsticombos
        If DraccountItemName.Length > 0 Then
            DraccountItemName = DraccountItemName
        Else
            DraccountItemName = DrAccountName
        End If

    End Sub

    Private Sub CboCrTransaction_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboCrTransaction.SelectedIndexChanged
        CrAccountID = Nothing
        CrAccountItemID = Nothing
        ' Picking the same entry on both sides is refused by returning focus. The credit IDs stay
        ' cleared and the ledger button is disabled by this pass.
        If CboCrTransaction.Text = CboDrTransaction.Text Then
            btnLedgerTransaction.Enabled = False
            CboCrTransaction.Focus()
            Exit Sub
        End If

        CraccType = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountType
        CrAccountID = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountId
        CrAccountItemID = CType(CboCrTransaction.SelectedItem, accountItem).AccountItemId
        CraccountItemName = CType(CboCrTransaction.SelectedItem, accountItem).AccountItemName
        CrAccountName = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountName
        Dim Crtrans As New loadsticombos
        ' The ledger button and amount box are enabled only on this path, after the two sides were
        ' found to differ.
        btnLedgerTransaction.Enabled = True
        txtTransactionAmt.Enabled = True

        If CraccountItemName.Length > 0 Then
            CraccountItemName = CraccountItemName
        Else
            CraccountItemName = CrAccountName
        End If

    End Sub


    Private Sub btnLedgerTransaction_Click(sender As Object, e As EventArgs) Handles btnLedgerTransaction.Click

        ' LedgerTransaction runs only on Yes. It uses the Dr and Cr fields set by the two
        ' transaction combos.
        Dim answer As MsgBoxResult = MsgBox("Is the date  and Amount correct? Are you sure you want commit the transaction?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Cash Balance")
        If answer = MsgBoxResult.Yes Then


            LedgerTransaction()
        End If
    End Sub

    Private Sub loadFixedAssets()
        Dim assets As New loadsticombos
        ' Loads assets for the current debit account and item, so the debit side must be chosen
        ' first.
        assets.loadFixedAssets(DrAccountID, DrAccountItemID, cboFixedAssets)
    End Sub

    Private Sub cboFixedAssets_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFixedAssets.SelectedIndexChanged
        Try
            ' Each selection appends to the description. For example, "Purchase" then "Truck"
            ' gives "Purchase - Truck", and choosing "Van" next gives "Purchase - Truck - Van".
            ' The text is appended before the cast, so it stays even if the cast fails.
            txtAmtDescription.Text = txtAmtDescription.Text & " - " & cboFixedAssets.Text
            FAssetID = CType(cboFixedAssets.SelectedItem, fixedasset).assetID
        Catch ex As Exception

        End Try

    End Sub
    Private Sub cboBankBankTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBankBankTransfer.SelectedIndexChanged
        Try
            Dim bankName As String = ""
            txtAmtDescription.Text = txtAmtDescription.Text
            ' Debit records the chosen bank as the credit bank (the source) and credit records it
            ' as the debit bank. The description is replaced, for example "TRANSFER FROM  Main",
            ' with two spaces from the trailing space plus the added " ".
            If rbDebit.Checked = True Then
                crBankID = CType(cboBankBankTransfer.SelectedItem, bank).bankid
                bankName = CType(cboBankBankTransfer.SelectedItem, bank).Name
                txtAmtDescription.Text = "Transfer From ".ToUpper & " " & bankName

            ElseIf rbCredit.Checked = True Then
                drBankID = CType(cboBankBankTransfer.SelectedItem, bank).bankid
                bankName = CType(cboBankBankTransfer.SelectedItem, bank).Name
                txtAmtDescription.Text = "Transfer To ".ToUpper & " " & bankName


            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadcurrencies()
        Dim stC As New loadsticombos
        ' The same loader fills both the cash and the ledger currency combos.
        stC.loadfreightcurrencies(cboCashCurrency)

        stC.loadfreightcurrencies(cboTransactionCurrency)
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashCurrency.SelectedIndexChanged
        Try
            ' A failing cast skips the list reloads below as well, since they are inside the same
            ' Try.
            CashCurrencyId = CType(cboCashCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtCashForexRate.Text = CType(cboCashCurrency.SelectedItem, freightcurrency).exchangerate
            loadCashTransferFrom()
            loadCashTransferTo()
            CashAccounts()
        Catch ex As Exception

        End Try

    End Sub


    Private Sub cboTransactionCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransactionCurrency.SelectedIndexChanged
        Try
            TransactionCurrencyId = CType(cboTransactionCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtTransForexRate.Text = CType(cboTransactionCurrency.SelectedItem, freightcurrency).exchangerate
            lblTransCurrency.Text = CType(cboTransactionCurrency.SelectedItem, freightcurrency).currencysymbol
        Catch ex As Exception

        End Try

        ' These reloads sit outside the Try, so they run even when the cast fails, using the
        ' previous TransactionCurrencyId.
        loadCrTransaction()
        loadDrTransaction()
    End Sub

    Private Sub cboCashAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashAccounts.SelectedIndexChanged
        Try
            If cboCashAccounts.Text.Length > 0 Then
                CashaccItemId = CType(cboCashAccounts.SelectedItem, accountItem).AccountItemId
                ' Item ID 0 means the entry is the account itself, so balance and name come from
                ' the account. Otherwise they come from the item. For example, an item with ID 5
                ' shows its own AccountItemBalance and sets cashAccountItemID to 5.
                If CashaccItemId = 0 Then
                    txtCashInHand.Text = CType(cboCashAccounts.SelectedItem, accountItem).Account.accountBalance
                    cashAccountID = CType(cboCashAccounts.SelectedItem, accountItem).Account.accountId
                    cashAccountName = CType(cboCashAccounts.SelectedItem, accountItem).Account.accountName
                    CashaccType = CType(cboCashAccounts.SelectedItem, accountItem).Account.accountType
                    cashAccountItemID = 0
                Else
                    cashAccountID = CType(cboCashAccounts.SelectedItem, accountItem).Account.accountId
                    txtCashInHand.Text = CType(cboCashAccounts.SelectedItem, accountItem).AccountItemBalance
                    cashAccountName = CType(cboCashAccounts.SelectedItem, accountItem).AccountItemName
                    cashAccountItemID = CashaccItemId
                    CashaccType = CType(cboCashAccounts.SelectedItem, accountItem).Account.accountType
                End If


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub rbCredit_CheckedChanged(sender As Object, e As EventArgs) Handles rbCredit.CheckedChanged

    End Sub

    Private Sub lnkPayrollLiabilities_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPayrollLiabilities.LinkClicked
        UIPayrollLiabilities.Show()
    End Sub

    Private Sub lnkDebtorsCreditorsOpenBal_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDebtorsCreditorsOpenBal.LinkClicked
        showForm(UICashTrans)
    End Sub


    Private Async Function GetLvObjects() As Task(Of String)
        ' If started from the UI thread, the code after this Await resumes there, so it can set
        ' the form's controls.
        Await System.Threading.Tasks.Task.Delay(10)
        Dim obj As String
        ' With several banks selected, the last one's values remain in the fields. With none, the
        ' fields keep their previous values while the radios and lists below are still refreshed.
        For Each bnk As bank In lvBankList.SelectedObjects
            With bnk
                lblBankName.Text = .Name
                balance = .AccountBalance
                lblCur.Text = .Currency.currencysymbol

                CurrencyId = .Currency.freightcurrencyid
                bankid = .bankid
                bnkAccountItemId = .AccountItem.AccountItemId
                bnkAccountID = .AccountItem.Account.accountId
                txtForexRate.Text = .Currency.exchangerate
                bnkAccountType = .AccountItem.Account.accountType


                ' Item ID 0 means the bank is tied directly to an account, so the account name is
                ' used.
                If bnkAccountItemId = 0 Then
                    bnkAccountName = .AccountItem.Account.accountName
                Else
                    bnkAccountName = .AccountItem.AccountItemName
                End If
            End With
        Next

        rbCredit.Enabled = True
        rbDebit.Enabled = True

        If rbDebit.Checked = True Then
            lblTransfer.Text = "Transfer From (Cr):"
            loadTransferFrom()
            ' For an opening balance the transfer combo is given fixed text and locked, so no
            ' other account can be chosen.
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
        ' Always returns "OK"; callers learn nothing about which bank, if any, was read.
        obj = "OK"

        Return obj

    End Function


End Class
