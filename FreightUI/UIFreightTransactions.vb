' Records freight money movements on a Windows Forms MDI child with three panels: bank balance
' updates against a chosen counter-account, cash transfers between two accounts of the same
' account type, and direct ledger postings between a debit and a credit account. Selections in the
' bank list and the combo boxes fill shared form fields (debit and credit ids, account types,
' names, checkBankID), and the post routines hand those fields to banktransactions,
' cashtransactions or transaction. A bank must be clicked in the list before its transfer combo is
' used, because that combo's handler copies the clicked bank's account id and type. Most routines
' use an empty Catch, so an error ends the step without a message.
Imports LansaVex
Imports Stimulsoft.Controls
Public Class UIFreightTransactions

    Private LocalCurrID As Short
    Private BankCurrID As Short
    Private freightCurrency As String = ""
    Private transid As Integer = 0
    Private balance As Decimal
    Private bankid As Integer
    Private type As String
    ''' <summary>
    ''' Only its userid is read here, as the user argument to Editbankbalance and
    ''' editFreightCashBalance.
    ''' </summary>
    Private auser As User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, _
                                       True, True, True, False, False, False, False, False, False, _
                                       False, False, False, False, False, False, False, False, False, False, False, False, _
                                       True, True, False, True, True, False, False, False, False, False, False, _
                                       False, False, False, False, False, False)

    Private EmID As Integer
    Private updateType As String
    ''' <summary>
    ''' The debit and credit ids, types and names below are shared by the bank, cash and ledger
    ''' panels, and each selection handler overwrites them. Whichever panel posts uses what the most
    ''' recent selection left; zero means nothing chosen.
    ''' </summary>
    Private DrAccountID As Short = 0
    Private DrAccountItemID As Short = 0
    Private CrAccountID As Short = 0
    Private CrAccountItemID As Short = 0
    Private bnkAccountItem As Short = 0
    Private cashAccountItemID As Short = 0
    Private cashAccountID As Short = 0
    Private DrtransferID As Short = 0
    Private AccountName As String = ""
    Private DrAccountName As String = ""
    Private bankAccType As String = ""
    Private accountItemName As String = ""
    Private DraccountItemName As String = ""
    Private CraccType As String = ""
    Private CraccountItemName As String = ""
    Private CrAccountName As String = ""
    Private transferAccount As String = ""
    Private DraccType As String = ""
    Private accType As String = ""
    ''' <summary>
    ''' Id of the second bank in a transfer, set from cboTransferToBank or cboCashBank. It is zero
    ''' when the counter-account is not a bank account, and btnUpdate_Click refuses to post when it
    ''' equals bankid.
    ''' </summary>
    Private checkBankID As Short = 0
    Private SavingsBankID As Short = 0
    Private PettyCashAccountItemID As Short = 0
    Private empID As Short
    Private FAssetID As Integer = 0
    Private bankAccID As Integer = 0
    ''' <summary>
    ''' da is the last petty cash day and da1 the last float day; selectLastDayBank and
    ''' selectLastDayCash put the later of the two in da2.
    ''' </summary>
    Private da As Date
    Private da1 As Date
    Private da2 As Date
    Private todayDate As Date
    Private dayClosed As Boolean = False
    Private reset As Boolean = False
    Private pettycashBal As Decimal
    Private eRate As Decimal
    ''' <summary>
    ''' Holds the second bank's freightcurrencyid and is compared with BankCurrID to decide whether
    ''' a bank rate is needed.
    ''' </summary>
    Private bank2CurrID As Decimal
    Private BankRate As Decimal


    Sub New()


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' In "Opening Balance" mode the form is shortened to 311 pixels. rbDebit_CheckedChanged,
    ''' rbCashDebit_CheckedChanged and newBalance test the same string. cleaner clears it after the
    ''' first bank post.
    ''' </summary>
    Public Sub New(UpdType As String)

        ' This call is required by the designer.
        InitializeComponent()
        Me.updateType = UpdType
        If updateType = "Opening Balance" Then
            Me.Height = 311


        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' When the active MDI child has the same Name as formname, that child is closed before
    ''' formname is shown. With no active child, ActiveMdiChild is Nothing and reading .Name throws
    ''' NullReferenceException. The Catch treats that case as "nothing to close" and shows the form.
    ''' Layout is resumed in Finally whatever happens.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        SuspendLayout()
        Try

            If MainForm1.ActiveMdiChild.Name = formname.Name Then
                MainForm1.ActiveMdiChild.Close()
                formname.MdiParent = MainForm1
                formname.Show()
            Else

                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If

        Finally
            ResumeLayout()

        End Try
    End Sub
    ''' <summary>
    ''' Returns True when a petty cash bank post may go ahead. It first reloads pettycashBal for the
    ''' prompt and refuses a date whose petty cash day is closed. When the last entered day is
    ''' earlier than the chosen date, the user must agree to carry the balance forward. Any
    ''' exception shows its message and returns False.
    ''' </summary>
    Private Function checkPettyCashBank() As Boolean
        Try


            PettyCashBalance()

            ' The chosen date is captured before selectLastDayBank runs, because that routine
            ' moves dtpDate to da2. Example: last day the 3rd, chosen the 5th: the picker shows
            ' the 3rd during the prompt, and a Yes puts the 5th back.
            todayDate = dtpDate.Value.Date
            Dim dss As New daystartamount
            dayClosed = dss.PettyCashDayClose(dtpDate.Value.Date)
            If dayClosed Then
                MsgBox("Petty cash for this day closed")
                checkPettyCashBank = False
                Exit Function
            End If

            selectLastDayBank()
            ' When da2 is on or after the chosen date, no prompt appears and the picker is left at
            ' da2. If da2 is later, that later date is used.
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" & _
                          vbNewLine & "Current Balance: " & pettycashBal & " all previous days will be closed.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                          "Petty Cash Balance") = MsgBoxResult.Yes Then
                    dtpDate.Value = todayDate
                    checkPettyCashBank = True
                    Exit Function
                Else
                    checkPettyCashBank = False
                    Exit Function

                End If
            Else
                checkPettyCashBank = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Petty Cash Balance")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Sets da2 to the later of the last petty cash day and the last float day. Each branch leaves
    ''' dtpDate holding da2. On an exception da2 keeps its previous value.
    ''' </summary>
    Private Sub selectLastDayBank()
        Try

            Dim dss As New daystartamount
            da = dss.selectpettycashLastDay(1).pettycashday
            da1 = dss.selectLastFloat.pettycashday
            If da < da1 Then
                da2 = da1
            Else
                da2 = da
            End If

            If da2 = todayDate Then
                dtpDate.Value = todayDate
            ElseIf da2 < todayDate Then

                dtpDate.Value = da2
            ElseIf da2 > todayDate Then
                dtpDate.Value = da2
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The cash panel's counterpart of checkPettyCashBank. It reads and resets dtpCashDate through
    ''' selectLastDayCash, with the same closed-day refusal and carry-forward prompt.
    ''' </summary>
    Private Function checkPettyCashCash() As Boolean
        Try

            PettyCashBalance()
            todayDate = dtpCashDate.Value.Date
            Dim dss As New daystartamount
            dayClosed = dss.PettyCashDayClose(dtpCashDate.Value.Date)
            If dayClosed Then
                MsgBox("Petty cash for this day closed")
                checkPettyCashCash = False
                Exit Function
            End If

            selectLastDayCash()
            If da2 < todayDate Then
                If MsgBox("Last date entered is " & da2 & ". Do you want to reset the Petty Cash Balance and carry balance forward to " & todayDate & " ?" & _
                          vbNewLine & "Current Balance: " & pettycashBal & " all previous days will be closed.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                          "Petty Cash Balance") = MsgBoxResult.Yes Then
                    dtpCashDate.Value = todayDate
                    checkPettyCashCash = True
                    Exit Function
                Else
                    checkPettyCashCash = False
                    Exit Function

                End If
            Else
                checkPettyCashCash = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Petty Cash Balance")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Same date choice as selectLastDayBank, but it writes the result to dtpCashDate.
    ''' </summary>
    Private Sub selectLastDayCash()
        Try

            Dim dss As New daystartamount
            da = dss.selectpettycashLastDay(1).pettycashday
            da1 = dss.selectLastFloat.pettycashday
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
    ''' Checks run in this order before anything is posted: bank rate, distinct banks, a source
    ''' bank, a description of at least three characters, a direction, an amount, then the petty
    ''' cash day check. The user confirms last. Example: the rate panel is shown and txtBankRate is
    ''' empty; the empty text counts as 1, so the post is refused.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If pnlBankRate.Visible And CDec(IIf(txtBankRate.Text = "", 1, txtBankRate.Text)) = 1 Then
            MsgBox("Please enter Bank Rate")
            Exit Sub
        End If
        ' This local shadows the type field and only feeds the confirmation text; updateinfo sets
        ' the field itself.
        Dim type As String = ""
        ' With no bank clicked and a non-bank counter-account, both ids are 0, so this "Same
        ' banks" message appears before the bankid check below.
        If checkBankID = bankid Then
            MsgBox("Same banks")
            Exit Sub
        End If

        If bankid = 0 Then
            MsgBox("Please select bank to Transfer from")
            Exit Sub
        End If
        If rbCredit.Checked Then
            type = rbCredit.Text
        Else
            type = rbDebit.Text

        End If

        If txtAmtDescription.Text.Length < 3 Then
            MsgBox("Please give a details for the balance update", MsgBoxStyle.Information, "Balance Update")
            Exit Sub
        End If
        If Not rbDebit.Checked And Not rbCredit.Checked Then
            errors()
            Exit Sub
        End If
        If txtNewBalance.Text.Length = 0 Then
            Exit Sub
        End If

        ' Only a counter-account named Petty Cash, in any letter case, triggers the petty cash day
        ' checks.
        If accountItemName.ToLower = ("Petty Cash".ToLower) Then
            reset = checkPettyCashBank()
            If reset = False Then
                Exit Sub
            End If
        End If

        If MsgBox("Is the date correct? " & vbNewLine & " Are you sure you want to enter the " & type & " transaction?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Bank Balance") = MsgBoxResult.Yes Then

            Try


                ' updateinfo catches its own errors, so cleaner runs after every confirmed
                ' attempt. It also clears updateType, which ends opening-balance mode.
                updateinfo()
                cleaner()

            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Shows the error icon on rbDebit while neither direction is checked, and clears it otherwise.
    ''' </summary>
    Private Sub errors()
        If Not rbDebit.Checked And Not rbCredit.Checked Then
            ErrorProvider1.SetError(rbDebit, "Please select update type")
            Exit Sub
        Else
            ErrorProvider1.SetError(rbDebit, "")
        End If
    End Sub
    ''' <summary>
    ''' Resets the bank panel for the next entry. The Update button stays disabled until the amount
    ''' text changes again.
    ''' </summary>
    Private Sub cleaner()
        txtNewBalance.Text = ""
        transid = 0
        txtAmtDescription.Text = ""
        btnUpdate.Enabled = False
        updateType = ""
        CboTransfer.Enabled = True
    End Sub
    ''' <summary>
    ''' Zeroing the four ids means a new cash post needs a fresh selection in cboCashTransfer.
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
    ''' Builds a bank transaction from the amount, the selected bankid and the shared debit and
    ''' credit fields. The type string depends on direction: debit gives "Opening Balance" only when
    ''' updateType is "Freight Opening Balance", otherwise "Debit Bank", and credit gives "Credit
    ''' Bank". A non-numeric amount or rate throws in CDec; the Catch then ends the step with
    ''' nothing posted.
    ''' </summary>
    Private Sub updateinfo()

        Try


            Dim descriptions As String = ""
            Dim banktrans As New banktransactions(0, 0, Nothing, Nothing, Nothing)
            Dim banks As New bank(bankid, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            ' An empty rate counts as 1, the same rule btnUpdate_Click and txtBankRate_TextChanged
            ' use.
            BankRate = CDec(IIf(txtBankRate.Text = "", 1, txtBankRate.Text))

            banktrans.bankbalance = CDec(txtNewBalance.Text)
            banktrans.mybank = banks
            descriptions = txtAmtDescription.Text.Trim.ToUpper
            If rbDebit.Checked Then
                If updateType = "Freight Opening Balance" Then
                    type = "Opening Balance"
                Else
                    type = "Debit Bank"
                End If
            Else
                type = "Credit Bank"
            End If
            If txtChequeNumberBankTrans.Text.Length = 0 Then
                banktrans.ChequeNo = "NO CHEQUE"
            Else
                banktrans.ChequeNo = txtChequeNumberBankTrans.Text
            End If

            ' The second bank of a transfer travels in banktransid; it is zero for non-bank
            ' counter-accounts.
            banktrans.banktransid = checkBankID
            banktrans.TransDate = dtpDate.Value.Date
            If banktrans.Editbankbalance(auser.userid, type, descriptions, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID, 1, DraccType, CraccType, FAssetID, BankRate, checkBankID, 1) = True Then
                MsgBox("Bank Balance updated", MsgBoxStyle.Information, "Sterling Bank Balance")
                txtNewBalance.Enabled = False
                ' After a successful post, the sterling cash balance, the bank account balance and
                ' the bank list are all reloaded.
                cashSterlingBalance()
                ChequeSterlingBalance()
                newBalance()
            Else
                MsgBox("Error Updating")
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Shows the sterling cash balance and keeps its cashtransid in cashAccountID.
    ''' FreightLocalCashBalance and cboCashType_SelectedIndexChanged write the same field, so the
    ''' last call decides its value.
    ''' </summary>
    Private Sub cashSterlingBalance()
        Dim cashtrans As New cashtransactions
        cashtrans = cashtrans.selectSterlingcashbalance()
        txtCashInHand.Text = cashtrans.cashbalance
        cashAccountID = cashtrans.cashtransid
    End Sub

    Private Sub FreightLocalCashBalance()
        Dim cashtrans As New cashtransactions
        cashtrans = cashtrans.selectFreightLocalCashBalance()
        txtLocalFrieghtCash.Text = cashtrans.cashbalance
        cashAccountID = cashtrans.cashtransid
    End Sub
    Private Sub ChequeSterlingBalance()
        Dim cash As New cashtransactions
        cash = cash.selectSterlingBankAccount()
        lblBankBalance.Text = cash.cashbalance
    End Sub

    ''' <summary>
    ''' eRate is the multiplier used by the local-conversion preview in txtNewBalance_TextChanged.
    ''' </summary>
    Private Sub defaultFreightCurrency()
        Dim freightcurr As New freightcurrency
        freightcurr = freightcurr.DefaultFreightSetUpCurrency()
        freightCurrency = freightcurr.currencysymbol
        eRate = freightcurr.exchangerate
    End Sub
    ''' <summary>
    ''' The local currency name labels both the bank and the cash local-currency fields; LocalCurrID
    ''' is kept alongside.
    ''' </summary>
    Private Sub loadLocalCurr()
        Dim currencys As New currency()
        currencys = currencys.selectcurrency()
        LocalCurrID = currencys.currencyid
        Me.lblLocalCurrency.Text = currencys.currencyname
        Me.lblLocalCashCurrency.Text = currencys.currencyname
    End Sub
    ''' <summary>
    ''' Setting rbDebit and rbCashDebit raises their CheckedChanged handlers when the value changes,
    ''' and those handlers fill the transfer combos. defaultFreightCurrency runs last, so eRate and
    ''' the currency label are set only after everything else has loaded.
    ''' </summary>
    Private Sub addBankDeposit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            newBalance()
            loadLocalCurr()
            loadCashTypes()
            cashSterlingBalance()
            ChequeSterlingBalance()
            FreightLocalCashBalance()
            Me.rbDebit.Checked = True

            Me.rbCashDebit.Checked = True
            loadCrTransaction()
            loadDrTransaction()
            defaultFreightCurrency()
            lblCurrency.Text = freightCurrency
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds lvBank from selectbank, one row per bank. Columns are: 0 name, 1 formatted balance,
    ''' 2 account type, 3 currency symbol, 4 account id, 5 bankid, 6 freightcurrencyid, 7 account's
    ''' accountType. lvBank_Click reads these by index, so the order must stay in step. Balances are
    ''' also summed by currency symbol.
    ''' </summary>
    Private Sub newBalance()
        Try
            Dim sbank As New bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            Dim bankArrayc As ArrayList
            Dim pounds As Decimal = 0
            Dim ghc As Decimal = 0
            Dim savAmtL1 As Decimal = 0
            lvBank.Items.Clear()
            bankArrayc = sbank.selectbank()

            If bankArrayc Is Nothing OrElse bankArrayc.Count = 0 Then
                Exit Sub
            End If

            For Each bank As bank In bankArrayc
                Dim item1 As New ListViewItem(bank.Name)
                With item1.SubItems
                    ' The "#,##0.00" format adds group separators, for example 12345.5 becomes
                    ' "12,345.50". lvBank_Click converts it back with CDec under the current
                    ' culture.
                    .Add(bank.AccountBalance.ToString("#,##0.00"))
                    .Add(bank.Accounttype)
                    .Add(bank.Currency.currencysymbol)
                    .Add(bank.AccountItem.Account.accountId)
                    .Add(bank.bankid)
                    .Add(bank.Currency.freightcurrencyid)
                    .Add(bank.AccountItem.Account.accountType)
                End With
                item1.Tag = bank
                lvBank.Items.Add(item1)

                ' Only "£" goes to the pound total, and only "GHC" or "GH¢" to the cedi total;
                ' banks in any other currency are listed but not totalled.
                If bank.Currency.currencysymbol = "£" Then
                    pounds += bank.AccountBalance
                    Me.lblPCurr.Text = bank.Currency.currencysymbol
                ElseIf bank.Currency.currencysymbol = "GHC" Or bank.Currency.currencysymbol = "GH¢" Then
                    ghc += bank.AccountBalance
                    Me.lblGCurr.Text = bank.Currency.currencysymbol
                End If

            Next

            Me.lblPounds.Text = pounds
            Me.lblGHC.Text = ghc
            ' In opening-balance mode the pound total goes to checkAmt and zero to savAmt, since
            ' savAmtL1 is never changed here.
            If updateType = "Opening Balance" Then
                checkAmt = pounds
                savAmt = savAmtL1
            End If
            ' A single bank is picked automatically. Unlike lvBank_Click, this does not set
            ' bankAccType or enable pnlDrCr.
            If lvBank.Items.Count = 1 Then
                Dim item As ListViewItem = lvBank.Items(0)
                lblBankName.Text = item.SubItems(0).Text
                balance = CDec(item.SubItems(1).Text)
                bankid = CInt(item.SubItems(5).Text)
                bnkAccountItem = CShort(item.SubItems(4).Text)
                BankCurrID = CShort(item.SubItems(6).Text)
            End If


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads the petty cash record. Its id goes to PettyCashAccountItemID and its balance is shown
    ''' in the carry-forward prompt.
    ''' </summary>
    Private Sub PettyCashBalance()
        Dim cashtrans As New cashtransactions
        cashtrans = cashtrans.selectPettyCashbalance(1)
        PettyCashAccountItemID = cashtrans.cashtransid
        pettycashBal = cashtrans.cashbalance
    End Sub
    ''' <summary>
    ''' CboTransfer holds the "from" list when debiting and the "to" list (loadTransferTo) when
    ''' crediting; the cash combo follows the same pattern.
    ''' </summary>
    Private Sub loadTransferFrom()

        Dim ls As New loadsticombos
        ls.loadFreightTransferFromAccount(CboTransfer)

    End Sub
    Private Sub loadDrTransaction()

        Dim ls As New loadsticombos
        ls.loadFreightTransactionAccount(CboDrTransaction)

    End Sub
    Private Sub loadCrTransaction()

        Dim ls As New loadsticombos
        ls.loadFreightTransactionAccount(CboCrTransaction)

    End Sub
    Private Sub loadCashTransferFrom()

        Dim ls As New loadsticombos
        ls.loadFreightTransferFromAccount(cboCashTransfer)

    End Sub
    Private Sub loadCashTypes()

        Dim ls As New loadsticombos
        ls.loadFreightCashAssets(cboCashType)

    End Sub
    Private Sub loadTransferTo()

        Dim ls As New loadsticombos
        ls.loadFreightTransferToAccount(CboTransfer)

    End Sub
    Private Sub loadCashTransferTo()

        Dim ls As New loadsticombos
        ls.loadFreightTransferToAccount(cboCashTransfer)

    End Sub
    Private Sub worker_Tick(sender As System.Object, e As System.EventArgs) Handles worker.Tick
    End Sub
    ''' <summary>
    ''' Only rbDebit's event is handled, but checking rbCredit unchecks rbDebit and raises it too,
    ''' so the ElseIf covers the credit direction. Crediting needs a bank first; without one the
    ''' message shows and the combo keeps its old list. Opening-balance mode fixes the combo text
    ''' and locks it.
    ''' </summary>
    Private Sub rbDebit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDebit.CheckedChanged
        CboTransfer.Enabled = True
        If Me.rbDebit.Checked Then
            lblTransfer.Text = "Transfer From (Cr):"
            loadTransferFrom()
            If updateType = "Opening Balance" Then
                CboTransfer.Text = " : " & "Opening Balance" & " : "
                CboTransfer.Enabled = False
            Else
                CboTransfer.Enabled = True
            End If

        ElseIf Me.rbCredit.Checked Then
            If bankid = 0 Then
                MsgBox("Please select bank to Transfer To")
                Exit Sub
            Else

                lblTransfer.Text = "  Transfer To (Dr):"
                loadTransferTo()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Refreshes only eRate, leaving the freight currency symbol and label unchanged.
    ''' </summary>
    Private Sub defaultCurrency()
        Dim sc As New freightcurrency
        sc = sc.DefaultFreightSetUpCurrency
        eRate = sc.exchangerate

    End Sub
    ''' <summary>
    ''' Enables Update and previews a converted amount. When the bank is Freight Local Assets and
    ''' the counter side is Freight Sterling Assets, the amount times eRate is shown. Example: 100
    ''' at eRate 2.5 shows 250. Otherwise the preview and rate panel are hidden and the rate goes
    ''' back to 1. If the bank-rate panel is showing, the preview uses BankRate instead.
    ''' </summary>
    Private Sub txtNewBalance_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNewBalance.TextChanged
        btnUpdate.Enabled = True

        If bankAccType = "Freight Local Assets" And DraccType = "Freight Sterling Assets" Then
            pnlLocalConvert.Visible = True
            lblConvertedAmtDue.Text = IIf(txtNewBalance.Text = "", 0, txtNewBalance.Text) * eRate
        ElseIf bankAccType = "Freight Local Assets" And CraccType = "Freight Sterling Assets" Then
            pnlLocalConvert.Visible = True
            lblConvertedAmtDue.Text = IIf(txtNewBalance.Text = "", 0, txtNewBalance.Text) * eRate
        Else
            pnlLocalConvert.Visible = False
            ' Writing the text raises txtBankRate_TextChanged, which sets BankRate back to 1.
            txtBankRate.Text = 1
            pnlBankRate.Visible = False
        End If

        If Me.pnlBankRate.Visible Then
            pnlLocalConvert.Visible = True
            lblConvertedAmtDue.Text = IIf(txtNewBalance.Text = "", 0, txtNewBalance.Text) * BankRate

        End If
    End Sub
    ''' <summary>
    ''' Debiting the bank makes the chosen item the credit side and the bank the debit side;
    ''' crediting swaps them. The bank side gets only its account id from bnkAccountItem (list
    ''' column 4) and item id 0. Every id is cleared first, so no value from the previous choice
    ''' carries over.
    ''' </summary>
    Private Sub CboTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboTransfer.SelectedIndexChanged

        Try
            CrAccountID = 0
            CrAccountItemID = 0
            DrAccountID = 0
            DrAccountItemID = 0
            accType = ""


            If Me.rbDebit.Checked Then

                CrAccountID = CType(CboTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = CType(CboTransfer.SelectedItem, accountItem).accountItemId
                accType = CType(CboTransfer.SelectedItem, accountItem).Account.accountType
                CraccType = accType
                DrAccountID = bnkAccountItem
                DraccType = bankAccType

            Else

                accType = CType(CboTransfer.SelectedItem, accountItem).Account.accountType
                DrAccountID = CType(CboTransfer.SelectedItem, accountItem).Account.accountId
                DrAccountItemID = CType(CboTransfer.SelectedItem, accountItem).accountItemId
                CrAccountID = bnkAccountItem
                DraccType = accType
                CraccType = bankAccType
            End If
            accountItemName = CType(CboTransfer.SelectedItem, accountItem).accountItemName
            AccountName = CType(CboTransfer.SelectedItem, accountItem).Account.accountName
            ' An item with no name of its own is labelled by its account name.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If
            ' VB's And binds tighter than Or, so this reads as Freight Local Cash with a
            ' local-assets type on either side.
            If accountItemName = "Freight Local Cash" And CraccType = "Freight Local Assets" Or accountItemName = "Freight Local Cash" And DraccType = "Freight Local Assets" Then
                lblCurrency.Text = lblLocalCurrency.Text
            Else
                lblCurrency.Text = freightCurrency
            End If
            Dim load As New loadsticombos
            ' When the counter-account is a bank account, its banks are listed and the first one
            ' becomes checkBankID until cboTransferToBank changes. In debit mode DrAccountID holds
            ' the clicked bank's account id, so bankAccID takes the counter side's id, and the
            ' reverse applies in credit mode.
            If accountItemName.ToUpper = ("Sterling Bank Account").ToUpper Or accountItemName.ToUpper = ("Freight Local Account").ToUpper Then
                If DrAccountID > 0 And rbDebit.Checked = True Then
                    bankAccID = CrAccountID
                ElseIf CrAccountID > 0 And rbCredit.Checked = True Then
                    bankAccID = DrAccountID
                End If
                load.loadFreightBanks(cboTransferToBank, bankAccID)
                checkBankID = CType(cboTransferToBank.SelectedItem, bank).bankid
                cboTransferToBank.Enabled = True

            Else
                cboTransferToBank.DataSource = Nothing
                cboTransferToBank.Items.Clear()
                cboTransferToBank.Enabled = False
                checkBankID = 0
            End If

            ' Fixed assets are listed using the current debit ids; in debit mode DrAccountItemID
            ' is 0 at this point.
            If AccountName.ToLower = ("Fixed Assets".ToLower) Then
                loadFixedAssets()
                cboFixedAssets.Visible = True
            Else
                cboFixedAssets.Visible = False
            End If

            ' This default description is overwritten if cboTransferToBank_SelectedIndexChanged_1
            ' fires afterwards.
            txtAmtDescription.Text = lblTransfer.Text & " " & accountItemName
            txtNewBalance.Enabled = True
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Only rbCashDebit's event is handled, but checking rbCashCredit unchecks it and raises it, so
    ''' the ElseIf covers the credit direction. The two labels swap to show which combo is the debit
    ''' side.
    ''' </summary>
    Private Sub rbCashDebit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCashDebit.CheckedChanged
        If Me.rbCashDebit.Checked Then
            lblCashTransfer.Text = "Transfer From (Cr):"
            lblCashTransfer1.Text = "Transfer To (Dr):"
            loadCashTransferFrom()
            If updateType = "Opening Balance" Then
                cboCashTransfer.Text = " : " & "Opening Balance" & " : "
                cboCashTransfer.Enabled = False
            Else
                cboCashTransfer.Enabled = True
            End If

        ElseIf Me.rbCashCredit.Checked Then
            lblCashTransfer1.Text = "Transfer From (Cr):"
            lblCashTransfer.Text = "  Transfer To (Dr):"
            loadCashTransferTo()

        End If
    End Sub
    ''' <summary>
    ''' Posts the cash transfer using the ids and names from cboCashTransfer_SelectedIndexChanged
    ''' and checkBankID as the bank. The type follows the same opening-balance rule as updateinfo.
    ''' On success cashCleaner clears the ids, so the next post needs a fresh selection, and the
    ''' sterling cash and bank balances are reloaded.
    ''' </summary>
    Private Sub updateCashinfo()
        Try


            Dim cashes As New cashtransactions

            cashes.cashbalance = CDec(txtCashTransferAmt.Text)
            If rbCashDebit.Checked Then
                If updateType = "Freight Opening Balance" Then
                    type = "Opening Balance"
                Else
                    type = "Debit Cash"
                End If
            Else
                type = "Credit Cash"

            End If


            cashes.Transdate = dtpCashDate.Value.Date
            cashes.cashtransid = checkBankID
            If cashes.editFreightCashBalance(auser.userid, type, transferAccount, DrAccountID, DrAccountItemID, CrAccountID, CrAccountItemID, DrAccountName, CrAccountName, DraccType, CraccType, txtMoreDetails.Text) Then
                MsgBox("Cash Balance updated", MsgBoxStyle.Information, "Cash Balance")
                txtCashTransferAmt.Enabled = False
                cashCleaner()
                cashSterlingBalance()
                ChequeSterlingBalance()

                btnCashTransfer.Enabled = False
            Else
                MsgBox("Error Updating")
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds debit and credit account items from the shared fields, normally filled by
    ''' CboDrTransaction and CboCrTransaction. A later selection in the bank or cash panel
    ''' overwrites those fields before this runs. After a success the amount box and button stay
    ''' disabled until another credit account is chosen.
    ''' </summary>
    Private Sub LedgerTransaction()
        Try
            Dim trans As New transaction()

            trans.transAmount = CDec(txtTransactionAmt.Text)
            trans.transDate = dtpTransactionDate.Value.Date
            trans.transDescription = txtTransactionDetails.Text
            trans.DrAccountItem = New accountItem(DrAccountItemID, DraccountItemName, "", 0, New account(DrAccountID, DrAccountName, DraccType, 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), "")
            trans.CrAccountItem = New accountItem(CrAccountItemID, CraccountItemName, "", 0, New account(CrAccountID, CrAccountName, CraccType, 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), "")
            trans.User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, _
                                           True, True, True, False, False, False, False, False, False, _
                                           False, False, False, False, False, False, False, False, False, False, False, False, _
                                           True, True, False, True, True, False, False, False, False, False, False, _
                                           False, False, False, False, False, False)

            If trans.AddFreightTransaction Then
                MsgBox("Transaction Updated", MsgBoxStyle.Information, "Transaction Update")
                txtTransactionAmt.Enabled = False
                btnLedgerTransaction.Enabled = False
            Else
                MsgBox("Error Updating")
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The confirmation comes first; the direction and amount checks after it just end the step
    ''' without a message.
    ''' </summary>
    Private Sub btnCashTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCashTransfer.Click
        If MsgBox("Is the date correct? Are you sure you want commit the cash transaction?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Cash Balance") = MsgBoxResult.Yes Then
            If Not rbCashDebit.Checked And Not rbCashCredit.Checked Then
                Exit Sub
            End If

            If txtCashTransferAmt.Text.Length = 0 Then
                Exit Sub
            End If
            Try

                updateCashinfo()



            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Bound to KeyUp rather than TextChanged, so any key press in the box enables the button.
    ''' </summary>
    Private Sub txtCashTransferAmt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCashTransferAmt.KeyUp
        btnCashTransfer.Enabled = True
    End Sub
    Private Sub lnkBankBalance_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkBankBalance.LinkClicked
        newBalance()
        cashSterlingBalance()
        ChequeSterlingBalance()
    End Sub

    ''' <summary>
    ''' Overwrites PettyCashAccountItemID with the employee reimbursement id from account.
    ''' </summary>
    Private Sub EmployeeReimbursementID()
        Dim ess As New account
        PettyCashAccountItemID = ess.EmployeeReimbursementID
    End Sub

    ''' <summary>
    ''' When debiting, the cash type combo is the debit side and cboCashTransfer the credit side;
    ''' crediting swaps them. If the two account types differ, the amount box is disabled and the
    ''' step ends. The ids set so far are kept in that case.
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        CrAccountID = 0
        CrAccountItemID = 0
        DrAccountID = 0
        DrAccountItemID = 0
        DraccType = ""
        CraccType = ""
        CraccountItemName = ""
        CrAccountName = ""
        DraccountItemName = ""
        DrAccountName = ""
        Try

            If rbCashDebit.Checked = True Then

                DrAccountID = CType(cboCashType.SelectedItem, accountItem).Account.accountId
                DraccType = CType(cboCashType.SelectedItem, accountItem).Account.accountType
                DraccountItemName = CType(cboCashType.SelectedItem, accountItem).accountItemName
                DrAccountName = CType(cboCashType.SelectedItem, accountItem).Account.accountName

                CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).accountItemId
                CraccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).accountItemName
                CrAccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

                If CraccType <> DraccType Then
                    txtCashTransferAmt.Enabled = False
                    Exit Sub
                End If
            ElseIf Me.rbCashCredit.Checked = True Then

                DraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
                DrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
                DrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).accountItemId
                CrAccountID = CType(cboCashType.SelectedItem, accountItem).Account.accountId
                CrAccountID = CType(cboCashType.SelectedItem, accountItem).Account.accountId
                CraccType = CType(cboCashType.SelectedItem, accountItem).Account.accountType
                CraccountItemName = CType(cboCashType.SelectedItem, accountItem).accountItemName
                CrAccountName = CType(cboCashType.SelectedItem, accountItem).Account.accountName

                If CraccType <> DraccType Then
                    txtCashTransferAmt.Enabled = False
                    Exit Sub
                End If

            End If

            ' Item names, when present, replace the account names passed to editFreightCashBalance
            ' and tested below.
            If CraccountItemName.Length > 0 Then
                CrAccountName = CraccountItemName
            Else
                CrAccountName = CrAccountName
            End If
            If DraccountItemName.Length > 0 Then
                DrAccountName = DraccountItemName
            Else
                DrAccountName = DrAccountName
            End If

            ' This direction test reads the bank panel's rbDebit and rbCredit. bankAccID keeps its
            ' earlier value when neither condition holds.
            If DrAccountID > 0 And rbDebit.Checked = True Then
                bankAccID = CrAccountID
            ElseIf CrAccountID > 0 And rbCredit.Checked = True Then
                bankAccID = DrAccountID
            End If

            Dim load As New loadsticombos
            ' A bank account on either side fills cboCashBank, and its first bank becomes
            ' checkBankID; otherwise the bank combo is emptied and checkBankID goes back to 0.
            If CrAccountName.ToUpper = "Sterling Bank Account".ToUpper Or DrAccountName.ToUpper = "Sterling Bank Account".ToUpper _
                Or DrAccountName.ToUpper = "Freight Local Account".ToUpper Or CrAccountName.ToUpper = "Freight Local Account".ToUpper Then

                load.loadFreightBanks(cboCashBank, bankAccID)
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                cboCashBank.Enabled = True
            Else
                cboCashBank.DataSource = Nothing
                cboCashBank.Items.Clear()
                cboCashBank.Enabled = False
                checkBankID = 0
            End If

            ' accountItemName is set by the bank panel's CboTransfer handler, so the cash post
            ' carries that panel's last choice.
            transferAccount = accountItemName

            txtCashTransferAmt.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkCashStatement_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCashStatement.LinkClicked
        Dim aCashStatement As New UIFreightCashTransactions
        aCashStatement.Show()
    End Sub

    ''' <summary>
    ''' A manual bank choice replaces the first-bank default set when the list was loaded.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets the ledger debit side. These fields are shared, so the bank and cash panels also
    ''' overwrite them.
    ''' </summary>
    Private Sub CboDrTransaction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboDrTransaction.SelectedIndexChanged
        DrAccountID = 0
        DrAccountItemID = 0
        accType = ""


        DraccType = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountType
        DrAccountID = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountId
        DrAccountItemID = CType(CboDrTransaction.SelectedItem, accountItem).accountItemId
        DraccountItemName = CType(CboDrTransaction.SelectedItem, accountItem).accountItemName
        DrAccountName = CType(CboDrTransaction.SelectedItem, accountItem).Account.accountName
        Dim load As New loadsticombos

        If DraccountItemName.Length > 0 Then
            DraccountItemName = DraccountItemName
        Else
            DraccountItemName = DrAccountName
        End If
    End Sub

    ''' <summary>
    ''' Choosing the same text as the debit combo keeps focus here and leaves the earlier credit
    ''' values. A different account fills the credit side and enables posting.
    ''' </summary>
    Private Sub CboCrTransaction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCrTransaction.SelectedIndexChanged
        If CboCrTransaction.Text = CboDrTransaction.Text Then
            CboCrTransaction.Focus()
            Exit Sub
        End If
        CrAccountID = 0
        CrAccountItemID = 0

        CraccType = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountType
        CrAccountID = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountId
        CrAccountItemID = CType(CboCrTransaction.SelectedItem, accountItem).accountItemId
        CraccountItemName = CType(CboCrTransaction.SelectedItem, accountItem).accountItemName
        CrAccountName = CType(CboCrTransaction.SelectedItem, accountItem).Account.accountName
        Dim load As New loadsticombos

        btnLedgerTransaction.Enabled = True
        txtTransactionAmt.Enabled = True
        If CraccountItemName.Length > 0 Then
            CraccountItemName = CraccountItemName
        Else
            CraccountItemName = CrAccountName
        End If

    End Sub
    Private Sub btnLedgerTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLedgerTransaction.Click
        If MsgBox("Is the date  and Amount correct? Are you sure you want commit the transaction?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Update Cash Balance") = MsgBoxResult.Yes Then
            LedgerTransaction()
        End If

    End Sub
    ''' <summary>
    ''' Fills cboFixedAssets filtered by the current debit account and item ids.
    ''' </summary>
    Private Sub loadFixedAssets()
        Dim ls As New loadsticombos
        ls.loadFixedAssets(DrAccountID, DrAccountItemID, cboFixedAssets)

    End Sub
    ''' <summary>
    ''' Each selection change appends another " - asset" suffix to the existing description, and
    ''' keeps the asset id for Editbankbalance.
    ''' </summary>
    Private Sub cboFixedAssets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFixedAssets.SelectedIndexChanged
        Try


            txtAmtDescription.Text = txtAmtDescription.Text & " - " & cboFixedAssets.Text
            FAssetID = CType(cboFixedAssets.SelectedItem, fixedasset).assetID
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads the chosen bank's fields from the list columns by position (see newBalance) and
    ''' enables the debit/credit panel. This must happen before CboTransfer is used, because that
    ''' handler copies bnkAccountItem and bankAccType.
    ''' </summary>
    Private Sub lvBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvBank.Click
        If lvBank.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim item As ListViewItem = lvBank.SelectedItems(0)
        lblBankName.Text = item.SubItems(0).Text
        balance = CDec(item.SubItems(1).Text)
        bankid = CInt(item.SubItems(5).Text)
        bnkAccountItem = CShort(item.SubItems(4).Text)
        bankAccType = item.SubItems(7).Text
        BankCurrID = CShort(item.SubItems(6).Text)
        pnlDrCr.Enabled = True
        lblCurrency.Text = item.SubItems(3).Text
    End Sub
    Private Sub lnkAddBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkAddBank.LinkClicked
        AddBank.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs only on a user choice. When the second bank's currency differs from the clicked bank's,
    ''' the rate panel appears, and btnUpdate_Click then demands a rate other than 1. Example:
    ''' BankCurrID 1 and bank2CurrID 2 show the panel. Only txtNewBalance_TextChanged's else branch
    ''' hides it again.
    ''' </summary>
    Private Sub cboTransferToBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTransferToBank.SelectionChangeCommitted
        Try


            checkBankID = CType(cboTransferToBank.SelectedItem, bank).bankid
            bank2CurrID = CType(cboTransferToBank.SelectedItem, bank).Currency.freightcurrencyid

            If BankCurrID <> bank2CurrID Then
                pnlBankRate.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Arrow keys move the selection, so the click logic is rerun to follow it.
    ''' </summary>
    Private Sub lvBank_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvBank.KeyUp
        lvBank_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Keeps the cash type's account id in cashAccountID and unlocks the transfer combo.
    ''' </summary>
    Private Sub cboCashType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashType.SelectedIndexChanged
        cashAccountID = CType(cboCashType.SelectedItem, accountItem).Account.accountId
        cboCashTransfer.Enabled = True
    End Sub
    ''' <summary>
    ''' An empty box counts as 1, and non-numeric text throws here.
    ''' </summary>
    Private Sub txtBankRate_TextChanged(sender As Object, e As EventArgs) Handles txtBankRate.TextChanged
        BankRate = CDec(IIf(txtBankRate.Text = "", 1, txtBankRate.Text))
    End Sub

    ''' <summary>
    ''' Fires on every index change, including list reloads, and replaces the description built in
    ''' CboTransfer_SelectedIndexChanged.
    ''' </summary>
    Private Sub cboTransferToBank_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboTransferToBank.SelectedIndexChanged
        txtAmtDescription.Text = lblTransfer.Text & " " & cboTransferToBank.Text
    End Sub
    Private Sub lblBankStatement_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBankStatement.LinkClicked
        Dim trans As UIBankTransactions = New UIBankTransactions()
        showForm(trans)

    End Sub
    Private Sub rbCredit_CheckedChanged(sender As Object, e As EventArgs) Handles rbCredit.CheckedChanged

    End Sub
End Class
