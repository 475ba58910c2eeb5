' Records a deposit paid to a shipping line or agent against a bill of lading, and edits an
' existing deposit when the form is built with the deposit constructor. Load fills the currency,
' credit-account, deposit-account and recipient combos, and the selection handlers copy the chosen
' ids into form fields. Typing a bill of lading looks up the master and the house, setting ohid
' and clientid. The add button checks the amount, the currency match and the credit account, then
' uses its own caption to choose between save and update. Both paths build a companydeposit from
' those fields and the controls; on success the amount is cleared and the main panel disabled.
Imports LansaVex
Public Class UICompanyDeposit
    ''' <summary>
    ''' Sent as userdetail on every save and update; built once per form from myuserid.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim _intoBankIdCheque As Short = 0
    Dim _intoBankIDCash As Short = 0
    Private Depositid As Integer
    Private DepositAmt As Decimal
    Private chqNumber As String
    Private DepPayMode As String
    Private source As String
    ''' <summary>
    ''' The credit-side fields are filled by cboCashTransfer_SelectedIndexChanged and passed to both
    ''' addcompanyDeposit and editcompanyDeposit.
    ''' </summary>
    Dim CrAccountID As Short = 0
    Dim CrAccountItemID As Short = 0
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim AccountName As String = ""
    Dim AccountItemName As String = ""
    ''' <summary>
    ''' Set from cboCashBank, and reset to 0 when the chosen credit item is neither a bank nor cash.
    ''' </summary>
    Dim checkBankID As Short = 0
    Dim ohid As Integer
    Dim clientid As Integer
    Dim recpntID As Integer
    ''' <summary>
    ''' Compared with CurrencyId in btnAdd_Click. While no credit account has been chosen it is
    ''' still 0, so the check fails unless the consignee paid.
    ''' </summary>
    Dim bankCurID As Integer = 0
    ''' <summary>
    ''' Mirrors chkbxPaidByConsignee and is passed to both add and edit.
    ''' </summary>
    Dim vConsignee As Boolean = False
    ''' <summary>
    ''' Replaced in Load by the default currency and by every currency pick; the credit-account,
    ''' deposit-account and bank lists are filtered by it.
    ''' </summary>
    Dim CurrencyId As Integer = 1
    Dim cb As New FreightUI.loadsticombos
    ''' <summary>
    ''' The debit-side fields come from cboDrDeposit and are only passed by saveDeposit.
    ''' </summary>
    Dim DrAccountID As Integer = 0
    Dim DrAccountItemID As Integer = 0
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim DraccType As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub New(ByVal frm As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        source = frm
    End Sub
    ''' <summary>
    ''' Edit mode: the controls are pre-filled from an existing deposit, and the caption
    ''' "&amp;Update Deposit" makes btnAdd_Click route to updateDeposit. A vndrtype of "s" selects
    ''' shipping line, and any other char selects agent.
    ''' </summary>
    Sub New(ByVal depid As Integer, ByVal depAmt As Decimal, ByVal chqNum As String, ByVal payMode As String, ByVal BL As String, ByVal vndrtype As Char, ByVal vndr As String, ByVal dpDate As DateTime)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Depositid = depid
        ' Checking a radio button raises its CheckedChanged, which loads the vendor list before
        ' the vendor text is set below.
        If vndrtype = "s" Then
            Me.rbShippingLine.Checked = True
        Else
            Me.rbAgent.Checked = True
        End If
        Me.cboVendor.Text = vndr
        ' This raises the bill-of-lading lookup. With shipping line checked and a master found, it
        ' replaces the vendor text just set with that master's shipping line name.
        Me.txtBillofLading.Text = BL
        ' Setting the amount raises txtAmountPaid_TextChanged, which enables the button.
        Me.txtAmountPaid.Text = depAmt
        Me.txtChequeNo.Text = chqNum
        Me.dtpDatePaid.Value = dpDate
        ' The old pay mode is only shown; it is not kept for the update.
        Me.lblOldPaymode.Text = "Old Account: " & payMode
        Me.btnAdd.Text = "&Update Deposit"
    End Sub
    ''' <summary>
    ''' When NewBillofLading holds text, it is copied into the bill box, which starts the lookup,
    ''' and then cleared so a later activation does not apply it again.
    ''' </summary>
    Private Sub UICompanyDeposit_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        Try
            If Not NewBillofLading = "" Then
                txtBillofLading.Text = NewBillofLading
                NewBillofLading = ""
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The currencies and default currency are set before the account lists are loaded, because
    ''' both lists are filtered by CurrencyId. Any error is swallowed, and the form opens with
    ''' whatever was loaded.
    ''' </summary>
    Private Sub UICompanyDeposit_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim instCompanyDeposit As New companydeposit(0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
            Dim defaultCurrency As New currency(0, "")
            Dim defaultClient As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
            Call loadcurrencies()
            defaultCurrency = defaultCurrency.selectcurrency
            CurrencyId = defaultCurrency.currencyid
            Me.cboCurrency.Text = defaultCurrency.currencyname
            ' The default duration comes from a blank companydeposit and can be edited before
            ' saving.
            Me.txtDuration.Text = instCompanyDeposit.DepositDuration
            Call loadTransferFrom()
            Call loadContainerDepositAccounts()
            cb.LoadAllEmployees(cboRecipient)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub loadTransferFrom()
        cb.loadTransferFromAccount(cboCashTransfer, CurrencyId)
    End Sub
    Private Sub loadContainerDepositAccounts()
        cb.loadContainerDepositAccount(cboDrDeposit, CurrencyId)
    End Sub
    ''' <summary>
    ''' When companyDefault is "AIR FREIGHT", the vendor list holds airlines; otherwise it holds
    ''' shipping lines.
    ''' </summary>
    Private Sub loadshippinglines()
        If companyDefault = "AIR FREIGHT" Then
            Call cb.LoadAirlines(cboVendor, myuserid)
        Else
            Call cb.myshippinglines(cboVendor, myuserid)
        End If

    End Sub
    Private Sub loadagents()
        Dim cbload As New loadsticombos
        cbload.loadagents(Me.cboVendor)
    End Sub
    ''' <summary>
    ''' Toggling one radio button changes both, so both handlers run and the list may load twice.
    ''' Each handler branches on its own state, so the final list matches the checked button.
    ''' </summary>
    Private Sub rbAgent_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbAgent.CheckedChanged
        Me.cboVendor.Enabled = True
        If rbAgent.Checked = True Then
            Call loadagents()
        Else
            Call loadshippinglines()
        End If
    End Sub
    Private Sub rbShippingLine_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbShippingLine.CheckedChanged
        Me.cboVendor.Enabled = True
        If rbShippingLine.Checked = True Then
            Call loadshippinglines()
        Else
            Call loadagents()
        End If
    End Sub
    Private Sub lnkNewBL_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewBL.LinkClicked
        Dim frmNewEntry As New NewEntry
        frmNewEntry.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs on every change to the text, including each keystroke. A master match enables pnlMain;
    ''' the house lookup then sets or clears ohid and clientid for the save.
    ''' </summary>
    Private Sub txtBillofLading_TextChanged(sender As Object, e As System.EventArgs) Handles txtBillofLading.TextChanged
        Dim availableMastr As OceanMaster

        Try
            availableMastr = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Dim br As ArrayList = availableMastr.selectmasterbybillofladingAll(txtBillofLading.Text)

            If br.Count > 0 Then
                Me.lblFound.Visible = True
                Me.lblFound.Text = "FOUND IN DATABASE"
                Me.pnlMain.Enabled = True
                If rbShippingLine.Checked Then
                    ' With several matches, the loop leaves the last master's shipping line name
                    ' in the vendor box.
                    For Each Omastr As OceanMaster In br
                        rbShippingLine.Checked = True
                        Me.cboVendor.Text = Omastr.shippingline.name
                    Next
                End If
            Else
                Me.lblFound.Visible = True
                Me.lblFound.Text = "NOT FOUND IN DATABASE"
            End If
        Catch ex As Exception

        End Try
        'now find the house bl
        Try
            ' ohid and clientid are cleared first so that a save never uses an earlier house.
            ohid = 0
            clientid = 0
            If Me.txtBillofLading.Text.Length > 0 Then
                Dim oceanHSelected As norrarix
                oceanHSelected = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                oceanHSelected = oceanHSelected.selectHouseByHseLading(Me.txtBillofLading.Text)
                ' A house with no oceanmaster counts as not found, so ohid and clientid stay 0 and
                ' the client name is hidden.
                If oceanHSelected.oceanmaster Is Nothing Then
                    Me.txtBillofLading.Focus()
                    Me.txtClientName.Visible = False
                Else
                    ' If the stored bill number differs from the typed text, this assignment
                    ' raises TextChanged again and both lookups rerun on the stored value.
                    Me.txtBillofLading.Text = oceanHSelected.billoflading
                    Me.txtClientName.Text = oceanHSelected.consignee.name & " [" & oceanHSelected.consignee.clientnumber & " ]"
                    ' ohid and clientid hold the house that was found.
                    ohid = oceanHSelected.norrarixid
                    clientid = oceanHSelected.consignee.clientid
                    Me.txtClientName.Visible = True
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The checks run in order: parse the amount, match currencies, then require a credit account;
    ''' only then is the work dispatched. For example, with CurrencyId 2 and bankCurID 1 and no
    ''' consignee payment, the currency message is shown and nothing is saved. transAmount keeps the
    ''' parsed amount.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Try
            transAmount = CDec(Me.txtAmountPaid.Text)
        Catch ex As Exception
            MsgBox("Please enter a valid amount", MsgBoxStyle.Information, "Amount")
            Exit Sub
        End Try
        ' Both checks are skipped when the consignee paid, because then no credit account or bank
        ' is picked. bankCurID is set once a bank is loaded or selected, or the cash account is chosen.
        If CurrencyId <> bankCurID And chkbxPaidByConsignee.Checked = False Then
            MsgBox("Bank Currency different from transaction Currency", MsgBoxStyle.Information, "Currency")
        Else
            If Me.cboCashTransfer.Text = "" And chkbxPaidByConsignee.Checked = False Then
                MsgBox("Please choose Credit Account", MsgBoxStyle.Information, "Account")
            Else
                ' The caption is the mode flag. The edit constructor sets it to Update, and a
                ' successful update sets it back to Save. Any other caption does nothing.
                If Me.btnAdd.Text = "&Save Deposit" Then
                    Call saveDeposit()
                ElseIf Me.btnAdd.Text = "&Update Deposit" Then
                    Call updateDeposit()
                End If
            End If

        End If


    End Sub
    ''' <summary>
    ''' Only ids are taken from the vendor, recipient, house and currency; the other constructor
    ''' values are blanks. With no vendor selected, the cast yields Nothing and reading its id
    ''' throws, which the Catch reports.
    ''' </summary>
    Private Sub saveDeposit()
        Try
            If Me.txtBillofLading.Text = "" Then
                MsgBox("Please enter BL Numer", MsgBoxStyle.Information, "BL")

            Else
                ' Answering No leaves without saving and keeps all input.
                If MsgBox("Is the DEPOSIT DATE and AMOUNT correct?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Refund Amount") = MsgBoxResult.Yes Then
                    Dim vendor
                    Dim Vendortype As String
                    Dim dprsDeposit As New companydeposit(0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
                    If rbShippingLine.Checked = True Then
                        vendor = New shippingline(CType(Me.cboVendor.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", CType(Nothing, User), 12, 0)
                        Vendortype = "s"
                    Else
                        vendor = New shippingagent(CType(Me.cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                        Vendortype = "a"
                    End If
                    dprsDeposit.vendor = vendor
                    dprsDeposit.amountpaid = CDec(Me.txtAmountPaid.Text)
                    dprsDeposit.userdetail = auser
                    dprsDeposit.datepaid = dtpDatePaid.Value.Date
                    dprsDeposit.vendortype = Vendortype
                    ' ohid is whatever the last bill-of-lading lookup left: 0 when no house
                    ' matched.
                    dprsDeposit.Norrarix = New norrarix(ohid, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    ' recpntID is only set when a recipient is committed in cboRecipient, so it
                    ' stays 0 if none was picked.
                    dprsDeposit.Recpnt = New employee(recpntID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
                    dprsDeposit.Cur = New freightcurrency(Me.CurrencyId, "", 0, "", Nothing, Nothing, "", "")
                    If Me.txtBillofLading.Text = "" Then
                        dprsDeposit.BillofLading = "None"
                    Else
                        ' Save stores the bill upper-cased, while update stores it as typed.
                        dprsDeposit.BillofLading = Me.txtBillofLading.Text.ToUpper
                    End If

                    ' The cheque record carries the typed cheque number and the bank name shown in
                    ' cboCashBank.
                    Dim newChequeNumber As New chequenumber(0, Me.txtChequeNo.Text, Me.cboCashBank.Text, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                    dprsDeposit.cheque = newChequeNumber
                    ' An empty or non-numeric duration makes CInt throw. The Catch reports it,
                    ' and nothing is saved.
                    If dprsDeposit.addcompanyDeposit(CrAccountID, CrAccountItemID, AccountName, CraccType, checkBankID, CInt(Me.txtDuration.Text), vConsignee, Me.DrAccountID, Me.DrAccountItemID, Me.DraccType, Me.DrAccountName) = True Then
                        Call cleaner()
                        Me.pnlMain.Enabled = False
                    End If


                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Deposit")
        End Try
    End Sub
    ''' <summary>
    ''' Works like saveDeposit, with these differences. It sets Depositpaymentid from the
    ''' constructor's depid. It does not set the house, recipient or currency. It passes no debit
    ''' account to editcompanyDeposit. On success it returns the form to save mode.
    ''' </summary>
    Private Sub updateDeposit()
        Try
            If Me.txtBillofLading.Text = "" Then
                MsgBox("Please enter BL Numer", MsgBoxStyle.Information, "BL")

            Else
                If MsgBox("Is the amount correct?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Refund Amount") = MsgBoxResult.Yes Then
                    Dim vendor
                    Dim Vendortype As String
                    Dim dprsDeposit As New companydeposit(0, 0, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, False, False, False, Nothing, Nothing, Nothing, Nothing, False)
                    If rbShippingLine.Checked = True Then
                        vendor = New shippingline(CType(Me.cboVendor.SelectedItem, shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", CType(Nothing, User), 12, 0)
                        Vendortype = "s"
                    Else
                        vendor = New shippingagent(CType(Me.cboVendor.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                        Vendortype = "a"
                    End If
                    dprsDeposit.vendor = vendor
                    dprsDeposit.amountpaid = CDec(Me.txtAmountPaid.Text)
                    dprsDeposit.userdetail = auser
                    dprsDeposit.datepaid = dtpDatePaid.Value.Date
                    dprsDeposit.vendortype = Vendortype
                    If Me.txtBillofLading.Text = "" Then
                        dprsDeposit.BillofLading = "None"
                    Else
                        dprsDeposit.BillofLading = Me.txtBillofLading.Text
                    End If
                    Dim newChequeNumber As New chequenumber(0, Me.txtChequeNo.Text, Me.cboCashBank.Text, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                    dprsDeposit.cheque = newChequeNumber
                    dprsDeposit.Depositpaymentid = Depositid
                    ' An empty or non-numeric duration makes CInt throw, and the Catch reports it
                    ' before anything is sent.
                    If dprsDeposit.editcompanyDeposit(CrAccountID, CrAccountItemID, AccountName, CraccType, checkBankID, CInt(Me.txtDuration.Text), vConsignee) = True Then
                        Call cleaner()
                        Me.pnlMain.Enabled = False
                        Me.btnAdd.Text = "&Save Deposit"
                    End If


                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Deposit")
        End Try
    End Sub
    ''' <summary>
    ''' Picking a vendor enables the main panel even when the bill was not found.
    ''' </summary>
    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            Me.pnlMain.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only the presence of text is checked here; btnAdd_Click checks that it parses as a decimal.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAmountPaid.TextChanged
        Try
            If Me.txtAmountPaid.TextLength > 0 Then
                Me.btnAdd.Enabled = True

            Else
                Me.btnAdd.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cleaner()
        Me.txtAmountPaid.Text = ""
    End Sub
    Private Sub btnSelectBL_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectBL.Click
        UICurrentShipment.ShowDialog()
    End Sub
    ''' <summary>
    ''' The credit ids are cleared first and then copied from the selected accountItem. The item
    ''' name, compared without case, and the account type choose the branch. For example, an item
    ''' named "checking account" takes the bank path, as does any item whose account type is "Bank".
    ''' </summary>
    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            If cboCashTransfer.Text = "" Then
                cboCashTransfer.Focus()

                Exit Sub
            End If
            CrAccountID = 0
            CrAccountItemID = 0
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            AccountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName
            Dim cbLoad As New loadsticombos
            If AccountItemName.ToUpper = "Checking Account".ToUpper Or CraccType = "Bank" Then
                cbLoad.loadCheckingbanks(cboCashBank, CurrencyId, CrAccountID, CrAccountItemID)
                ' The first bank in the reloaded list is taken as the default until the user picks
                ' another in cboCashBank.
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                bankCurID = CType(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                With cboCashBank
                    .Enabled = True
                End With
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToUpper = "Savings Account".ToUpper Then
                cbLoad.loadSavingsbanks(cboCashBank, CurrencyId)
                checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
                bankCurID = CType(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                With cboCashBank
                    .Enabled = True
                End With
                pnlCheque.Visible = True
                pnlCashInHand.Visible = False
            ElseIf AccountItemName.ToLower = "Cash".ToLower Then
                Call cashBalance()
                ' Cash has no bank, so its currency is taken to match the transaction and the
                ' currency check passes.
                bankCurID = CurrencyId
                Me.pnlCashInHand.Visible = True
                pnlCheque.Visible = False
            Else
                ' For any other item, the bank list is emptied and checkBankID set to 0; bankCurID
                ' keeps its earlier value.
                With cboCashBank
                    .DataSource = Nothing
                    .Items.Clear()
                    .Enabled = False
                End With
                checkBankID = 0
            End If
            btnAdd.Enabled = True
            ' When the item has a name, it replaces the account name, so add and edit receive the
            ' item name.
            If AccountItemName.Length > 0 Then
                AccountName = AccountItemName
            Else
                AccountName = AccountName
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the cash-in-hand balance for the current CurrencyId.
    ''' </summary>
    Private Sub cashBalance()
        Dim acItem As New accountItem(0, "", "", 0, Nothing, "")
        acItem = acItem.selectcashbalance(CurrencyId)
        lblCashInHand.Text = acItem.AccountItemBalance
    End Sub
    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboCashBank.SelectionChangeCommitted
        Try
            checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' There is no Try here, so a selected item that is not an employee makes the cast throw.
    ''' </summary>
    Private Sub cboRecipient_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboRecipient.SelectionChangeCommitted
        recpntID = CType(cboRecipient.SelectedItem, employee).employeeid
    End Sub
    ''' <summary>
    ''' Both account lists are reloaded because each is filtered by the new CurrencyId.
    ''' </summary>
    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            Me.lblCur.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
            Call loadTransferFrom()
            Call loadContainerDepositAccounts()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A bank pick sets bankCurID and writes the bank's currency symbol into cboCurrency's text, so
    ''' the two currencies can be compared in btnAdd_Click.
    ''' </summary>
    Private Sub cboCashBank_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try
            bankCurID = CType(cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
            Me.cboCurrency.Text = CType(cboCashBank.SelectedItem, bank).Currency.currencysymbol
            checkBankID = CType(cboCashBank.SelectedItem, bank).bankid
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' When the consignee pays, the credit-account and recipient controls are hidden, and
    ''' btnAdd_Click skips the currency and credit-account checks.
    ''' </summary>
    Private Sub chkbxPaidByConsignee_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkbxPaidByConsignee.CheckedChanged
        If chkbxPaidByConsignee.Checked = True Then
            vConsignee = True
            cboCashTransfer.Visible = False
            Me.cboRecipient.Visible = False
            Me.Label3.Visible = False
        Else
            vConsignee = False
            cboCashTransfer.Visible = True
            Me.cboRecipient.Visible = True
            Me.Label3.Visible = True
        End If
    End Sub
    Private Sub StiComboBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs)
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
    End Sub
    ''' <summary>
    ''' The debit ids are cleared first, so a failed cast leaves them at 0 rather than at the
    ''' earlier pick.
    ''' </summary>
    Private Sub cboDrDeposit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboDrDeposit.SelectedIndexChanged
        Try
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboDrDeposit.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboDrDeposit.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboDrDeposit.SelectedItem, accountItem).AccountItemId
            DraccountItemName = CType(cboDrDeposit.SelectedItem, accountItem).AccountItemName
            DrAccountName = CType(cboDrDeposit.SelectedItem, accountItem).Account.accountName


            ' As with the credit side, a non-empty item name replaces the account name sent to
            ' addcompanyDeposit.
            If DraccountItemName.Length > 0 Then
                DrAccountName = DraccountItemName
            End If
        Catch ex As Exception

        End Try


    End Sub

End Class
