' Records a payment against the outstanding freight principal from a chosen freight asset account.
' On load, the form shows the current liability, reads the default freight currency and its rate,
' and then fills the source-account list. Picking a source account sets the shared account fields
' and shows either the bank panels or the cash panel. Recording saves the payment through
' freightpayment and then refreshes the liability.
Imports LansaVex
Public Class UIPayFreightPrincipal
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    ''' <summary>
    ''' Credit account and item of the selected source, reset on every selection change; zero means
    ''' no usable selection, and btnRecord then skips saving.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    ''' <summary>
    ''' Chosen bank; stays 0 for cash sources because the cash branch clears it.
    ''' </summary>
    Dim bankID As Short = 0
    Dim DraccType As String = ""
    Dim creditNoteAmt As Decimal = 0

    Dim taxTableID As Short = 0
    Dim tottax As Decimal = 0

    Dim noteID As Integer
    Dim crNoteChargeAmt As Decimal = 0
    Dim crNoteTax As Decimal = 0
    ''' <summary>
    ''' Set by loadCur; loadCashTransferFrom and the invoice built in saveinfo both depend on it.
    ''' </summary>
    Dim Curr As String
    Dim FrCurrID As Short
    Dim LocalCurrency As String
    Dim FreightID As Integer

    Dim l As New loadsticombos
    Dim amtPaid As Decimal

    Dim CraccType As String = ""
    Private _ar As ArrayList = Nothing
    Private _inv As Freight = New Freight
    Private principalDue As Decimal
    Private principalAmt As Decimal
    Dim currID As Short

    ''' <summary>
    ''' Exchange rate of the default freight currency, used to show the locally converted amount.
    ''' </summary>
    Dim eRate As Decimal

    ''' <summary>
    ''' loadCur must run before loadCashTransferFrom, because the asset list is filtered by Curr.
    ''' </summary>
    Private Sub UIPayFreightPrincipals_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PricipalVariables()
        loadCur()
        loadCashTransferFrom()
    End Sub


    Private Sub loadLocalCurrency()
        Dim c As New currency
        c = c.selectcurrency
        LocalCurrency = c.currencyname

    End Sub
    Private Sub loadCur()
        Try
            Dim fc As New freightcurrency
            fc = fc.DefaultFreightSetUpCurrency
            currID = fc.freightcurrencyid
            Curr = fc.currencysymbol


            Me.lblCurrency.Text = Curr
            Me.lblCurr1.Text = Curr
            Me.lblCurr2.Text = Curr

            eRate = fc.exchangerate
            lblRate.Text = eRate

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub loadCashTransferFrom()

        Dim l As New loadsticombos
        l.loadFreightAssets(cboCashTransfer, Curr)

    End Sub

    ''' <summary>
    ''' Shows the first element of the principal summary as the total liability; any failure is
    ''' swallowed and leaves the old text in place.
    ''' </summary>
    Private Sub PricipalVariables()
        Try
            Dim fp As New freightpayment
            Dim lst As ArrayList = fp.freightPrincipalsummary
            lnkTotalFreightLiability.Text = lst(0)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboCashTransfer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' Clearing these before the casts means a failed cast, which is caught and ignored
            ' below, leaves CrAccountID at 0 and so blocks recording.
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName


            ' An item with an empty name falls back to its account name, so the name tests below
            ' still work.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If

            Dim l As New loadsticombos
            ' Names are compared case-insensitively against fixed account names; a name that
            ' matches neither branch leaves the panel visibility unchanged.
            If accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                l.loadFreightBanks(cboCashBank, CrAccountID)
                ChequeSterlingBalance()
                Me.pnlCheque.Visible = True
                Me.pnlLocalBank.Visible = True
            ElseIf accountItemName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Local Cash".ToLower Then
                cashSterlingBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = False
                Me.pnlLocalBank.Visible = False
                bankID = 0
            End If
            Me.txtAmountPaid.Enabled = True

            ' For local asset accounts the cheque and cash panels are hidden, while the local bank
            ' panel keeps whatever state the bank branch gave it.
            If CraccType = "Freight Local Assets" Then
                Me.lblCurrency.Text = Curr

                loadLocalCurrency()
                Me.lblLocalCurrency.Text = LocalCurrency

                Me.pnlCheque.Visible = False
                Me.pnlCashInHand.Visible = False
            Else

                Me.lblCurrency.Text = Curr

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cashDollarBalance()
        Dim c As New cashtransactions
        c = c.selectDollarcashbalance
        Me.lblCashInHand.Text = c.cashbalance
    End Sub
    Private Sub cashSterlingBalance()
        Dim c As New cashtransactions
        c = c.selectSterlingcashbalance
        Me.lblCashInHand.Text = c.cashbalance
    End Sub
    Private Sub ChequeSterlingBalance()
        Dim c As New cashtransactions
        c = c.selectSterlingBankAccount
        Me.lblChequeAmount.Text = c.cashbalance
    End Sub


    ''' <summary>
    ''' Called from btnRecord inside its Try, so a non-numeric amount makes CDec throw and the error
    ''' appears there as a message box.
    ''' </summary>
    Private Sub saveinfo()
        If txtAmountPaid.Text = "" Or cboCashTransfer.Text = "" Then Exit Sub

        ' For example, paying 1500 against a liability of 1200 is refused here before anything is
        ' saved.
        If CDec(txtAmountPaid.Text) > CDec(lnkTotalFreightLiability.Text) Then
            MsgBox("Amount greater than amount due")
            Exit Sub
        End If
        If accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
            If cboCashBank.Text = "" Then
                MsgBox("Select Bank")
                Exit Sub
            End If
        End If

        Try
            Dim fp As New freightpayment
            fp.amountpaid = txtAmountPaid.Text
            fp.userdetail = New User(ModMain.myuserid)
            fp.Amountdue = Me.lnkTotalFreightLiability.Text
            fp.datepaid = Me.dtpDatePaid.Value.Date
            ' One test checks AccountName rather than the item name. A source that matches neither
            ' list leaves paymentmode unset.
            If accountItemName.ToLower = "Freight Dollar Cash".ToLower Or AccountName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Local Cash".ToLower Then
                fp.paymentmode = "CASH"

            ElseIf accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                fp.paymentmode = "CHEQUE"

            End If
            ' Placeholder invoice whose only meaningful data is the freight currency id and
            ' symbol.
            fp.invoice = New freightinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, New Freight(0, 0D, New freightcurrency(currID, "", 0D, Curr, Nothing, Date.MinValue, "", ""), Nothing, Decimal.Zero, Decimal.Zero, Decimal.Zero), 0D, 0D)
            ' Only on success is the form cleared, the liability reloaded and the amount box
            ' locked until a new source is picked.
            If fp.addPrincipalPayment(bankID, CrAccountID, CrAccountItemID, CraccType, accountItemName) Then
                Cleaner()
                PricipalVariables()
                Me.txtAmountPaid.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' pnlLocalBank is not hidden here, so it stays as the last bank selection left it.
    ''' </summary>
    Private Sub Cleaner()
        Me.txtAmountPaid.Text = ""
        loadCashTransferFrom()
        Me.pnlCashInHand.Visible = False
        Me.pnlCheque.Visible = False
    End Sub

    Private Sub lnkFreightDoc_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        UINewFreight.Show()
    End Sub

    Private Sub lnkNewFreight_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        frmFreight.Show()
    End Sub

    Private Sub btnRecord_Click(sender As Object, e As EventArgs) Handles btnRecord.Click
        Try
            ' Choosing No on the date prompt abandons the save without touching any state.
            If MsgBox("Is the date correct? ", vbYesNo + MsgBoxStyle.Information, "Check Date") = MsgBoxResult.No Then
                Exit Sub
            End If


            If CrAccountID > 0 Then
                saveinfo()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub cboCashTransfer_Click(sender As Object, e As EventArgs) Handles cboCashTransfer.Click
        loadCashTransferFrom()
    End Sub

    ''' <summary>
    ''' For local assets the entered amount is converted with eRate; for example, 100 at a rate of
    ''' 1.25 shows 125, and unparsable text shows 0.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(sender As Object, e As EventArgs) Handles txtAmountPaid.TextChanged
        If CraccType = "Freight Local Assets" Then

            Me.pnlLocalConvert.Visible = True
            Dim enteredAmt As Decimal = 0
            Decimal.TryParse(txtAmountPaid.Text, enteredAmt)
            Me.lblConvertedAmtDue.Text = enteredAmt * eRate

        Else

            Me.pnlLocalConvert.Visible = False
        End If
        ' The button needs at least two characters, so a single-digit amount such as "5" cannot be
        ' recorded.
        If txtAmountPaid.TextLength > 1 Then
            Me.btnRecord.Enabled = True
        Else
            btnRecord.Enabled = False
        End If

    End Sub

    Private Sub lnkRefresh_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefresh.LinkClicked
        PricipalVariables()
    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs)
        bankID = CType(cboCashBank.SelectedItem, bank).bankid
    End Sub

    ''' <summary>
    ''' Fires only on user selection, keeping bankID in step with the chosen bank for
    ''' addPrincipalPayment.
    ''' </summary>
    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted
        bankID = CType(cboCashBank.SelectedItem, bank).bankid


    End Sub
End Class
