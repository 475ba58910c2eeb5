' Records freight expense payments paid out of a freight cash or bank account, and lists the
' payments for the chosen date. On load the form fixes the debit side to the freight expense
' account, loads the credit-side account choices, and reads the default freight currency and its
' exchange rate. Picking a credit account stores its IDs, type and name in form fields and shows
' the cash or bank panel; saveinfo later passes those fields, with the debit fields, to
' addFreightExpensePayment. The Add and Exit buttons switch behaviour by their own captions, and
' the worker timer clears the record-count label one tick after it is started.
Imports LansaVex
Imports FreightUI.ModMain
Public Class UIPayExpenseFromFreight
    Private AccountName As String = ""
    Private accountItemName As String = ""
    ''' <summary>
    ''' Credit side of the payment, filled by the cboCashTransfer selection handler and passed
    ''' unchanged to addFreightExpensePayment on save.
    ''' </summary>
    Private CrAccountID As Short = 0
    Private CrAccountItemID As Short = 0
    ''' <summary>
    ''' Bank chosen in cboCashBank. It is sent as the bank on save, and it is reset to 0 when a cash
    ''' account is picked.
    ''' </summary>
    Dim bankID As Short = 0
    Dim DraccType As String = ""
    Dim creditNoteAmt As Decimal = 0
    Dim crNoteChargeAmt As Decimal = 0
    Dim crNoteTax As Decimal = 0
    Dim Curr As String
    Dim l As New loadsticombos
    Dim amtPaid As Decimal
    Dim totalexpenses As Decimal
    Dim _ar As ArrayList = Nothing
    Dim _inv As New Freight(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
    Dim customerAcc As Char
    Dim cn As String = ""
    Dim payID As Integer = 0
    Dim oldamount As Decimal
    Dim oldamtNoted As Boolean = False
    Dim expenseid As Integer
    Dim billid As Integer
    Dim bnkid As Integer
    Dim transCustID As Integer = 0
    Dim shipline As String = ""
    Dim vendorid As Integer
    Dim vendortype As Char
    ''' <summary>
    ''' Debit side of the payment, set once by LoadExpenses and never changed by any other code in
    ''' this form.
    ''' </summary>
    Dim DrAccountID As Short = 0
    Dim DrAccountItemID As Short = 0
    Dim DraccountItemName As String = ""
    Dim DrAccountName As String = ""
    Dim CraccType As String = ""
    Dim CraccountItemName As String = ""
    Dim CrAccountName As String = ""
    Dim checkBankID As Short = 0
    Dim recpnt As employee

    Dim transNo As Integer = 0
    Dim LocalCurrID As Integer
    Dim bankAccType As String
    ''' <summary>
    ''' Exchange rate of the default freight currency, set by loadCur and used to convert amounts
    ''' for local asset accounts.
    ''' </summary>
    Dim eRate As Decimal
    Dim LocalCurrency As String
    ''' <summary>
    ''' Default freight currency id, set by loadCur and carried on the payment's invoice when
    ''' saving.
    ''' </summary>
    Dim currID As Short

    ''' <summary>
    ''' Fills the credit-account combo with freight asset accounts for the currency symbol in Curr.
    ''' On load, only the second call runs after loadCur has set Curr.
    ''' </summary>
    Private Sub loadCashTransferFrom()
        Dim sticombos As New loadsticombos
        sticombos.loadFreightAssets(cboCashTransfer, Curr)
    End Sub

    Private Sub cboCashTransfer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashTransfer.SelectedIndexChanged
        Try
            ' The IDs are cleared first, so if a cast below throws, the swallowed exception leaves
            ' them at 0 instead of keeping the previous account.
            CrAccountID = 0
            CrAccountItemID = 0

            'STITLE: Gets the account ID
            CraccType = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountType
            CrAccountID = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountId
            CrAccountItemID = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemId
            accountItemName = CType(cboCashTransfer.SelectedItem, accountItem).AccountItemName
            AccountName = CType(cboCashTransfer.SelectedItem, accountItem).Account.accountName

            ' An empty item name falls back to the account name. The resulting name is what the
            ' panel choice here and the payment mode in saveinfo are matched against.
            If (accountItemName.Length > 0) Then
                accountItemName = accountItemName
            Else
                accountItemName = AccountName
            End If


            'STITLE: Show/hides controls
            If (accountItemName.ToLower = "Sterling Bank Account".ToLower) Or (accountItemName.ToLower = "Freight Local Account".ToLower) Then

                ChequeSterlingBalance()
                pnlCashInHand.Visible = False
                pnlLocalBank.Visible = True
                l.loadFreightBanks(cboCashBank, CrAccountID)
            ElseIf (accountItemName.ToLower = "Freight Sterling Cash".ToLower) Or (accountItemName.ToLower = "Freight Local Cash".ToLower) Then
                cashSterlingBalance()
                pnlCashInHand.Visible = True
                pnlCheque.Visible = False
                pnlLocalBank.Visible = False

                ''reset the bank id to 0 to avoid it derailing into the banking account
                bankID = 0
            End If
            '/-----------------------------------FOR LOCAL CURRENCY---------------------------------------/

            If CraccType = "Freight Local Assets" Then

                ''show the ff currencies
                lblCurrency.Text = Curr
                lblLocalCurrency.Text = LocalCurrency

            Else
                lblCurrency.Text = Curr
            End If

            ''''''''''''''''''''''''''''''''LOCAL CURRENCY END'''''''''''''''''''''''''''''''''''''''''''
            txtAmount.Enabled = True

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the sterling cash balance returned by selectSterlingcashbalance in the cash-in-hand
    ''' label.
    ''' </summary>
    Private Sub cashSterlingBalance()

        Dim cb As New LansaVex.cashtransactions(0, 0, Nothing)
        cb = cb.selectSterlingcashbalance()
        lblCashInHand.Text = cb.cashbalance
    End Sub
    ''' <summary>
    ''' Shows the sterling bank balance in the cheque amount label.
    ''' </summary>
    Private Sub ChequeSterlingBalance()

        Dim cb As New LansaVex.cashtransactions(0, 0, Nothing)
        cb = cb.selectSterlingBankAccount()
        lblChequeAmount.Text = cb.cashbalance
    End Sub
    Private Sub cashBalance()
        Dim cb As New LansaVex.accountItem(0, "", "", 0, Nothing, "")
        cb = cb.selectcashbalance(1)
        lblCashInHand.Text = CStr(cb.AccountItemBalance)
    End Sub

    Private Sub saveinfo()

        Try
            ' An empty description shows a prompt. An empty or zero amount, or no credit account,
            ' exits silently without saving. Non-numeric amount text makes CDec throw, and the
            ' catch below shows the message.
            If (txtDescription.Text = "") Then
                MsgBox("Please enter description")
            ElseIf CDec(IIf(txtAmount.Text = "", 0, txtAmount.Text)) = 0 Or (cboCashTransfer.Text = "") Then
                Exit Sub
            Else
                Dim FrtPayment As New freightpayment(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
                FrtPayment.amountpaid = CDec(txtAmount.Text)
                ' The payment is attributed to the user id held in myuserid; only the id is
                ' meaningful in this object.
                FrtPayment.userdetail = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                FrtPayment.Description = txtDescription.Text
                FrtPayment.datepaid = dtpDate.Value.Date
                ' The payment mode comes from the same account names used for the panels. A name
                ' matching neither pair leaves paymentmode at its constructed value.
                If (accountItemName.ToLower = "Freight Sterling Cash".ToLower) Or (accountItemName.ToLower = "Freight Local Cash".ToLower) Then
                    FrtPayment.paymentmode = "CASH"
                ElseIf (accountItemName.ToLower = "Sterling Bank Account".ToLower) Or (accountItemName.ToLower = "Freight Local Account".ToLower) Then
                    FrtPayment.paymentmode = "CHEQUE"
                End If
                ' The invoice object is built only to carry the freight currency id currID; its
                ' other arguments are empty.
                FrtPayment.invoice = New freightinvoice(0, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, "", Nothing, New Freight(0, Nothing, New freightcurrency(currID, "", Nothing, "", Nothing, Nothing, "", ""), Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing)
                ' The cheque number is read from txtChequeNo for both cash and cheque payments.
                Dim chk As New chequenumber(0, txtChequeNo.Text, "", Nothing, 0, 0, Nothing, Nothing, "", Nothing, 0, "", Nothing)
                FrtPayment.cheque = chk

                Dim actOperations As freightpayment = New freightpayment(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
                ' On success the entry fields are reset, the form returns to browse mode and the
                ' list is refilled. On failure an error is shown in the save label.
                If (FrtPayment.addFreightExpensePayment(DrAccountID, DrAccountItemID, DraccType, DrAccountName, bankID, CrAccountID, CrAccountItemID, CraccType, accountItemName)) Then
                    Cleaner()
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Add"

                    fill_Listview()
                Else
                    lblSaveResults.Text = "Error Saving"
                    worker.Start()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the amount, reloads the credit-account choices and hides the cash and cheque panels.
    ''' The description and the chosen date are kept.
    ''' </summary>
    Private Sub Cleaner()
        txtAmount.Text = ""

        loadCashTransferFrom()
        pnlCashInHand.Visible = False
        pnlCheque.Visible = False
    End Sub

    Private Sub lvFreight_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        Try
            ' Up and Down arrow keys reuse the click handler, so moving through the list loads
            ' each row into the fields.
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvResults_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkBank_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBank.LinkClicked
        Try

        Catch ex As Exception
        End Try


    End Sub

    Private Sub loadLocalCurrency()
        Dim curr As New LansaVex.currency(0, "")
        curr = curr.selectcurrency()
        LocalCurrency = curr.currencyname
    End Sub
    ''' <summary>
    ''' Lists the expense payments for the date in dtpDate and totals their amounts. The subitem
    ''' order matters: lvResults_Click reads index 1 as amount, 4 as description, 5 as payment id
    ''' and 8 as date. For example, payments of 100 and 50.25 give a total of 150.25 and "2 Records
    ''' Found".
    ''' </summary>
    Private Sub fill_Listview()

        Dim i As Integer = 0
        Dim expenses As New freightpayment(0, Nothing, Nothing, Nothing, dtpDate.Value.Date, Nothing, "", Nothing, Nothing, Nothing, "")
        totalexpenses = 0
        lvResults.Items.Clear()

        Dim arList As ArrayList = expenses.selectfreightExpensesPayments
        ' Each element of the returned list is cast to freightpayment.
        For Each expense As freightpayment In arList


            Dim lvItem As New ListViewItem(expense.Description)

            lvItem.SubItems.Add(expense.amountpaid)
            lvItem.SubItems.Add(expense.userdetail.name)
            lvItem.SubItems.Add(expense.paymentmode)
            lvItem.SubItems.Add(expense.Description)
            lvItem.SubItems.Add(expense.freightpaymentid)
            lvItem.SubItems.Add(expense.Charge.RateCurrency.freightcurrencyid)
            lvItem.SubItems.Add(expense.Charge.RateCurrency.currencysymbol)
            lvItem.SubItems.Add(expense.datepaid)
            lvItem.Tag = expense

            lvResults.Items.Add(lvItem)
            i = i + 1


            totalexpenses = totalexpenses + expense.amountpaid
        Next

        lblTotalExpenses.Text = totalexpenses

        ' Only a count of exactly one uses the singular wording; zero rows give "0 Records Found".
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        ' Starting the timer makes worker_Tick blank the record-count label on its next tick.
        worker.Start()

    End Sub

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try

            ' With nothing selected, SelectedItems(0) throws and the catch ignores it, so the
            ' fields stay unchanged.
            Dim lstItem As ListViewItem = lvResults.SelectedItems(0)
            cboExpDescription.Text = lstItem.SubItems(0).Text
            txtAmount.Text = lstItem.SubItems(1).Text
            ' Setting the date changes the picker only; the list is not refilled here.
            dtpDate.Value = lstItem.SubItems(8).Text
            ' payID identifies the row that deleteInfo will delete.
            payID = CInt(lstItem.SubItems(5).Text)
            txtDescription.Text = lstItem.SubItems(4).Text
            lstItem = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fixes the debit side of every payment: the account id comes from
    ''' selectFreightExpenseAccounts, the item id is 0, and the type and name are fixed strings.
    ''' </summary>
    Private Sub LoadExpenses()

        Dim acc As New account(0, "", "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", "", "")
        acc = acc.selectFreightExpenseAccounts
        DrAccountID = acc.accountId
        DraccType = "Freight Sterling Expenses"

        DrAccountItemID = 0
        DrAccountName = "Freight Sterling Expenses"

    End Sub

    ''' <summary>
    ''' The list is filled first, using the picker's current date. The credit combo is loaded again
    ''' after loadCur, so that the second load sees the currency symbol.
    ''' </summary>
    Private Sub UIPayExpenseFromFreight_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            fill_Listview()
            Dim sticombos As New loadsticombos
            LoadExpenses()
            loadCashTransferFrom()

            sticombos.loademployees(cboRecipient)
            loadCur()
            loadLocalCurrency()
            loadCashTransferFrom()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub loadLocalCurr()
        Dim curr As New LansaVex.currency(0, "")
        curr = curr.selectcurrency()
        LocalCurrID = curr.currencyid
        LocalCurrency = curr.currencyname
    End Sub
    ''' <summary>
    ''' Reads the default freight currency and sets currID, Curr and eRate, then shows the symbol
    ''' and rate in the labels. It runs again after the currency dialog closes.
    ''' </summary>
    Private Sub loadCur()
        Try


            Dim defCurr As New freightcurrency(0, "", Nothing, "", Nothing, Nothing, "", "")
            defCurr = defCurr.DefaultFreightSetUpCurrency
            currID = defCurr.freightcurrencyid
            Curr = defCurr.currencysymbol
            lblCurrency.Text = Curr
            lblCurr1.Text = Curr
            lblCurr2.Text = Curr

            eRate = defCurr.exchangerate
            lblRate.Text = eRate
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' The mode is chosen by the button caption, so the captions set elsewhere must match
            ' these strings exactly, ampersand included.
            Select Case btnAdd.Text
                Case "&Add"
                    cboExpDescription.Enabled = True
                    pnlMain.Enabled = True
                    btnAdd.Text = "&Save"
                    cboExpDescription.Focus()
                    btnExit.Text = "&Cancel"
                    lvResults.Enabled = False
                    lblSaveResults.Text = ""
                Case "&Save"
                    saveinfo()
                    ' The list is re-enabled after Save whether saveinfo saved, failed or exited
                    ' on validation.
                    lvResults.Enabled = True
                    btnDelete.Enabled = False
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Choosing No leaves everything as it was.
        Select Case MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation")
            Case MsgBoxResult.Yes
                Try
                    deleteInfo()
                    worker.Start()
                Catch ex As Exception
                End Try
            Case MsgBoxResult.No
        End Select

    End Sub

    Private Sub deleteInfo()

        Dim payum As New freightpayment(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "")
        payum.freightpaymentid = payID
        ' A return of 0 is treated as failure and any other value as success. The form is reset
        ' and the list refilled in both cases.
        If payum.deletefreightExpensepayment() = 0 Then

            lblSaveResults.Text = "Delete Unsuccessful"


        Else
            lblSaveResults.Text = "Delete Successful"

        End If
        lvResults.Enabled = True
        Cleaner()
        fill_Listview()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' With the Exit caption the form closes. With the Cancel caption it is reset to browse
        ' mode instead.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
                Exit Sub

            Case False
        End Select

        Cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True

    End Sub

    ''' <summary>
    ''' After the charges dialog closes, the expense descriptions are reloaded so that new charges
    ''' can be picked.
    ''' </summary>
    Private Sub btnAddExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExpenses.Click

        Dim uic As New UIAddcharges
        uic.ShowDialog()

        Dim sticombos As New loadsticombos
        sticombos.loadExpenseCharges(cboExpDescription, 1)
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub cboFixedAssets_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' For local asset accounts the typed amount is multiplied by eRate. For example, 200 at rate
    ''' 1.5 shows 300. Text that does not parse converts as 0.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged

        If CraccType = "Freight Local Assets" Then
            pnlLocalConvert.Visible = True
            ''convert to local currency
            Dim amt As Decimal = 0
            Decimal.TryParse(txtAmount.Text, amt)
            lblConvertedAmtDue.Text = (amt * eRate).ToString()

        Else
            pnlLocalConvert.Visible = False
        End If

    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCashBank.SelectedIndexChanged

        ' The chosen bank's id is kept for the next save.
        bankID = CType(cboCashBank.SelectedItem, bank).bankid
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' After the currency dialog closes, loadCur rereads the default currency and rate.
        UIManageCurrency.ShowDialog()

        loadCur()

    End Sub

End Class
