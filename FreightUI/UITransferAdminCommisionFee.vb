''' <summary>
''' Records a payment against one freight invoice and hands the saved payment to a receipt form. The
''' constructor fills the invoice, paid and due labels, and Load reads the local currency and the
''' default freight exchange rate into eRate. Picking a source account item fixes the debit account
''' ids, type and item name, and shows the matching cash or cheque panel and balance. Picking a bank
''' fixes bankID and the payment currency. As the amount is typed the due label is recalculated, and
''' btnAdd checks the amount against the original due before saveinfo builds and stores the payment,
''' keeps its id, clears the entry and locks the main panel.
''' </summary>
Public Class UITransferAdminCommisionFee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by loadLocalCurr and compared with bankCurrID in btnAdd to choose which amount ceiling
    ''' applies.
    ''' </summary>
    Private LocalCurrID As Int16
    ''' <summary>
    ''' Built for myuserid and attached as the user detail of every payment that saveinfo builds.
    ''' </summary>
    Private auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, _
                        False, False, False, False, False, False, False, False, False, False, False, False, _
                        False, False, False, False, False, False, True, True, False, True, True, _
                        False, False, False, False, False, False, False, False, False, False, False, False)

    Dim chequeFlag As Boolean
    Dim creditFlag As Boolean = False
    Dim invoicetype As String = ""
    Dim paymentid As Integer
    Dim AccountID As Integer
    Dim crNoteDrAccountID As Int16
    Dim crNoteDrAccountItemID As Int16 = 0
    Dim crNoteOldAmount As Decimal = 0.0
    Dim crNoteChargeID As Int16
    Dim AccountName As String = ""
    Dim accountItemName As String = ""
    ''' <summary>
    ''' DrAccountID, DrAccountItemID and DraccType come from the chosen source account item and are
    ''' passed to addfreightpayment; DraccType "Freight Local Assets" also turns on the
    ''' converted-amount display.
    ''' </summary>
    Dim DrAccountID As Int16 = 0
    Dim DrAccountItemID As Int16 = 0
    ''' <summary>
    ''' Set from the chosen bank, and reset to 0 when a cash item is chosen, so cash payments go to
    ''' addfreightpayment with no bank.
    ''' </summary>
    Dim bankID As Int16 = 0
    Dim DraccType As String = ""
    Dim creditNoteAmt As Decimal = 0.0
    Dim taxTableID As Int16 = 0
    Dim tottax As Decimal = 0.0
    Dim noteID As Integer
    Dim crNoteChargeAmt As Decimal = 0.0
    Dim crNoteTax As Decimal = 0.0
    Dim hse As New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing)
    ''' <summary>
    ''' Given to addfreightpayment as the currency id of the freight attached to the invoice.
    ''' </summary>
    Private currID As Integer
    Private CurrencyName As String
    Private invID As Integer
    Private l As New loadsticombos
    Private cID As Integer = 0
    Private cName As String = ""
    Private searchType As String = ""
    Private _ar As ArrayList = Nothing
    ''' <summary>
    ''' Stays 1.0 until defaultFreightCurrency replaces it with the default freight currency's rate.
    ''' It scales converted amounts and the ceiling for local-currency banks.
    ''' </summary>
    Private eRate As Decimal = 1.0
    Private fBankID As Integer = 0
    ''' <summary>
    ''' The freight currency id of the chosen bank, which btnAdd compares with LocalCurrID.
    ''' </summary>
    Private bankCurrID As Int16

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal pclientid As Integer, ByVal _clientname As String, ByVal pAmt As Decimal, ByVal AmtDue As Decimal, ByVal AmtPaid As Decimal, ByVal invID As Integer)
        InitializeComponent()
        ' The client, the invoice id and the amounts are kept from the arguments.
        cID = pclientid
        cName = _clientname
        Me.invID = invID
        lblInvoiceAmount.Text = pAmt
        lblAmountPaid.Text = AmtPaid
        lblAmountDue.Text = AmtDue
        ' lblOldAmountdue keeps the due amount passed in and is never recalculated while the form
        ' is open, so it is the fixed ceiling in btnAdd and KeyUp. lblAmountDue changes as the
        ' user types.
        lblOldAmountdue.Text = AmtDue

    End Sub

    ''' <summary>
    ''' Runs two Try blocks in turn. An Exit Sub in the first block ends the whole handler. A parse
    ''' error in the first block is swallowed, and control moves on to the second block, which
    ''' handles empty input.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If MsgBox("Is the date correct? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Date") = MsgBoxResult.No Then Exit Sub
            ' With no source account chosen, nothing happens.
            If cboCashTransfer.Text = "" Then Exit Sub
            ' A bank in the local currency may take the due amount times eRate. For example, due
            ' 100 and eRate 1.5 allow up to 150. Any other bank is capped at the due amount
            ' itself.
            If bankCurrID = LocalCurrID Then
                If CDec(txtAmountPaid.Text) > CDec(lblOldAmountdue.Text) * eRate Then
                    MsgBox("Cannot accept amount more than amountdue", MsgBoxStyle.Information, "")
                    txtAmountPaid.Focus()
                    Exit Sub
                End If
            Else
                If CDec(txtAmountPaid.Text) > CDec(lblOldAmountdue.Text) Then
                    MsgBox("Cannot accept amount more than amountdue", MsgBoxStyle.Information, "")
                    txtAmountPaid.Focus()
                    Exit Sub
                End If
            End If

        Catch ex As Exception

        End Try


        Try
            ' Blank labels are set to 0 so the CDec comparisons below can parse them.
            If lblAmountDue.Text = "" Then
                lblAmountDue.Text = 0
            End If
            If lblAmountPaid.Text = "" Then
                lblAmountPaid.Text = 0
            End If
            ' An empty or zero amount only sets a message and is never saved.
            If txtAmountPaid.Text = "" Or txtAmountPaid.Text = "0" Or CDec(txtAmountPaid.Text) = 0 Then
                Me.lblMessage.Text = "Please enter amount paid"
                Exit Sub
            Else
                ' An amount below the current due, which is a part payment, needs a Yes before
                ' saving. An equal or larger amount is saved at once.
                If CDec(txtAmountPaid.Text.Trim) < CDec(Me.lblAmountDue.Text) Then
                    If MsgBox("Please check amount entered, continue?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Amount") = MsgBoxResult.No Then
                        Exit Sub
                    Else
                        saveinfo()
                    End If
                Else
                    saveinfo()
                End If
            End If
        Catch ex As Exception

        End Try




    End Sub
    Private Sub saveinfo()

        Try

            ' Saves when either the invoice id or the original due is nonzero.
            If invID <> 0D Or CDec(lblOldAmountdue.Text) <> 0.0 Then

                Dim _freightpayment As New LansaVex.freightpayment(0, 0, 0, 0, #12:00:00 AM#, Nothing, "", Nothing, Nothing, Nothing, "")
                _freightpayment.amountpaid = CDec(txtAmountPaid.Text)
                _freightpayment.userdetail = auser
                _freightpayment.Amountdue = CDec(lblOldAmountdue.Text)
                _freightpayment.datepaid = dtpDatePaid.Value.Date
                ' The payment mode comes from the source item name, compared without regard to
                ' case. Names other than these four leave paymentmode as the constructor set it.
                If accountItemName.ToLower = "Freight Sterling Cash".ToLower Or accountItemName.ToLower = "Freight Local Cash".ToLower Then
                    _freightpayment.paymentmode = "CASH"
                ElseIf accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                    _freightpayment.paymentmode = "CHEQUE"
                End If
                ' The invoice is passed by id only, with a freight whose currency carries currID
                ' and the currency symbol shown in lblCurrency.
                _freightpayment.invoice = New LansaVex.freightinvoice(invID, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, New LansaVex.Freight(0, 0, New LansaVex.freightcurrency(currID, "", 0, lblCurrency.Text, Nothing, Nothing, "", ""), Nothing, 0, 0, 0, "", 0, Nothing, 0, 0, 0, 0, "", Nothing, Nothing, 0, 0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0), 0, 0)
                ' A cheque is attached to every payment, including cash ones, holding whatever is
                ' in txtChequeNo.
                Dim cq As New LansaVex.chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                _freightpayment.cheque = cq
                Dim _p As New LansaVex.freightpayment(0, 0, 0, 0, #12:00:00 AM#, Nothing, "", Nothing, Nothing, Nothing, "")
                _p = _freightpayment.addfreightpayment(bankID, DrAccountID, DrAccountItemID, DraccType, accountItemName)
                ' On success the payment id is kept for the receipt, and the form is cleared and
                ' locked. A Nothing result, whose error addfreightpayment has already shown,
                ' leaves every entry in place.
                If _p IsNot Nothing Then
                    paymentid = _p.freightpaymentid
                    cleaner()
                    pnlMain.Enabled = False
                Else

                End If


            End If

        Catch ex As Exception
            ' Any exception raised while building or saving ends here with this message, and the
            ' form is left as it was.
            MsgBox("The payment was not saved", MsgBoxStyle.Information, "Payment")
        End Try

    End Sub
    ''' <summary>
    ''' Resets the typed amount, the due and paid labels, and the invoice id, and hides the cheque
    ''' panel. The invoice amount and lblOldAmountdue are left as they were.
    ''' </summary>
    Private Sub cleaner()
        txtAmountPaid.Text = ""
        lblAmountDue.Text = 0
        lblAmountPaid.Text = ""
        invID = "0"
        pnlCheque.Visible = False

    End Sub

    ''' <summary>
    ''' Due is the invoice amount minus the sum of paid and typed, with a blank invoice or blank
    ''' entry counted as 0. Both outer branches compute it the same way, so an overpayment shows a
    ''' negative due. Non-numeric input throws and is swallowed, which leaves the labels unchanged.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            If CDec(lblAmountPaid.Text) + CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) > CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) Then
                If DraccType = "Freight Local Assets" Then
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))
                    ' For local assets the converted due repeats the sum at eRate. For example,
                    ' invoice 500, paid 200, typed 100 and eRate 2 give due 200 and converted 1000
                    ' - (400 + 200) = 400.
                    lblConvertedAmtDue.Text = (CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) * eRate) - ((CDec(lblAmountPaid.Text) * eRate) + ((IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text) * eRate)))
                Else
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))
                End If

            ElseIf CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) + CDec(lblAmountPaid.Text) > CDec(lblInvoiceAmount.Text) Then

            Else

                If DraccType = "Freight Local Assets" Then
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))
                    lblConvertedAmtDue.Text = (CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) * eRate) - ((CDec(lblAmountPaid.Text) * eRate) + ((IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text) * eRate)))
                Else
                    lblAmountDue.Text = CDec(IIf(lblInvoiceAmount.Text = "", 0, lblInvoiceAmount.Text)) - (CDec(lblAmountPaid.Text) + IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text))
                End If
            End If

            ' Add is enabled once any source item is chosen, or when the item name is ORIGIN,
            ' whatever the amount.
            If cboCashTransfer.Text.Length > 0 Or accountItemName.ToLower = "ORIGIN".ToLower Then
                Me.btnAdd.Enabled = True
            Else
                Me.btnAdd.Enabled = False
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blank input becomes 0 and disables Add. The due is clamped at 0: invoice 500, paid 200 and
    ''' typed 400 give 0 rather than -100.
    ''' </summary>
    Private Sub txtAmountPaid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            If txtAmountPaid.Text = "" Then
                txtAmountPaid.Text = 0
                btnAdd.Enabled = False

            Else
                btnAdd.Enabled = True
            End If
            If CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text) >= CDec(lblInvoiceAmount.Text) Then
                Me.lblAmountDue.Text = 0
            ElseIf CDec(txtAmountPaid.Text) + CDec(lblAmountPaid.Text) < CDec(lblInvoiceAmount.Text) Then
                Me.lblAmountDue.Text = CDec(lblInvoiceAmount.Text) - (CDec(lblAmountPaid.Text) + CDec(txtAmountPaid.Text))

            End If

            ' An amount above the original due is rejected and cleared. Zero or a negative amount
            ' keeps Add disabled.
            If (CDec(txtAmountPaid.Text) > CDec(lblOldAmountdue.Text)) Then
                MsgBox("Cannot accept amount more than amount due", MsgBoxStyle.Information, "Payment")
                txtAmountPaid.Text = ""
                txtAmountPaid.Focus()
                btnAdd.Enabled = False
                Exit Sub
            ElseIf CDec(txtAmountPaid.Text) <= 0 Then
                btnAdd.Enabled = False
            Else
                btnAdd.Enabled = True
            End If


        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cleaner()

    End Sub

    ''' <summary>
    ''' The local currency is loaded before the default rate, and both must be in place before
    ''' btnAdd compares currencies and applies eRate.
    ''' </summary>
    Private Sub frmAcceptFreight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadLocalCurr()
        defaultFreightCurrency()
    End Sub
    Private Sub defaultFreightCurrency()
        Dim _newcurr As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        ' The rate of the default freight setup currency becomes eRate.
        _newcurr = _newcurr.DefaultFreightSetUpCurrency
        eRate = _newcurr.exchangerate
    End Sub
    Private Sub loadLocalCurr()
        Dim currency As New LansaVex.currency(0, "")
        currency = currency.selectcurrency
        LocalCurrID = currency.currencyid
        Me.lblLocalCurrency.Text = currency.currencyname
    End Sub
    ''' <summary>
    ''' Shows the exchange-rate panel and lists each freight currency with its rate and its id as
    ''' subitems.
    ''' </summary>
    Private Sub loadExchangeRates()
        Me.pnlExchangeRate.Visible = True
        Me.lvExchangeRate.Items.Clear()
        Dim _currency As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        Dim ar As ArrayList = _currency.seelectfreightcurrency
        Dim _rate As LansaVex.freightcurrency
        For Each _rate In ar

            Dim lst As New ListViewItem(_rate.freightcurrency)
            With lst.SubItems
                .Add(_rate.exchangerate)
                .Add(_rate.freightcurrencyid)
            End With

            Me.lvExchangeRate.Items.Add(lst)
        Next
    End Sub

    Private Sub loadCashTransferFrom()

        Dim l As New loadsticombos
        ' Fills the source combo with freight asset items, filtered by the currency symbol now in
        ' lblCurrency.
        l.loadFreightAssets(Me.cboCashTransfer, Me.lblCurrency.Text)

    End Sub


    ''' <summary>
    ''' Opens the receipt for the paymentid that saveinfo kept, as a maximized MDI child of
    ''' MainForm1, then closes this form.
    ''' </summary>
    Private Sub btnReceipt_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim uf As New UIFreightReceipt(paymentid)
        uf.MdiParent = MainForm1
        uf.WindowState = FormWindowState.Maximized
        uf.Show()
        Me.Close()
    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The ids are reset before the selection is read. If the selected item cannot be cast,
            ' the ids stay at zero instead of keeping the previous choice.
            DrAccountID = 0
            DrAccountItemID = 0

            DraccType = CType(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountType
            DrAccountID = CType(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountId

            DrAccountItemID = CType(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemId

            accountItemName = CType(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).AccountItemName
            AccountName = CType(Me.cboCashTransfer.SelectedItem, LansaVex.accountItem).Account.accountName
            ' A blank item name falls back to the account name, and all of the name matching below
            ' uses that result.
            If accountItemName.Length > 0 Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If


            Dim l As New loadsticombos
            If DraccType = "Freight Local Assets" Then
                Me.pnlLocalConvert.Visible = True
                ' Converted due is eRate times the current due, rounded to two places. For
                ' example, 100 at rate 1.5 shows 150.
                Me.lblConvertedAmtDue.Text = Math.Round((eRate * CDec(Me.lblAmountDue.Text)), 2)
            Else
                Me.pnlLocalConvert.Visible = False
            End If
            ' Bank-type items load the banks of the debit account, show the matching balance, and
            ' switch from the cash panel to the cheque and bank panels.
            If accountItemName.ToLower = "Sterling Bank Account".ToLower Or accountItemName.ToLower = "Freight Local Account".ToLower Then
                l.loadFreightBanks(Me.cboCashBank, DrAccountID)
                If accountItemName.ToLower = "Sterling Bank Account".ToLower Then
                    Me.ChequeSterlingBalance()
                Else
                    Me.ChequeFreightLocalAccountBalance()
                End If

                Me.pnlCheque.Visible = True
                Me.pnlLocalBank.Visible = True
                Me.pnlCashInHand.Visible = False

            ElseIf accountItemName.ToLower = "Freight Sterling Cash".ToLower Then
                Me.cashSterlingBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = False
                Me.pnlLocalBank.Visible = False
                ' A cash item needs no bank, so bankID is cleared.
                bankID = 0
            ElseIf accountItemName.ToLower = "Freight Local Cash".ToLower Then

                Me.FreightLocalcashBalance()
                Me.pnlCashInHand.Visible = True
                Me.pnlCheque.Visible = False
                Me.pnlLocalBank.Visible = False
                bankID = 0
            End If
            Me.txtAmountPaid.Enabled = True

            ' Add is enabled here only when a positive amount has already been typed.
            If CDec(IIf(txtAmountPaid.Text = "", 0, txtAmountPaid.Text)) > 0 Then
                Me.btnAdd.Enabled = True
            Else
                Me.btnAdd.Enabled = False
            End If


        Catch ex As Exception

        End Try
    End Sub
    Private Sub cashBalance()
        Dim acc As New LansaVex.accountItem(0, "", "", 0, Nothing, "")
        acc = acc.selectcashbalance(1)
        Me.lblCashInHand.Text = acc.AccountItemBalance
    End Sub
    Private Sub loadBanks()

        If AccountName.ToLower = "Sterling Bank Account".ToLower Then
            Me.l.loadSterlingbanks(Me.cboCashBank)
            ' bankID is taken from whatever item is selected right after the banks load. If
            ' nothing is selected, the cast fails.
            bankID = CType(Me.cboCashBank.SelectedItem, LansaVex.bank).bankid
            Me.pnlCheque.Visible = True
            Me.pnlCashInHand.Visible = False
        ElseIf AccountName.ToLower = "Dollar Bank Account".ToLower Then
            Me.l.loadDollarbanks(Me.cboCashBank)
            bankID = CType(Me.cboCashBank.SelectedItem, LansaVex.bank).bankid
            Me.pnlCheque.Visible = True
            Me.pnlCashInHand.Visible = False
        End If
    End Sub

    Private Sub cashDollarBalance()
        Dim cash As New LansaVex.cashtransactions(0, 0, #12:00:00 AM#)
        cash = cash.selectDollarcashbalance
        Me.lblCashInHand.Text = cash.cashbalance
    End Sub
    Private Sub cashSterlingBalance()
        Dim cash As New LansaVex.cashtransactions(0, 0, #12:00:00 AM#)
        cash = cash.selectSterlingcashbalance
        Me.lblCashInHand.Text = cash.cashbalance
    End Sub
    Private Sub FreightLocalcashBalance()
        Dim cash As New LansaVex.cashtransactions(0, 0, #12:00:00 AM#)
        cash = cash.selectFreightLocalCashBalance
        ' The local cash balance is prefixed with the local currency name and two spaces. The
        ' cheque balance below uses the same format.
        Me.lblCashInHand.Text = Me.lblLocalCurrency.Text + "  " + cash.cashbalance.ToString
    End Sub
    Private Sub ChequeSterlingBalance()
        Dim cash As New LansaVex.cashtransactions(0, 0, #12:00:00 AM#)
        cash = cash.selectSterlingBankAccount
        Me.lblChequeAmount.Text = cash.cashbalance
    End Sub
    Private Sub ChequeFreightLocalAccountBalance()
        Dim cash As New LansaVex.cashtransactions(0, 0, #12:00:00 AM#)
        cash = cash.selectFreightLocalAccount
        Me.lblChequeAmount.Text = Me.lblLocalCurrency.Text + "  " + cash.cashbalance.ToString
    End Sub
    Private Sub lnkBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AddBank.ShowDialog()
        ' Banks are reloaded after the add-bank dialog closes, so a newly added bank can appear.
        loadBanks()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        loadExchangeRates()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkChangeExchange.LinkClicked
        UIManageCurrency.ShowDialog()
        ' After the currency maintenance dialog, the rate list, the local currency and the
        ' default rate are reloaded from storage.
        loadExchangeRates()
        loadLocalCurr()
        defaultFreightCurrency()
    End Sub

    Private Sub pnlLocalBank_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlLocalBank.Paint

    End Sub

    Private Sub cboBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            ' The chosen bank sets bankID for saving, the symbol in lblCurrency that saveinfo
            ' gives the invoice's freight currency, and bankCurrID, which btnAdd compares with
            ' LocalCurrID.
            bankID = CType(Me.cboCashBank.SelectedItem, LansaVex.bank).bankid
            Me.lblCurrency.Text = CType(Me.cboCashBank.SelectedItem, LansaVex.bank).Currency.currencysymbol
            bankCurrID = CType(Me.cboCashBank.SelectedItem, LansaVex.bank).Currency.freightcurrencyid
            If DraccType = "Freight Local Assets" Then
                Me.pnlLocalConvert.Visible = True
                Me.lblConvertedAmtDue.Text = Math.Round((eRate * CDec(Me.lblAmountDue.Text)), 2)
            Else
                Me.pnlLocalConvert.Visible = False
            End If
            ' Amount entry is enabled only when the chosen bank has a positive id.
            If bankID > 0 Then
                Me.txtAmountPaid.Enabled = True
            End If


        Catch ex As Exception

        End Try
    End Sub
End Class
